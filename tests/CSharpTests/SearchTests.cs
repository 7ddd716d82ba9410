/*
 * Tests the customer search (csCustomerSearch) and the product search (csProductSearch), covering
 * status and kind filters, operator templates, the record limit and sorting. The constructor seeds
 * the standard customers, a Retail customer category and a Hardware product category. It also adds
 * "Sky O'Brien", an inactive customer in category 2, whose apostrophe and status the tests rely
 * on.
 */
using System.Data;
using System.Linq;
using Customers;
using Products;
using Xunit;

namespace CSharpTests
{
    public class SearchTests
    {
        public SearchTests()
        {
            TestDatabase.Fresh();
            TestDatabase.Customers();
            TestDatabase.Insert("tblCustomerCategories", "Category_Name", "Retail");
            TestDatabase.Insert("tblProductCategories", "Category_Name", "Hardware");
            TestDatabase.Insert("tblCustomers", "Customer_Number", "C-500", "Customer_Name", "Sky O'Brien", "Customer_Status", "InActive", "Category_ID", 2);
        }

        private static string[] Names(DataTable dt, string sColumn)
        {
            return dt.Rows.Cast<DataRow>().Select(r => r[sColumn].ToString()).ToArray();
        }

        /// <summary>
        /// Runs a customer search over all records and fails the test on any error.
        /// </summary>
        private static csCustomerSearch CustomerSearch(string sField, string sOperator, string sText, bool bActive, bool bInActive)
        {
            csCustomerSearch search = new csCustomerSearch();
            search.SearchBy = sField;
            search.SearchOperator = sOperator;
            search.SearchText = sText;
            search.Active = bActive;
            search.InActive = bInActive;
            search.Records = "All";
            search.SearchBuyers();
            Assert.Equal("", search.ErrorReturn);
            return search;
        }

        [Fact]
        public void CustomerSearchFiltersByStatusCheckBoxes()
        {
            // Active alone keeps Blue Sky Traders, InActive alone keeps Sky O'Brien, and both
            // together keep the two.
            Assert.Equal(new[] { "Blue Sky Traders" }, Names(CustomerSearch("Customer_Name", " Like '%<value>%'", "Sky", true, false).DataOut, "Customer Name"));
            Assert.Equal(new[] { "Sky O'Brien" }, Names(CustomerSearch("Customer_Name", " Like '%<value>%'", "Sky", false, true).DataOut, "Customer Name"));
            Assert.Equal(new[] { "Blue Sky Traders", "Sky O'Brien" }, Names(CustomerSearch("Customer_Name", " Like '%<value>%'", "Sky", true, true).DataOut, "Customer Name"));
        }

        [Fact]
        public void CustomerSearchMatchesByOperatorWithQuotesInTheText()
        {
            // With neither box ticked, the inactive customer still matches, so no status filter
            // applies. The apostrophe must match the stored name exactly, and the category name
            // comes from Category_ID 2.
            DataTable dt = CustomerSearch("Customer_Name", " = '<value>'", "Sky O'Brien", false, false).DataOut;
            Assert.Equal(new[] { "Sky O'Brien" }, Names(dt, "Customer Name"));
            Assert.Equal("Retail", dt.Rows[0]["Category"]);
            // " Like '<value>%'" is a prefix match, so "Blue Sky Traders" must not match "Sky".
            Assert.Empty(CustomerSearch("Customer_Name", " Like '<value>%'", "Sky", false, false).DataOut.Rows.Cast<DataRow>().Where(r => r["Customer Name"].ToString() == "Blue Sky Traders"));
        }

        [Fact]
        public void CustomerSearchReturnsAtMostTheRecordsAsked()
        {
            // Only the text and the record limit are set; an empty search with Records "1" must
            // return exactly one row.
            csCustomerSearch search = new csCustomerSearch();
            search.SearchText = "";
            search.Records = "1";
            search.SearchBuyers();
            Assert.Equal("", search.ErrorReturn);
            Assert.Single(search.DataOut.Rows);
        }

        [Fact]
        public void ProductSearchFiltersActiveKindAndSorts()
        {
            TestDatabase.Insert("tblProducts", "Product_Number", "P-2", "Product_Name", "Bolt", "Status", "Active", "Category_ID", 2, "Price", 2.5m, "Service", false);
            TestDatabase.Insert("tblProducts", "Product_Number", "P-3", "Product_Name", "Fitting a Bolt", "Status", "Active", "Category_ID", 2, "Price", 40m, "Service", true);
            TestDatabase.Insert("tblProducts", "Product_Number", "P-1", "Product_Name", "Anchor Bolt", "Status", "InActive", "Category_ID", 2, "Price", 9m);
            csProductSearch search = new csProductSearch();
            search.SearchBy = "Product_Name";
            // " Like '%<value>'" is a suffix match, and all three names end in "Bolt". Rows come
            // back in Product_Number order (P-1, P-2, P-3), not insertion order.
            search.SearchOperator = " Like '%<value>'";
            search.SearchText = "Bolt";
            search.SearchOrderBy = "Product_Number";
            search.SearchProducts();
            Assert.Equal("", search.ErrorReturn);
            Assert.Equal(new[] { "P-1", "P-2", "P-3" }, Names(search.ProductSearch, "Product Number"));
            Assert.Equal("Hardware", search.ProductSearch.Rows[0]["Category"]);

            // Active drops the inactive P-1 (Anchor Bolt).
            search.Active = true;
            search.SearchProducts();
            Assert.Equal(new[] { "Bolt", "Fitting a Bolt" }, Names(search.ProductSearch, "Product Name"));

            // One kind's box alone narrows to that kind; both boxes leave every kind.
            search.Product = true;
            search.SearchProducts();
            Assert.Equal(new[] { "Bolt" }, Names(search.ProductSearch, "Product Name"));
            search.Service = true;
            search.SearchProducts();
            Assert.Equal(new[] { "Bolt", "Fitting a Bolt" }, Names(search.ProductSearch, "Product Name"));
            // Service alone keeps only the service product.
            search.Product = false;
            search.SearchProducts();
            Assert.Equal(new[] { "Fitting a Bolt" }, Names(search.ProductSearch, "Product Name"));
        }
    }
}
