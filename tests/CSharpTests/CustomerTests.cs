/*
 * Tests csCustomers on a freshly seeded database. The first test spreads invoices of different
 * ages, statuses and customers, then loads customer 1 and checks its four past-due buckets. It
 * also checks that a customer with no invoices gets zero, not null. The second test checks the
 * drop-down table of active customers: its column names, its labels and its order.
 */
using System;
using System.Data;
using System.Linq;
using Customers;
using Xunit;

namespace CSharpTests
{
    public class CustomerTests
    {
        public CustomerTests()
        {
            TestDatabase.Fresh();
            TestDatabase.Customers();
        }

        /// <summary>
        /// This loads one customer by ID and fails the test at once if the load reports an error.
        /// </summary>
        private static csCustomers Load(long lID)
        {
            csCustomers customer = new csCustomers();
            customer.Customer_ID = lID;
            customer.SelectCustomers();
            Assert.Equal("", customer.ErrorReturn);
            return customer;
        }

        [Fact]
        public void PastDueBucketsHoldTheUnpaidInvoicesByAge()
        {
            // The ages are 10, 45, 75 and 200 days, so each invoice lands in the 30, 60, 90 or 120
            // bucket in turn.
            TestDatabase.Invoice("INV-1", 1, DateTime.Today.AddDays(-10), "Pending", 1, 10m, 1);
            TestDatabase.Invoice("INV-2", 1, DateTime.Today.AddDays(-45), "Pending", 1, 20m, 1);
            TestDatabase.Invoice("INV-3", 1, DateTime.Today.AddDays(-75), "Pending", 1, 40m, 1);
            TestDatabase.Invoice("INV-4", 1, DateTime.Today.AddDays(-200), "Pending", 1, 80m, 1);
            // The 83 expected in the 120 bucket is INV-4's 80 plus 3 from INV-5's 2 and 1.5.
            TestDatabase.Invoice("INV-5", 1, DateTime.Today.AddDays(-200), "Pending", 2, 1.5m, 1);
            // The voided INV-6, customer 2's INV-7 and the paid INV-8 below must add nothing to
            // customer 1's buckets.
            TestDatabase.Invoice("INV-6", 1, DateTime.Today.AddDays(-10), "Voided", 1, 1000m, 1);
            TestDatabase.Invoice("INV-7", 2, DateTime.Today.AddDays(-10), "Pending", 1, 2000m, 1);
            TestDatabase.Insert("tblInvoices", "Invoice_Number", "INV-8", "Customer_ID", 1, "Status", "Paid",
                "Invoice_Date", DateTime.Today.AddDays(-10), "Total", 3000m, "BalanceDue", 0m);

            csCustomers customer = Load(1);
            Assert.Equal(10m, customer.Past_Due_30);
            Assert.Equal(20m, customer.Past_Due_60);
            Assert.Equal(40m, customer.Past_Due_90);
            Assert.Equal(83m, customer.Past_Due_120);
            Assert.Equal("Acme Supplies", customer.Customer_Name);

            // The customer is inserted through the class itself, which fills in Customer_ID for
            // the load below.
            csCustomers noInvoices = new csCustomers();
            noInvoices.Customer_Name = "New";
            noInvoices.InsertCustomers();
            // With no invoices, the bucket is 0 rather than null or an error.
            Assert.Equal(0m, Load(noInvoices.Customer_ID).Past_Due_120);
        }

        [Fact]
        public void DropDownListsTheActiveCustomersWithTheirNumbers()
        {
            // The InActive customer must be left out of the list.
            TestDatabase.Insert("tblCustomers", "Customer_Number", "C-500", "Customer_Name", "Zed Gone", "Customer_Status", "InActive");
            // A customer without a number is listed by name alone, with no brackets.
            TestDatabase.Insert("tblCustomers", "Customer_Name", "No Number", "Customer_Status", "Active");

            csCustomers customers = new csCustomers();
            customers.SelectCustomersDropDown();
            Assert.Equal("", customers.ErrorReturn);
            Assert.Equal(new[] { "Customer_ID", "Customer" }, customers.CustomerDrop.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray());
            // The label is the name followed by the number in brackets, and rows are ordered by
            // name.
            Assert.Equal(new[] { "Acme Supplies (C-998)", "Blue Sky Traders (C-999)", "No Number" },
                customers.CustomerDrop.Rows.Cast<DataRow>().Select(r => r["Customer"].ToString()).ToArray());
            Assert.Equal(1L, Convert.ToInt64(customers.CustomerDrop.Rows[0]["Customer_ID"]));
        }
    }
}
