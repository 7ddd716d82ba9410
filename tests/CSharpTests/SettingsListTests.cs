using System.Data;
using System.Linq;
using Settings;
using Xunit;

namespace CSharpTests
{
    public class SettingsListTests
    {
        public SettingsListTests() { TestDatabase.Fresh(); }

        private static string[] Columns(DataTable dt)
        {
            return dt.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
        }

        private static string Field(string sTable, string sDisplayAs)
        {
            csSearchFields field = new csSearchFields();
            field.SearchTable = "'" + sTable + "'";
            field.DisplayAs = "'" + sDisplayAs + "'";
            field.SelectSearchSettingsField();
            return field.ErrorReturn == "" ? field.SearchField : field.ErrorReturn;
        }

        [Fact]
        public void SearchFieldsOfAQuotedTableInTheirOrder()
        {
            csSearchFields fields = new csSearchFields();
            fields.SearchTable = "'tblProducts'";
            fields.SelectSearchSettingsAll();
            Assert.Equal("", fields.ErrorReturn);
            Assert.Equal(new[] { "SearchField_ID", "SearchTable", "SearchField", "DisplayAs" }, Columns(fields.SearchFields));
            Assert.Equal(new[] { "Product Name", "Product Number", "SKU", "Description", "Category" },
                fields.SearchFields.Rows.Cast<DataRow>().Select(r => r["DisplayAs"].ToString()).ToArray());
        }

        [Fact]
        public void SearchFieldIsTheColumnBehindTheDisplayNameOfThatTable()
        {
            csSettings settings = new csSettings();
            settings.SelectSettings();
            Assert.Equal("Customer_Name", Field("tblCustomers", settings.C_Search_Field));
            Assert.Equal("Product_Name", Field("tblProducts", settings.P_Search_Field));
            Assert.Equal("Invoice_Number", Field("tblInvoices", settings.I_Search_Field));
            Assert.Equal("Quote_Number", Field("tblQuotes", settings.Q_Search_Field));
            Assert.Equal("Customer_Name", Field("tblInvoices", "Customer Name"));

            csSearchFields missing = new csSearchFields();
            missing.SearchTable = "'tblProducts'";
            missing.DisplayAs = "'Phone'";
            missing.SelectSearchSettingsField();
            Assert.NotEqual("", missing.ErrorReturn);
            Assert.Equal("", missing.SearchField);
        }

        [Fact]
        public void ShippingAndEmailHostListsHaveTheColumnsTheCombosRead()
        {
            csShipping shipping = new csShipping();
            shipping.SelectShippingAll();
            Assert.Equal("", shipping.ErrorReturn);
            Assert.Equal(new[] { "Ship_ID", "Option_Name", "Ship_Rate" }, Columns(shipping.Shipping));

            csEmailHosts hosts = new csEmailHosts();
            hosts.SelectEmailHostsAll();
            Assert.Equal("", hosts.ErrorReturn);
            Assert.Equal(new[] { "EmailHosts_ID", "EmailHostsName", "EmailHostsServer", "EmailHostsPort" }, Columns(hosts.EmailHosts));
            Assert.Equal("smtp.gmail.com", hosts.EmailHosts.Rows[1][2]);
            Assert.Equal(587L, System.Convert.ToInt64(hosts.EmailHosts.Rows[1][3]));
        }
    }
}
