using Settings;
using Xunit;

namespace CSharpTests
{
    public class SettingsTests
    {
        public SettingsTests() { TestDatabase.Fresh(); }

        [Fact]
        public void SettingsUpdateRoundTripsEveryKindOfValue()
        {
            csSettings settings = new csSettings();
            settings.SelectSettings();
            Assert.Equal("", settings.ErrorReturn);
            Assert.Equal("Customer Name", settings.C_Search_Field);

            settings.Company_Name = "O'Hara Ltd";
            settings.Next_Invoice_Number = 2001;
            settings.Tax_Rate = 7.25;
            settings.Default_Ship_Rate = 4.5;
            settings.Print_Due_Dates = false;
            settings.Statement_detail = true;
            settings.UpdateSettings();
            Assert.Equal("", settings.ErrorReturn);

            csSettings reread = new csSettings();
            reread.SelectSettings();
            Assert.Equal("O'Hara Ltd", reread.Company_Name);
            Assert.Equal(2001, reread.Next_Invoice_Number);
            Assert.Equal(7.25, reread.Tax_Rate);
            Assert.Equal(4.5, reread.Default_Ship_Rate);
            Assert.False(reread.Print_Due_Dates);
            Assert.True(reread.Statement_detail);
        }
    }
}
