/*
 * Tests the invoice search (csInvoiceSearch), the line item search (csInvItemSearch) and the
 * per-customer invoice list (csInvCustomers) against a fresh database. Invoices come from
 * TestDatabase.Invoice, whose trailing arguments repeat quantity, price and product for each line.
 * The tests pin down the column names and their order, the row order, the status filters, the
 * record limit and how search text is handled.
 */
using System;
using System.Data;
using System.Linq;
using Invoices;
using Xunit;

namespace CSharpTests
{
    public class InvoiceTests
    {
        private static readonly DateTime dtMarch = new DateTime(2026, 3, 10);

        public InvoiceTests() { TestDatabase.Fresh(); }

        private static string[] Column(DataTable dt, string sColumn)
        {
            return dt.Rows.Cast<DataRow>().Select(r => r[sColumn].ToString()).ToArray();
        }

        private static string[] Names(DataTable dt)
        {
            return dt.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray();
        }

        [Fact]
        public void InvoiceSearchFiltersByTheStatusCheckBoxes()
        {
            TestDatabase.Invoice("INV-1", 1, dtMarch, "Paid", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 1, dtMarch, "Pending", 1, 20m, 1);
            TestDatabase.Invoice("INV-3", 2, dtMarch, "Voided", 1, 30m, 1);
            // Builds a search whose operator template holds a <value> placeholder to stand for
            // SearchText; only the three status boxes change from call to call.
            Func<bool, bool, bool, DataTable> search = (bPaid, bPending, bVoid) =>
            {
                csInvoiceSearch s = new csInvoiceSearch();
                s.Paid = bPaid;
                s.Pending = bPending;
                s.Void = bVoid;
                s.Records = "All";
                s.SearchBy = "Invoice_Number";
                s.SearchOperator = " Like '<value>%'";
                s.SearchText = "INV";
                s.SearchInvoices();
                Assert.Equal("", s.ErrorReturn);
                return s.DataOut;
            };

            // With no status box ticked, no status filter applies and all three invoices come
            // back, last inserted first.
            DataTable dtAll = search(false, false, false);
            Assert.Equal(new[] { "Invoice_ID", "Selected", "Status", "Invoice Date", "Invoice Number", "Customer", "Total", "Balance Due" }, Names(dtAll));
            Assert.Equal(new[] { "INV-3", "INV-2", "INV-1" }, Column(dtAll, "Invoice Number"));
            // Paid alone keeps INV-1; adding Void also keeps INV-3, so the ticked boxes combine
            // with "or".
            Assert.Equal(new[] { "INV-1" }, Column(search(true, false, false), "Invoice Number"));
            Assert.Equal(new[] { "INV-3", "INV-1" }, Column(search(true, false, true), "Invoice Number"));
        }

        [Fact]
        public void InvoiceSearchTakesTheTextAsAValueAndLimitsTheRecords()
        {
            TestDatabase.Invoice("INV-1", 1, dtMarch, "Pending", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 1, dtMarch, "Pending", 1, 10m, 1);
            csInvoiceSearch s = new csInvoiceSearch();
            // Records "1" limits the result to one row, and the later-inserted INV-2 comes first.
            s.Records = "1";
            s.SearchBy = "Customer_Name";
            s.SearchOperator = " = '<value>'";
            s.SearchText = "Acme Supplies";
            s.SearchInvoices();
            Assert.Equal("", s.ErrorReturn);
            Assert.Equal(new[] { "INV-2" }, Column(s.DataOut, "Invoice Number"));

            // The quotes and the Or clause in the text must be taken as one literal value, so no
            // row matches and no condition is added to the query.
            s.SearchText = "x' Or '1' = '1";
            s.SearchInvoices();
            Assert.Empty(s.DataOut.Rows);
        }

        [Fact]
        public void InvoiceItemSearchListsTheLinesOfOneInvoice()
        {
            // INV-1 has two lines: 2 × 2.5 of product 1 and 3 × 1 of product 2. INV-2 is added so
            // the Invoice_ID filter has a row to leave out.
            int iInvoice = TestDatabase.Invoice("INV-1", 1, dtMarch, "Pending", 2, 2.5m, 1, 3, 1m, 2);
            TestDatabase.Invoice("INV-2", 1, dtMarch, "Pending", 9, 9m, 1);
            csInvItemSearch search = new csInvItemSearch();
            search.SearchOperator = "=";
            search.SearchBy = "Invoice_ID";
            search.SearchText = iInvoice.ToString();
            search.SearchInvItem();
            Assert.Equal("", search.ErrorReturn);
            DataTable dt = search.InvItemResults;
            Assert.Equal(new[] { "Item_ID", "SKU", "Product Name", "Description", "Quantity", "Price", "Line Total" }, Names(dt));
            Assert.Equal(new[] { "SKU1", "SKU2" }, Column(dt, "SKU"));
            // Column 6 is Line Total, quantity times price: 2 × 2.5 = 5.
            Assert.Equal(5m, Convert.ToDecimal(dt.Rows[0][6]));
        }

        [Fact]
        public void CustomerInvoicesListsOnlyThatCustomersInvoices()
        {
            TestDatabase.Invoice("INV-1", 1, dtMarch, "Pending", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 2, dtMarch, "Pending", 1, 10m, 1);
            TestDatabase.Invoice("INV-3", 1, dtMarch, "Paid", 1, 10m, 1);
            csInvCustomers cust = new csInvCustomers();
            cust.CustomerID = 1;
            cust.SelectAllCustomerInvoices();
            Assert.Equal("", cust.ErrorReturn);
            DataTable dt = cust.CustInvOut;
            Assert.Equal(new[] { "Invoice_ID", "Customer_ID", "Invoice Number", "Status", "Total", "Invoice Date", "Date Due", "Balance Due" }, Names(dt));
            // Customer 2's INV-2 is left out, and INV-3 comes before INV-1.
            Assert.Equal(new[] { "INV-3", "INV-1" }, Column(dt, "Invoice Number"));
            Assert.Equal(typeof(DateTime), dt.Columns[5].DataType);
            // The first row's Date Due is expected to be 30 days after the invoice date.
            Assert.Equal(dtMarch.AddDays(30), dt.Rows[0][6]);
        }
    }
}
