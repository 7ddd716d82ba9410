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
        public void InvoiceInsertSelectAndUpdate()
        {
            csInvoice inv = new csInvoice();
            inv.Invoice_Number = "INV-7";
            inv.Customer_ID = 1;
            inv.Customer_Name = "O'Neil & Co";
            inv.Invoice_Date = dtMarch;
            inv.Date_Due = dtMarch.AddDays(30);
            inv.Bill_City = "Springfield";
            inv.Tax_Rate = 7.25;
            inv.Shipping = 4.5m;
            inv.BalanceDue = 104.5m;
            inv.InsertInvoices();
            Assert.Equal("", inv.ErrorReturn);
            Assert.True(inv.Invoice_ID > 0);

            csInvoice read = new csInvoice();
            read.Invoice_ID = inv.Invoice_ID;
            read.SelectInvoices();
            Assert.Equal("", read.ErrorReturn);
            Assert.Equal("O'Neil & Co", read.Customer_Name);
            Assert.Equal("Pending", read.Status);
            Assert.Equal(dtMarch.AddDays(30), read.Date_Due);
            Assert.Equal(7.25, read.Tax_Rate);
            Assert.Equal(4.5m, read.Shipping);
            Assert.Equal("", read.Bill_Street2);
            Assert.Null(read.Printed_On);

            read.Status = "Paid";
            read.BalanceDue = 0m;
            read.Printed_On = dtMarch;
            read.UpdateInvoices();
            Assert.Equal("", read.ErrorReturn);

            csInvoice again = new csInvoice();
            again.Invoice_ID = inv.Invoice_ID;
            again.SelectInvoices();
            Assert.Equal("Paid", again.Status);
            Assert.Equal(0m, again.BalanceDue);
            Assert.Equal(dtMarch, again.Printed_On);
            Assert.Equal("Springfield", again.Bill_City);
        }

        [Fact]
        public void InvoiceSearchFiltersByTheStatusCheckBoxes()
        {
            TestDatabase.Invoice("INV-1", 1, dtMarch, "Paid", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 1, dtMarch, "Pending", 1, 20m, 1);
            TestDatabase.Invoice("INV-3", 2, dtMarch, "Voided", 1, 30m, 1);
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

            DataTable dtAll = search(false, false, false);
            Assert.Equal(new[] { "Invoice_ID", "Selected", "Status", "Invoice Date", "Invoice Number", "Customer", "Total", "Balance Due" }, Names(dtAll));
            Assert.Equal(new[] { "INV-3", "INV-2", "INV-1" }, Column(dtAll, "Invoice Number"));
            Assert.Equal(new[] { "INV-1" }, Column(search(true, false, false), "Invoice Number"));
            Assert.Equal(new[] { "INV-3", "INV-1" }, Column(search(true, false, true), "Invoice Number"));
        }

        [Fact]
        public void InvoiceSearchTakesTheTextAsAValueAndLimitsTheRecords()
        {
            TestDatabase.Invoice("INV-1", 1, dtMarch, "Pending", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 1, dtMarch, "Pending", 1, 10m, 1);
            csInvoiceSearch s = new csInvoiceSearch();
            s.Records = "1";
            s.SearchBy = "Customer_Name";
            s.SearchOperator = " = '<value>'";
            s.SearchText = "Acme Supplies";
            s.SearchInvoices();
            Assert.Equal("", s.ErrorReturn);
            Assert.Equal(new[] { "INV-2" }, Column(s.DataOut, "Invoice Number"));

            s.SearchText = "x' Or '1' = '1";
            s.SearchInvoices();
            Assert.Empty(s.DataOut.Rows);
        }

        [Fact]
        public void InvoiceItemSearchListsTheLinesOfOneInvoice()
        {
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
            Assert.Equal(new[] { "INV-3", "INV-1" }, Column(dt, "Invoice Number"));
            Assert.Equal(typeof(DateTime), dt.Columns[5].DataType);
            Assert.Equal(dtMarch.AddDays(30), dt.Rows[0][6]);
        }

        [Fact]
        public void InvoiceLinesAddChangeAndDelete()
        {
            int iInvoice = TestDatabase.Invoice("INV-1", 1, dtMarch, "Pending");
            csInvLists line = new csInvLists();
            line.Invoice_ID = iInvoice;
            line.SKU = "B-1";
            line.Product_Name = "Bolt";
            line.Quantity = 1.5m;
            line.Price = 2m;
            line.Taxable2 = true;
            line.InsertInvoiceItem();
            Assert.Equal("", line.ErrorReturn);
            Assert.True(line.Item_ID > 0);

            line.Quantity = 4m;
            line.UpdateInvoiceItem();
            Assert.Equal("", line.ErrorReturn);
            DataTable dt = line.SelectInvoiceItems();
            Assert.Equal(new[] { "Item_ID", "SKU", "Product Name", "Description", "Quantity", "Price", "Line Total", "Taxable", "Taxable2", "Product_ID" }, Names(dt));
            Assert.Single(dt.Rows);
            Assert.Equal(8m, Convert.ToDecimal(dt.Rows[0]["Line Total"]));

            csInvLists read = new csInvLists();
            read.Item_ID = line.Item_ID;
            read.SelectInvoiceItem();
            Assert.Equal(iInvoice, read.Invoice_ID);
            Assert.Equal("Bolt", read.Product_Name);
            Assert.True(read.Taxable2);

            line.DeleteInvoiceItem();
            Assert.Equal("", line.ErrorReturn);
            Assert.Empty(line.SelectInvoiceItems().Rows);
        }
    }
}
