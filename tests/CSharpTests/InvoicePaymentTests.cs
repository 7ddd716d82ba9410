/*
 * Tests that payments saved through csInvoicePayments can be listed per customer and per invoice.
 * The tests check the column layout, the row order and that a stored date survives the round trip.
 * Each payment is inserted through the class itself rather than written straight to a table.
 */
using System;
using System.Data;
using System.Linq;
using InvoicePayments;
using Xunit;

namespace CSharpTests
{
    public class InvoicePaymentTests
    {
        private static readonly DateTime dtPaid = new DateTime(2026, 3, 12);

        public InvoicePaymentTests() { TestDatabase.Fresh(); }

        /// <summary>
        /// Inserts a check payment dated dtPaid and fails the test on any insert error. The
        /// reference holds an apostrophe, so the insert has to carry a quote inside a text value.
        /// </summary>
        private static csInvoicePayments Payment(int iInvoice, int iCustomer, decimal decAmount)
        {
            csInvoicePayments pay = new csInvoicePayments();
            pay.Invoice_ID = iInvoice;
            pay.Customer_ID = iCustomer;
            pay.Payment_Date = dtPaid;
            pay.Payment_Type = "Check";
            pay.Amount = decAmount;
            pay.Reference = "No. 1'1";
            pay.InsertPayments();
            Assert.Equal("", pay.ErrorReturn);
            return pay;
        }

        [Fact]
        public void PaymentListsByCustomerAndByInvoice()
        {
            // Customer 1 gets two invoices and customer 2 gets one, each with one line.
            int iFirst = TestDatabase.Invoice("INV-1", 1, dtPaid, "Pending", 1, 100m, 1);
            int iSecond = TestDatabase.Invoice("INV-2", 1, dtPaid, "Pending", 1, 100m, 1);
            int iOther = TestDatabase.Invoice("INV-3", 2, dtPaid, "Pending", 1, 100m, 1);
            Payment(iFirst, 1, 10m);
            Payment(iSecond, 1, 20m);
            Payment(iOther, 2, 30m);

            csInvoicePayments list = new csInvoicePayments();
            list.Customer_ID = 1;
            list.SelectAllPaymentsListCustomer();
            Assert.Equal("", list.ErrorReturn);
            DataTable dt = list.Payments;
            Assert.Equal(new[] { "Payment_ID", "Invoice_ID", "Customer_ID", "Invoice Number", "Payment Type", "Amount", "Reference", "Payment Date" },
                dt.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray());
            // The customer 1 list leaves out the customer 2 payment and puts the later-inserted
            // payment first, even though every payment has the same date.
            Assert.Equal(new[] { "INV-2", "INV-1" }, dt.Rows.Cast<DataRow>().Select(r => r["Invoice Number"].ToString()).ToArray());
            // Column 7 is Payment Date and holds the stored DateTime, not text.
            Assert.Equal(dtPaid, dt.Rows[0][7]);

            // The same object is reused; setting Invoice_ID narrows the list to the payment of 20
            // on INV-2.
            list.Invoice_ID = iSecond;
            list.SelectAllPaymentsListInvoice();
            Assert.Equal(new[] { 20m }, list.Payments.Rows.Cast<DataRow>().Select(r => Convert.ToDecimal(r["Amount"])).ToArray());
        }
    }
}
