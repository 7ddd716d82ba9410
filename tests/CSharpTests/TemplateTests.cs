/*
 * Checks that csTemplates.SelectTemplates, given a name and category, fills the file name and
 * contents with no error, and that a name it cannot find sets an error and leaves the file name
 * empty.
 */
using Templates;
using Xunit;

namespace CSharpTests
{
    public class TemplateTests
    {
        /// <summary>
        /// xUnit builds a new instance for each test, so each test starts from a freshly copied
        /// database.
        /// </summary>
        public TemplateTests() { TestDatabase.Fresh(); }

        [Fact]
        public void OneTemplateByNameOrAnErrorWhenThereIsNone()
        {
            csTemplates template = new csTemplates();
            template.Template_Name = "Price List";
            template.Template_Category = "Report";
            template.SelectTemplates();
            Assert.Equal("", template.ErrorReturn);
            Assert.Equal("Price List.xml", template.Template_File_Name);
            Assert.Equal("Price List", template.Template_Contents);

            csTemplates missing = new csTemplates();
            missing.Template_Name = "Professional 1";
            missing.Template_Category = "Report";
            missing.SelectTemplates();
            Assert.NotEqual("", missing.ErrorReturn);
            Assert.Equal("", missing.Template_File_Name);
        }
    }
}
