/*
 * Tests how csCalcInvoice works out the subtotal, the two taxes and the total of an invoice's
 * lines under the tax rules stored through csSettings. The constructor builds a fresh database
 * with one invoice and turns every tax rule off, with round setting 0. Each test then adds lines
 * with Line, changes rules with TaxRules and reads the results from an object built by Calc. One
 * test reads Tax again on the same object after changing the rules and expects new values, so the
 * results are expected to follow the settings in force when they are read.
 */
using System;
using Invoices;
using Settings;
using Xunit;

namespace CSharpTests
{
    public class InvoiceCalcTests
    {
        private readonly int iInvoice;

        public InvoiceCalcTests()
        {
            TestDatabase.Fresh();
            iInvoice = TestDatabase.Invoice("INV-1", 1, new DateTime(2026, 3, 10), "Pending");
            TaxRules(0, false, false, false, false);
        }

        /// <summary>
        /// Selects the stored settings, changes these five and saves them. A failed save leaves
        /// text in ErrorReturn, and the assertion stops the test there.
        /// </summary>
        private static void TaxRules(long lRound, bool bTaxableTotal, bool bTax2OnTax1, bool bTaxShipping, bool bTaxShipping2)
        {
            csSettings settings = new csSettings();
            settings.SelectSettings();
            settings.Round_Setting = lRound;
            settings.Use_Taxable_Total = bTaxableTotal;
            settings.Apply_Tax2_Tax1 = bTax2OnTax1;
            settings.Tax_shipping = bTaxShipping;
            settings.Tax_Shipping_Tax2 = bTaxShipping2;
            settings.UpdateSettings();
            Assert.Equal("", settings.ErrorReturn);
        }

        private void Line(decimal decQuantity, decimal decPrice, bool bTaxable, bool bTaxable2)
        {
            TestDatabase.Insert("tblInvoiceItems", "Invoice_ID", iInvoice, "Product_ID", 1, "Quantity", decQuantity, "Price", decPrice,
                "Taxable", bTaxable, "Taxable2", bTaxable2);
        }

        /// <summary>
        /// Rates are percentages, so 10 here means 10%; for example, a taxable line of 100 gives a
        /// Tax of 10.
        /// </summary>
        private csCalcInvoice Calc(double dblRate, double dblRate2, decimal decShipping)
        {
            csCalcInvoice calc = new csCalcInvoice();
            calc.Tax_Rate = dblRate;
            calc.Tax_Rate2 = dblRate2;
            calc.Shipping = decShipping;
            calc.Invoice_ID = iInvoice;
            return calc;
        }

        [Fact]
        public void EachTaxIsOnItsOwnTaxableLines()
        {
            // Subtotal 100 + 2×25 + 20 = 170; Tax is 10% of the 100 line only, giving 10; Tax2 is
            // 5% of the 50 line only, giving 2.5; Total 170 + 10 + 2.5 = 182.5.
            Line(1, 100m, true, false);
            Line(2, 25m, false, true);
            Line(1, 20m, false, false);
            csCalcInvoice calc = Calc(10, 5, 0m);
            Assert.Equal(170m, calc.SubTotal);
            Assert.Equal(10m, calc.Tax);
            Assert.Equal(2.5m, calc.Tax2);
            Assert.Equal(182.5m, calc.Total);
            Assert.Equal("", calc.ErrorReturn);
        }

        [Fact]
        public void ShippingIsTaxedOnlyWhenTheSettingsSaySo()
        {
            Line(1, 100m, true, true);
            csCalcInvoice calc = Calc(10, 5, 10m);
            // With every rule off, shipping of 10 goes into the total untaxed: 100 + 10 + 5 + 10 =
            // 125.
            Assert.Equal(new[] { 10m, 5m, 125m }, new[] { calc.Tax, calc.Tax2, calc.Total });
            TaxRules(0, false, false, true, false);
            // With Tax_shipping on, Tax covers 100 + 10 shipping, giving 11; Tax2 stays 5.
            Assert.Equal(new[] { 11m, 5m }, new[] { calc.Tax, calc.Tax2 });
            TaxRules(0, false, false, false, true);
            // With only Tax_Shipping_Tax2 on, Tax2 is 5% of 110, giving 5.5, and Tax goes back to
            // 10.
            Assert.Equal(new[] { 10m, 5.5m }, new[] { calc.Tax, calc.Tax2 });
        }

        [Fact]
        public void Tax2IncludesTheTax1OfTheSameLinesWhenApplied()
        {
            Line(1, 100m, true, true);
            Line(1, 40m, false, true);
            // Tax1 is 10 on the 100 line; Tax2 is 5% of (100 + 10 + 40) = 7.5. The same result is
            // expected per line and with Use_Taxable_Total.
            TaxRules(0, false, true, false, false);
            Assert.Equal(7.5m, Calc(10, 5, 0m).Tax2);
            TaxRules(0, true, true, false, false);
            Assert.Equal(7.5m, Calc(10, 5, 0m).Tax2);
        }

        [Fact]
        public void TaxableTotalRoundsOnceWherePerLineRoundsEachLine()
        {
            Line(1, 0.10m, true, false);
            Line(1, 0.10m, true, false);
            Line(1, 0.10m, true, false);
            // Per line, each 0.10 at 5% gives 0.005, which rounds half up to 0.01, so three lines
            // give 0.03.
            Assert.Equal(0.03m, Calc(5, 0, 0m).Tax);
            TaxRules(0, true, false, false, false);
            // Taxing the total once gives 0.30 × 5% = 0.015, which rounds to 0.02.
            Assert.Equal(0.02m, Calc(5, 0, 0m).Tax);
        }

        [Fact]
        public void RoundingSettingRoundsPricesAndTaxesNearestDownOrUp()
        {
            Line(1, 10m, true, false);       // tax 0.725 at 7.25%
            Line(1.5m, 0.99m, false, false); // 1.485
            Line(1, 0.001m, false, false);   // 0.001
            csCalcInvoice calc = Calc(7.25, 0, 0m);
            // Setting 0 rounds each line to the nearest cent before summing: 10 + 1.49 + 0.00 =
            // 11.49; tax 0.725 becomes 0.73.
            Assert.Equal(new[] { 11.49m, 0.73m }, new[] { calc.SubTotal, calc.Tax });
            TaxRules(1, false, false, false, false);
            // Setting 1 rounds down: 10 + 1.48 + 0.00 = 11.48, and tax 0.72.
            Assert.Equal(new[] { 11.48m, 0.72m }, new[] { calc.SubTotal, calc.Tax });
            TaxRules(2, false, false, false, false);
            // Setting 2 rounds up: 10 + 1.49 + 0.01 = 11.50, and tax 0.73.
            Assert.Equal(new[] { 11.50m, 0.73m }, new[] { calc.SubTotal, calc.Tax });
        }
    }
}
