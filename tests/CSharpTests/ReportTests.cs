/*
 * Runs the report classes against one fixed data set and checks the rows they keep and the values
 * they work out. The constructor adds two products: Bolt (price 2, category 2, Hardware) and Nut
 * (price 1, category 1). It adds three invoices for customer 1: INV-1 on 31 March with 4 × 2 bolts
 * and 1 × 1 nut (total 9), INV-2 on 28 February with 10 × 2 bolts (total 20), and a voided INV-3
 * in March with 7 × 2 bolts. INV-1 gets two payments, 3 on 2 March and 4 on 1 April. Dated reports
 * take FromDate and ToDate as strings for March 2026, and several write an XML file under the Data
 * folder.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using Reporting;
using Xunit;

namespace CSharpTests
{
    public class ReportTests
    {
        private static readonly DateTime dtFrom = new DateTime(2026, 3, 1);
        private static readonly DateTime dtTo = new DateTime(2026, 3, 31);
        private readonly int iBolt, iInside;

        public ReportTests()
        {
            TestDatabase.Fresh();
            TestDatabase.Customers();
            TestDatabase.Insert("tblProductCategories", "Category_Name", "Hardware");
            iBolt = TestDatabase.Insert("tblProducts", "Product_Number", "P-1", "Product_Name", "Bolt", "Status", "Active", "Category_ID", 2, "Price", 2m, "Stock", 5);
            int iNut = TestDatabase.Insert("tblProducts", "Product_Number", "P-2", "Product_Name", "Nut", "Status", "Active", "Category_ID", 1, "Price", 1m, "Stock", 1);
            iInside = TestDatabase.Invoice("INV-1", 1, new DateTime(2026, 3, 31), "Pending", 4, 2m, iBolt, 1, 1m, iNut);
            TestDatabase.Invoice("INV-2", 1, new DateTime(2026, 2, 28), "Pending", 10, 2m, iBolt);
            TestDatabase.Invoice("INV-3", 1, new DateTime(2026, 3, 15), "Voided", 7, 2m, iBolt);
            TestDatabase.Insert("tblInvoicePayments", "Invoice_ID", iInside, "Customer_ID", 1, "Payment_Date", new DateTime(2026, 3, 2), "Payment_Type", "Cash", "Amount", 3m);
            TestDatabase.Insert("tblInvoicePayments", "Invoice_ID", iInside, "Customer_ID", 1, "Payment_Date", new DateTime(2026, 4, 1), "Payment_Type", "Cash", "Amount", 4m);
        }

        /// <summary>
        /// Reports may leave rows marked Deleted in ReportOut, and ADO.NET throws when a field of a
        /// deleted row is read, so rows are checked through this filter.
        /// </summary>
        private static DataRow[] Live(DataTable dt)
        {
            return dt.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).ToArray();
        }

        private static void AssertWritten(string sFile)
        {
            Assert.True(File.Exists(Path.Combine(TestDatabase.Folder, "Data", sFile)), sFile);
        }

        [Fact]
        public void InvoiceSummaryKeepsInvoicesInTheRange()
        {
            csInvoiceSummary rpt = new csInvoiceSummary();
            rpt.FromDate = dtFrom.ToString();
            rpt.ToDate = dtTo.ToString();
            rpt.InvoiceSummary();
            Assert.Equal("", rpt.ErrorReturn);
            // INV-2 falls before the range and is dropped; the voided INV-3 stays in this report.
            // The expected profit for INV-1 is its total of 9 (4 × 2 + 1 × 1) less 5.
            Assert.Equal(new[] { "INV-3", "INV-1" }, Live(rpt.ReportOut).Select(r => r["Invoice Number"].ToString()).ToArray());
            Assert.Equal(9m - 5m, Convert.ToDecimal(Live(rpt.ReportOut)[1]["Profit"]));
            AssertWritten("Invoice_Summary.xml");
        }

        [Fact]
        public void PaymentsReceivedDropsTheLeadRowAndKeepsPaymentsInTheRange()
        {
            csPaymentsReceived rpt = new csPaymentsReceived();
            rpt.FromDate = dtFrom.ToString();
            rpt.ToDate = dtTo.ToString();
            rpt.PaymentsReceived();
            Assert.Equal("", rpt.ErrorReturn);
            DataRow[] rows = Live(rpt.ReportOut);
            // Only the 3 paid on 2 March remains; the 4 paid on 1 April is after the range.
            Assert.Single(rows);
            Assert.Equal(3m, Convert.ToDecimal(rows[0]["Amount"]));
            AssertWritten("Payments_Received.xml");
        }

        [Fact]
        public void ProductSalesReportsLeaveOutVoidedAndOutOfRangeInvoices()
        {
            csProductSales sales = new csProductSales();
            sales.FromDate = dtFrom.ToString();
            sales.ToDate = dtTo.ToString();
            sales.ProductSales();
            Assert.Equal("", sales.ErrorReturn);
            // Product Name is expected to read "Product " followed by the product ID. Bolt sales
            // are 4 × 2 = 8 from INV-1 alone: INV-2 is out of range and the voided INV-3 is
            // excluded.
            DataRow bolt = Live(sales.ReportOut).Single(r => r["Product Name"].ToString() == "Product " + iBolt);
            Assert.Equal(8m, Convert.ToDecimal(bolt["Sales"]));
            Assert.Equal(2, Live(sales.ReportOut).Length);

            csProductSalesAlt alt = new csProductSalesAlt();
            alt.FromDate = dtFrom.ToString();
            alt.ToDate = dtTo.ToString();
            alt.ProductSalesAlt();
            // The alternate report has one row per line of INV-1, the only invoice kept.
            Assert.Equal(new[] { "INV-1", "INV-1" }, Live(alt.ReportOut).Select(r => r["Invoice Number"].ToString()).ToArray());

            csProductSalesByCustomer byCustomer = new csProductSalesByCustomer();
            byCustomer.FromDate = dtFrom.ToString();
            byCustomer.ToDate = dtTo.ToString();
            byCustomer.ProductSalesByCustomer();
            Assert.Equal(2, Live(byCustomer.ReportOut).Length);
            Assert.All(Live(byCustomer.ReportOut), r => Assert.Equal("Acme Supplies", r["Customer"]));
            AssertWritten("Product_Sales_By_Customer.xml");
        }

        [Fact]
        public void CustomerAndProductListsCarryBalancesAndCategories()
        {
            csCustomersList customers = new csCustomersList();
            customers.CustomerList();
            Assert.Equal("", customers.ErrorReturn);
            DataRow acme = customers.ReportOut.Rows.Cast<DataRow>().Single(r => r["Customer Name"].ToString() == "Acme Supplies");
            // Acme's balance is expected to be 9 + 20, the totals of INV-1 and INV-2; the voided
            // INV-3 is not counted.
            Assert.Equal(9m + 20m, Convert.ToDecimal(acme["Balance"]));

            csProductList products = new csProductList();
            products.ProductList();
            Assert.Equal(new[] { "Bolt", "Nut" }, products.ReportOut.Rows.Cast<DataRow>().Select(r => r["Product Name"].ToString()).ToArray());
            Assert.Equal("Hardware", products.ReportOut.Rows[0]["Category"]);
            AssertWritten("Product_List.xml");
        }

        [Fact]
        public void DashboardTotalsByCategoryAndAging()
        {
            DashBoard.csCatTotals totals = new DashBoard.csCatTotals();
            totals.DashCategoryReport();
            Assert.Equal("", totals.ErrorReturn);
            DataRow hardware = totals.ReportOut.Rows.Cast<DataRow>().Single(r => r["Category"].ToString() == "Hardware");
            // The dashboard has no date range, so Hardware counts the bolts on INV-1 (8) and INV-2
            // (20) and leaves out the voided INV-3.
            Assert.Equal(8.0 + 20.0, Convert.ToDouble(hardware["Sales"]));

            // An invoice dated 45 days before today, for 50, is added so it lands in the second
            // aging row, "60 Days".
            TestDatabase.Invoice("INV-4", 2, DateTime.Today.AddDays(-45), "Pending", 1, 50m, iBolt);
            DashBoard.csDashAging aging = new DashBoard.csDashAging();
            aging.DashAgingReport();
            Assert.Equal("", aging.ErrorReturn);
            Assert.Equal(new[] { "30 Days", "60 Days", "90 Days", "120 Days" }, aging.ReportOut.Rows.Cast<DataRow>().Select(r => r["Aging"].ToString()).ToArray());
            Assert.Equal(50.0, Convert.ToDouble(aging.ReportOut.Rows[1]["Balance"]));
            // The last row, "120 Days", is expected to hold 29, the totals of INV-1 and INV-2.
            Assert.Equal(29.0, Convert.ToDouble(aging.ReportOut.Rows[3]["Balance"]));
        }

        [Fact]
        public void InvoicePrintHasOneRowPerLineWithTheCompany()
        {
            InvoiceReports.csInvoiceDataSet print = new InvoiceReports.csInvoiceDataSet();
            print.Invoice_ID = iInside;
            print.SelectInvoiceReport();
            Assert.Equal("", print.ErrorReturn);
            // One row per invoice line, each carrying the company name; the first line is 4 × 2 =
            // 8.
            Assert.Equal(2, print.ReportOut.Rows.Count);
            Assert.Equal("My Company", print.ReportOut.Rows[0]["Company_Name"]);
            Assert.Equal(8.0, Convert.ToDouble(print.ReportOut.Rows[0]["Line_Total"]));
            AssertWritten("InvoiceReport.xml");

            // A quote with one item should print as one row.
            int iQuote = TestDatabase.Insert("tblQuotes", "Quote_Number", "Q-1", "Customer_Name", "Acme Supplies", "Status", "Active");
            TestDatabase.Insert("tblQuoteItems", "Quote_ID", iQuote, "Product_Name", "Bolt", "Quantity", 3m, "Price", 2m);
            QuoteReports.csQuoteDataSet quote = new QuoteReports.csQuoteDataSet();
            quote.Quote_ID = iQuote;
            quote.SelectQuoteReport();
            Assert.Equal("", quote.ErrorReturn);
            Assert.Single(quote.ReportOut.Rows);
            Assert.Equal("Q-1", quote.ReportOut.Rows[0]["Quote_Number"]);
            AssertWritten("QuoteReport.xml");
        }
    }
}
