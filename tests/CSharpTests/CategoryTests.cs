using System.Data;
using System.Linq;
using CustomerCategories;
using ProductCategories;
using Xunit;

namespace CSharpTests
{
    public class CategoryTests
    {
        public CategoryTests() { TestDatabase.Fresh(); }

        private static string[] Columns(DataTable dt)
        {
            return dt.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
        }

        private static string[] Names(DataTable dt)
        {
            return dt.Rows.Cast<DataRow>().Select(r => r["Category Name"].ToString()).ToArray();
        }

        [Fact]
        public void CustomerCategoryIsAddedRenamedAndListed()
        {
            csCustomerCategories category = new csCustomerCategories();
            category.Category_Name = "Export";
            category.InsertCustomerCategories();
            Assert.Equal("", category.ErrorReturn);
            Assert.Equal(4, category.Category_ID);

            csCustomerCategories rename = new csCustomerCategories();
            rename.Category_ID = 2;
            rename.Category_Name = "Trade";
            rename.UpdateCustomerCategories();
            Assert.Equal("", rename.ErrorReturn);

            csCustomerCategories list = new csCustomerCategories();
            list.SelectCustomerCategoriesAll();
            Assert.Equal("", list.ErrorReturn);
            Assert.Equal(new[] { "Category_ID", "Category Name" }, Columns(list.CustomerCategories));
            Assert.Equal(new[] { "Export", "General", "Retail", "Trade" }, Names(list.CustomerCategories));
        }

        [Fact]
        public void ProductCategoryIsAddedRenamedAndListed()
        {
            csProductCategories category = new csProductCategories();
            category.Category_Name = "Tools";
            category.InsertProductCategories();
            Assert.Equal("", category.ErrorReturn);
            Assert.Equal(4, category.Category_ID);

            csProductCategories rename = new csProductCategories();
            rename.Category_ID = 3;
            rename.Category_Name = "Labour";
            rename.UpdateProductCategories();
            Assert.Equal("", rename.ErrorReturn);

            csProductCategories list = new csProductCategories();
            list.SelectProductCategoriesAll();
            Assert.Equal("", list.ErrorReturn);
            Assert.Equal(new[] { "Category_ID", "Category Name" }, Columns(list.ProductCategories));
            Assert.Equal(new[] { "General", "Hardware", "Labour", "Tools" }, Names(list.ProductCategories));
        }
    }
}
