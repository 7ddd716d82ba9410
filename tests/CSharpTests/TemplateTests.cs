using System.Data;
using System.Linq;
using Templates;
using Xunit;

namespace CSharpTests
{
    public class TemplateTests
    {
        public TemplateTests() { TestDatabase.Fresh(); }

        [Fact]
        public void AllTemplatesOfAQuotedCategory()
        {
            csTemplates templates = new csTemplates();
            templates.Template_Category = "'Quote'";
            templates.SelectTemplatesAll();
            Assert.Equal("", templates.ErrorReturn);
            Assert.Equal(new[] { "Template_ID", "Template_Name", "Template_Category", "Template_File_Name", "Template_Contents", "Template_Description" },
                templates.Templates.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray());
            Assert.Equal(new[] { "Professional 1" }, templates.Templates.Rows.Cast<DataRow>().Select(r => r["Template_Name"].ToString()).ToArray());
            Assert.Equal("Quote", templates.Templates.Rows[0]["Template_Category"]);
        }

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
