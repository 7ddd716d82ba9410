using System;
using System.Data;
using System.IO;
using System.Linq;
using Quotes;
using Xunit;

namespace CSharpTests
{
    public class QuoteTests
    {
        public QuoteTests() { TestDatabase.Fresh(); }

        private static int Quote(string sNumber, string sStatus, string sCustomer, int iCustomerID, DateTime dtDate)
        {
            return TestDatabase.Insert("tblQuotes", "Quote_Number", sNumber, "Status", sStatus, "Customer_Name", sCustomer,
                "Customer_ID", iCustomerID, "Quote_Date", dtDate, "Valid_Until", dtDate.AddDays(30), "Total", 10m);
        }

        private static string[] Column(DataTable dt, string sColumn)
        {
            return dt.Rows.Cast<DataRow>().Select(r => r[sColumn].ToString()).ToArray();
        }

        private static string[] ColumnNames(DataTable dt)
        {
            return dt.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
        }

        [Fact]
        public void QuoteIsInsertedSelectedAndUpdated()
        {
            csQuotes quote = new csQuotes();
            quote.Quote_Number = "Q-100";
            quote.Customer_ID = 1;
            quote.Customer_Name = "Acme Supplies";
            quote.Quote_Date = new DateTime(2024, 3, 5);
            quote.Valid_Until = new DateTime(2024, 4, 4);
            quote.Bill_Street1 = "1 Main St";
            quote.Bill_Zip = "12345";
            quote.Tax_Rate = 7.25;
            quote.Total = 107.25m;
            quote.Notes = "Call first";
            quote.InsertQuotes();
            Assert.Equal("", quote.ErrorReturn);
            Assert.True(quote.Quote_ID > 0);

            csQuotes loaded = new csQuotes();
            loaded.Quote_ID = quote.Quote_ID;
            loaded.SelectQuotes();
            Assert.Equal("", loaded.ErrorReturn);
            Assert.Equal("Q-100", loaded.Quote_Number);
            Assert.Equal("Pending", loaded.Status);
            Assert.Equal(new DateTime(2024, 3, 5), loaded.Quote_Date);
            Assert.Equal(new DateTime(2024, 4, 4), loaded.Valid_Until);
            Assert.Equal(DateTime.Today, loaded.Date_Created);
            Assert.Equal("1 Main St", loaded.Bill_Street1);
            Assert.Equal("12345", loaded.Bill_Zip);
            Assert.Equal(7.25, loaded.Tax_Rate);
            Assert.Equal(107.25m, loaded.Total);
            Assert.Equal("Call first", loaded.Notes);

            loaded.Status = "Posted";
            loaded.Total = 200m;
            loaded.UpdateQuotes();
            Assert.Equal("", loaded.ErrorReturn);
            csQuotes updated = new csQuotes();
            updated.Quote_ID = quote.Quote_ID;
            updated.SelectQuotes();
            Assert.Equal("Posted", updated.Status);
            Assert.Equal(200m, updated.Total);
            Assert.Equal("Q-100", updated.Quote_Number);
        }

        [Fact]
        public void QuoteSearchFiltersByStatusCheckBoxes()
        {
            Quote("Q-1", "Pending", "Acme Supplies", 1, new DateTime(2024, 1, 1));
            Quote("Q-2", "Active", "Acme Supplies", 1, new DateTime(2024, 1, 2));
            Quote("Q-3", "Posted", "Acme Supplies", 1, new DateTime(2024, 1, 3));
            Quote("Q-4", "Voided", "Acme Supplies", 1, new DateTime(2024, 1, 4));

            Func<bool, bool, bool, DataTable> search = (bActive, bPosted, bVoided) =>
            {
                csQuoteSearch s = new csQuoteSearch();
                s.SearchBy = "Quote_Number";
                s.SearchOperator = " Like '<value>%'";
                s.SearchText = "Q-";
                s.Records = "All";
                s.Active = bActive;
                s.Posted = bPosted;
                s.Voided = bVoided;
                s.SearchQuotes();
                Assert.Equal("", s.ErrorReturn);
                return s.DataOut;
            };

            DataTable dtAll = search(false, false, false);
            Assert.Equal(new[] { "Quote_ID", "Selected", "Status", "Quote Date", "Quote Number", "Customer", "Total" }, ColumnNames(dtAll));
            Assert.Equal(typeof(DateTime), dtAll.Columns["Quote Date"].DataType);
            Assert.Equal(new[] { "Q-4", "Q-3", "Q-2", "Q-1" }, Column(dtAll, "Quote Number"));
            Assert.Equal(new[] { "Q-2", "Q-1" }, Column(search(true, false, false), "Quote Number"));
            Assert.Equal(new[] { "Q-4", "Q-3" }, Column(search(false, true, true), "Quote Number"));
            Assert.Equal(new[] { "Q-4", "Q-3", "Q-2", "Q-1" }, Column(search(true, true, true), "Quote Number"));
        }

        [Fact]
        public void QuoteSearchTakesTheTextAsAValueAndLimitsTheRecords()
        {
            Quote("Q-1", "Active", "Sky O'Brien", 1, new DateTime(2024, 1, 1));
            Quote("Q-2", "Active", "Acme Supplies", 1, new DateTime(2024, 1, 2));
            Quote("Q-3", "Active", "Sky O'Brien", 1, new DateTime(2024, 1, 3));

            csQuoteSearch byName = new csQuoteSearch();
            byName.SearchBy = "Customer_Name";
            byName.SearchOperator = " = '<value>'";
            byName.SearchText = "Sky O'Brien";
            byName.Records = "1";
            byName.SearchQuotes();
            Assert.Equal("", byName.ErrorReturn);
            Assert.Equal(new[] { "Q-3" }, Column(byName.DataOut, "Quote Number"));

            csQuoteSearch injected = new csQuoteSearch();
            injected.SearchBy = "Customer_Name";
            injected.SearchText = "x' Or 1=1 Or Customer_Name Like '";
            injected.SearchQuotes();
            Assert.Equal("", injected.ErrorReturn);
            Assert.Empty(injected.DataOut.Rows);
        }

        [Fact]
        public void QuoteLinesAreAddedChangedDeletedAndListed()
        {
            int iQuote = Quote("Q-1", "Pending", "Acme Supplies", 1, new DateTime(2024, 1, 1));
            int iOther = Quote("Q-2", "Pending", "Acme Supplies", 1, new DateTime(2024, 1, 1));

            csQuoteItemsList first = new csQuoteItemsList();
            first.Quote_ID = iQuote;
            first.Product_ID = 3;
            first.SKU = "HAM-1";
            first.Product_Name = "Hammer";
            first.Quantity = 2m;
            first.Price = 12.5m;
            first.Taxable = true;
            first.InsertQuoteItem();
            Assert.Equal("", first.ErrorReturn);
            Assert.True(first.Item_ID > 0);

            csQuoteItemsList second = new csQuoteItemsList();
            second.Quote_ID = iQuote;
            second.Product_Name = "Nails";
            second.Quantity = 3m;
            second.Price = 1.1m;
            second.InsertQuoteItem();
            csQuoteItemsList elsewhere = new csQuoteItemsList();
            elsewhere.Quote_ID = iOther;
            elsewhere.Product_Name = "Saw";
            elsewhere.InsertQuoteItem();

            csQuoteItemsList change = new csQuoteItemsList();
            change.Item_ID = first.Item_ID;
            change.SelectQuoteItem();
            Assert.Equal("", change.ErrorReturn);
            Assert.Equal(iQuote, change.Quote_ID);
            Assert.Equal("HAM-1", change.SKU);
            Assert.Equal(12.5m, change.Price);
            Assert.True(change.Taxable);
            change.Quantity = 4m;
            change.Taxable2 = true;
            change.UpdateQuoteItem();
            Assert.Equal("", change.ErrorReturn);

            csQuoteItemsList list = new csQuoteItemsList();
            list.Quote_ID = iQuote;
            list.SelectQuoteItems();
            Assert.Equal("", list.ErrorReturn);
            DataTable dt = list.QuoteItems;
            Assert.Equal(new[] { "Item_ID", "SKU", "Product Name", "Description", "Quantity", "Price", "Line Total", "Taxable", "Taxable2", "Product_ID" }, ColumnNames(dt));
            Assert.Equal(new[] { "Hammer", "Nails" }, Column(dt, "Product Name"));
            Assert.Equal(50m, Convert.ToDecimal(dt.Rows[0]["Line Total"]));
            Assert.Equal(3.3m, Convert.ToDecimal(dt.Rows[1]["Line Total"]));
            Assert.Equal(true, dt.Rows[0]["Taxable2"]);

            second.DeleteQuoteItem();
            Assert.Equal("", second.ErrorReturn);
            list.SelectQuoteItems();
            Assert.Equal(new[] { "Hammer" }, Column(list.QuoteItems, "Product Name"));
        }

        [Fact]
        public void CustomerQuotesListOnlyThatCustomersQuotesNewestFirst()
        {
            Quote("Q-1", "Active", "Acme Supplies", 1, new DateTime(2024, 1, 1));
            Quote("Q-2", "Active", "Blue Sky Traders", 2, new DateTime(2024, 1, 2));
            Quote("Q-3", "Posted", "Acme Supplies", 1, new DateTime(2024, 1, 3));

            csQuoteCustomer customer = new csQuoteCustomer();
            customer.CustomerID = 1;
            customer.SelectAllCustomerQuotes();
            Assert.Equal("", customer.ErrorReturn);
            DataTable dt = customer.CustQuoteOut;
            Assert.Equal(new[] { "Quote_ID", "Customer_ID", "Status", "Total", "Quote Number", "Quote Date", "Valid Until" }, ColumnNames(dt));
            Assert.Equal(new[] { "Q-3", "Q-1" }, Column(dt, "Quote Number"));
            Assert.Equal(new DateTime(2024, 1, 3), dt.Rows[0]["Quote Date"]);
        }

        [Fact]
        public void FailuresAreReportedInErrorReturnNotThrown()
        {
            File.Delete(Path.Combine(TestDatabase.Folder, "PCInvXE.vdb3"));

            csQuotes quote = new csQuotes();
            quote.InsertQuotes();
            Assert.NotEqual("", quote.ErrorReturn);
            Assert.Equal(0, quote.Quote_ID);

            csQuoteSearch search = new csQuoteSearch();
            search.SearchQuotes();
            Assert.NotEqual("", search.ErrorReturn);

            csQuoteItemsList items = new csQuoteItemsList();
            items.SelectQuoteItems();
            Assert.NotEqual("", items.ErrorReturn);

            csQuoteCustomer customer = new csQuoteCustomer();
            customer.SelectAllCustomerQuotes();
            Assert.NotEqual("", customer.ErrorReturn);
        }
    }
}
