/*
 * Tests csCustomerStatement against a test database that is rebuilt for each test. The database
 * holds two customers. Customer 1 has a pending, a paid and a voided invoice, and customer 2 has
 * one pending invoice. The first test reads the open-items statement and then the full history for
 * customer 1, and checks the rows and the XML file each call writes. The second test checks that a
 * customer with no invoices still gets a statement row.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using InvoiceReports;
using Xunit;

namespace CSharpTests
{
    public class CustomerStatementTests
    {
        /// <summary>
        /// xUnit builds a new instance for each fact, so every test starts from this same reset and
        /// seed.
        /// </summary>
        public CustomerStatementTests()
        {
            TestDatabase.Fresh();
            TestDatabase.Customers();
            DateTime dtDate = new DateTime(2026, 3, 10);
            TestDatabase.Invoice("INV-1", 1, dtDate, "Pending", 1, 100m, 1);
            // INV-2 is inserted directly with status Paid and a zero balance due, so it should be
            // missing from the open-items statement.
            TestDatabase.Insert("tblInvoices", "Invoice_Number", "INV-2", "Customer_ID", 1, "Status", "Paid", "Invoice_Date", dtDate.AddDays(1), "Total", 50m, "BalanceDue", 0m);
            TestDatabase.Invoice("INV-3", 1, dtDate.AddDays(2), "Voided", 1, 70m, 1);
            // INV-4 belongs to customer 2, so neither of customer 1's reports may show it.
            TestDatabase.Invoice("INV-4", 2, dtDate, "Pending", 1, 80m, 1);
        }

        private static string[] Numbers(DataTable dt)
        {
            return dt.Rows.Cast<DataRow>().Select(r => r["Invoice_Number"].ToString()).ToArray();
        }

        [Fact]
        public void StatementHasTheOpenItemsAndTheHistoryAllInvoices()
        {
            csCustomerStatement statement = new csCustomerStatement();
            statement.Customer_ID = 1;
            statement.SelectCustomerStatement();
            Assert.Equal("", statement.ErrorReturn);
            // Only INV-1 is open. The paid INV-2 and the voided INV-3 are left out.
            Assert.Equal(new[] { "INV-1" }, Numbers(statement.ReportOut));
            DataRow row = statement.ReportOut.Rows[0];
            // The invoice date comes back as the text "2026-03-10", not as a DateTime.
            Assert.Equal(new object[] { "C-998", "12 Main Street", 100m, "2026-03-10" }, new object[] { row["Customer_Number"], row["Bill_Street1"], row["BalanceDue"], row["Invoice_Date"] });
            Assert.Equal("My Company", row["Company_Name"]);
            Assert.True(File.Exists(Path.Combine(TestDatabase.Folder, "Data", "Customer_Statement.xml")));

            statement.SelectCustomerStatementAll();
            Assert.Equal("", statement.ErrorReturn);
            // The history takes in the paid and voided invoices as well, in date order (10th,
            // 11th, 12th), but still not customer 2's INV-4.
            Assert.Equal(new[] { "INV-1", "INV-2", "INV-3" }, Numbers(statement.ReportOut));
            Assert.True(File.Exists(Path.Combine(TestDatabase.Folder, "Data", "Customer_Statement_All.xml")));
        }

        [Fact]
        public void StatementWithoutOpenItemsStillCarriesTheCustomer()
        {
            // This is the third customer row, which the test reads as Customer_ID 3. It has no
            // invoices.
            TestDatabase.Insert("tblCustomers", "Customer_Number", "C-500", "Customer_Name", "Quiet Co");
            csCustomerStatement statement = new csCustomerStatement();
            statement.Customer_ID = 3;
            statement.SelectCustomerStatement();
            Assert.Equal("", statement.ErrorReturn);
            // The customer still yields exactly one row, and its invoice columns are DBNull.
            Assert.Single(statement.ReportOut.Rows);
            Assert.Equal("Quiet Co", statement.ReportOut.Rows[0]["Customer_Name"]);
            Assert.Equal(DBNull.Value, statement.ReportOut.Rows[0]["Invoice_Number"]);
        }
    }
}
