/*
 * Tests quote search (csQuoteSearch), the per-customer quote list (csQuoteCustomer) and error
 * reporting across the quote classes. Quotes are inserted straight into tblQuotes by Quote, with
 * Valid_Until 30 days after the quote date and a total of 10. The last test removes the database
 * file and expects each class to put a message in ErrorReturn instead of throwing.
 */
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
        public void QuoteSearchFiltersByStatusCheckBoxes()
        {
            Quote("Q-1", "Pending", "Acme Supplies", 1, new DateTime(2024, 1, 1));
            Quote("Q-2", "Active", "Acme Supplies", 1, new DateTime(2024, 1, 2));
            Quote("Q-3", "Posted", "Acme Supplies", 1, new DateTime(2024, 1, 3));
            Quote("Q-4", "Voided", "Acme Supplies", 1, new DateTime(2024, 1, 4));

            // Each call searches quote numbers starting "Q-" across all records, changing only the
            // three status boxes.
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

            // With no box ticked, all four quotes come back newest date first, and Quote Date is
            // typed as DateTime.
            DataTable dtAll = search(false, false, false);
            Assert.Equal(new[] { "Quote_ID", "Selected", "Status", "Quote Date", "Quote Number", "Customer", "Total" }, ColumnNames(dtAll));
            Assert.Equal(typeof(DateTime), dtAll.Columns["Quote Date"].DataType);
            Assert.Equal(new[] { "Q-4", "Q-3", "Q-2", "Q-1" }, Column(dtAll, "Quote Number"));
            // Active alone keeps both Active Q-2 and Pending Q-1.
            Assert.Equal(new[] { "Q-2", "Q-1" }, Column(search(true, false, false), "Quote Number"));
            // Posted and Voided together keep Q-4 and Q-3, so ticked boxes combine with "or"; with
            // all three ticked, every quote is kept.
            Assert.Equal(new[] { "Q-4", "Q-3" }, Column(search(false, true, true), "Quote Number"));
            Assert.Equal(new[] { "Q-4", "Q-3", "Q-2", "Q-1" }, Column(search(true, true, true), "Quote Number"));
        }

        [Fact]
        public void QuoteSearchTakesTheTextAsAValueAndLimitsTheRecords()
        {
            // Two quotes share a name that holds an apostrophe, and only the newer one should
            // survive Records "1".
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
            // The apostrophe in the search text must match the stored name exactly, and Records
            // "1" keeps the newest, Q-3.
            Assert.Equal(new[] { "Q-3" }, Column(byName.DataOut, "Quote Number"));

            // SearchOperator is left at its default here; the quote-and-Or text must still be
            // taken as one value, giving no error and no rows.
            csQuoteSearch injected = new csQuoteSearch();
            injected.SearchBy = "Customer_Name";
            injected.SearchText = "x' Or 1=1 Or Customer_Name Like '";
            injected.SearchQuotes();
            Assert.Equal("", injected.ErrorReturn);
            Assert.Empty(injected.DataOut.Rows);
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
            // Customer 2's Q-2 is left out; Q-3 (3 January) comes before Q-1 (1 January).
            Assert.Equal(new[] { "Q-3", "Q-1" }, Column(dt, "Quote Number"));
            Assert.Equal(new DateTime(2024, 1, 3), dt.Rows[0]["Quote Date"]);
        }

        [Fact]
        public void FailuresAreReportedInErrorReturnNotThrown()
        {
            // With the database file gone, every call below fails. Each class must report the
            // failure in ErrorReturn without throwing, and the insert must leave Quote_ID at 0.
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
