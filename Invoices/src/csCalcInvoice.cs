//**********************************************************************
//csCalcInvoice
//
// Component Description:
// Works out the totals of one invoice from its lines (tblInvoiceItems) and payments
// (tblInvoicePayments) by the tax rules in the settings; given a Quote_ID, those of one quote
// from its lines (tblQuoteItems), which has no payments. Nothing is stored: each total is
// worked out again when it is read, so it follows the lines and payments as they are then.
//**********************************************************************
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    public class csCalcInvoice
    {
        #region Local Variables
        string sErrorReturn = "";
        long lngInvoice_ID = 0;
        long lngQuote_ID = 0;
        double dblTax_Rate = 0;
        double dblTax_Rate2 = 0;
        decimal decShipping = 0;
        decimal decSubTotal = 0;
        decimal decTax = 0;
        decimal decTax2 = 0;
        decimal decPayments = 0;
        // The settings read by Calculate //
        long lngRound_Setting = 0;
        bool blUse_Taxable_Total = false;
        bool blApply_Tax2_Tax1 = false;
        #endregion

        #region Public Properties
        public string ErrorReturn
        {
            get { return sErrorReturn; }
        }

        public long Invoice_ID
        {
            get { return lngInvoice_ID; }
            set { lngInvoice_ID = value; }
        }

        /// <summary>When set, the lines are those of this quote and there are no payments.</summary>
        public long Quote_ID
        {
            get { return lngQuote_ID; }
            set { lngQuote_ID = value; }
        }

        /// <summary>Tax rates are percents, e.g. 7.25.</summary>
        public double Tax_Rate
        {
            get { return dblTax_Rate; }
            set { dblTax_Rate = value; }
        }

        public double Tax_Rate2
        {
            get { return dblTax_Rate2; }
            set { dblTax_Rate2 = value; }
        }

        public decimal Shipping
        {
            get { return decShipping; }
            set { decShipping = value; }
        }

        /// <summary>The sum of the line totals, each Quantity * Price rounded by the rounding setting.</summary>
        public decimal SubTotal
        {
            get { Calculate(); return decSubTotal; }
        }

        public decimal Tax
        {
            get { Calculate(); return decTax; }
        }

        public decimal Tax2
        {
            get { Calculate(); return decTax2; }
        }

        public decimal Total
        {
            get { Calculate(); return decSubTotal + decTax + decTax2 + decShipping; }
        }

        public decimal Payments
        {
            get { Calculate(); return decPayments; }
        }

        public decimal BalanceDue
        {
            get { Calculate(); return decSubTotal + decTax + decTax2 + decShipping - decPayments; }
        }
        #endregion

        #region Private Methods
        /// <summary>
        /// Tax is on the lines marked Taxable, plus the shipping when Tax_shipping is set; Tax2 on
        /// the lines marked Taxable2, plus the shipping when Tax_Shipping_Tax2 is set. With
        /// Apply_Tax2_Tax1 the base of tax 2 also holds the tax 1 of the same amounts. With
        /// Use_Taxable_Total each tax is worked out once on the total of its base and rounded
        /// once; otherwise it is worked out and rounded per line (the shipping counting as a
        /// line) and summed. On an error the totals read are those of an invoice with no lines
        /// or payments, and ErrorReturn says why.
        /// </summary>
        private void Calculate()
        {
            sErrorReturn = "";
            decSubTotal = 0;
            decTax = 0;
            decTax2 = 0;
            decPayments = 0;

            Settings.csSettings settings = new Settings.csSettings();
            settings.SelectSettings();
            if (settings.ErrorReturn != "")
            {
                sErrorReturn = settings.ErrorReturn;
                return;
            }
            lngRound_Setting = settings.Round_Setting;
            blUse_Taxable_Total = settings.Use_Taxable_Total;
            blApply_Tax2_Tax1 = settings.Apply_Tax2_Tax1;

            DataTable dtLines;
            DataTable dtPayments;
            if (lngQuote_ID != 0)
            {
                dtLines = SelectList("sp_QuoteItems_Select_List @Quote_ID", "@Quote_ID", lngQuote_ID);
                dtPayments = new DataTable();
            }
            else
            {
                dtLines = SelectList("sp_InvoiceItems_Select_List @Invoice_ID", "@Invoice_ID", lngInvoice_ID);
                dtPayments = SelectList("sp_InvoicePayments_Select_Invoice @Invoice_ID", "@Invoice_ID", lngInvoice_ID);
            }
            if (sErrorReturn != "")
            {
                return;
            }

            // The bases of the taxable-total method //
            decimal decBase1 = 0;
            decimal decBase2 = 0;
            foreach (DataRow drLine in dtLines.Rows)
            {
                decimal decLine = RoundMoney(ToDecimal(drLine["Quantity"]) * ToDecimal(drLine["Price"]));
                decSubTotal += decLine;
                AddTaxes(decLine, ToBool(drLine["Taxable"]), ToBool(drLine["Taxable2"]), ref decBase1, ref decBase2);
            }
            AddTaxes(decShipping, settings.Tax_shipping, settings.Tax_Shipping_Tax2, ref decBase1, ref decBase2);
            if (blUse_Taxable_Total)
            {
                decTax = RoundMoney(decBase1 * Rate(dblTax_Rate));
                decTax2 = RoundMoney(decBase2 * Rate(dblTax_Rate2));
            }

            foreach (DataRow drPayment in dtPayments.Rows)
            {
                decPayments += ToDecimal(drPayment["Amount"]);
            }
        }

        /// <summary>Adds one amount to the taxes (per line) or to the tax bases (taxable total).</summary>
        private void AddTaxes(decimal decAmount, bool bTaxable, bool bTaxable2, ref decimal decBase1, ref decimal decBase2)
        {
            decimal decLineTax = 0;
            if (bTaxable)
            {
                if (blUse_Taxable_Total)
                {
                    decBase1 += decAmount;
                }
                else
                {
                    decLineTax = RoundMoney(decAmount * Rate(dblTax_Rate));
                    decTax += decLineTax;
                }
            }
            if (bTaxable2)
            {
                decimal decAmount2 = decAmount;
                if (blApply_Tax2_Tax1 && bTaxable)
                {
                    decAmount2 += blUse_Taxable_Total ? decAmount * Rate(dblTax_Rate) : decLineTax;
                }
                if (blUse_Taxable_Total)
                {
                    decBase2 += decAmount2;
                }
                else
                {
                    decTax2 += RoundMoney(decAmount2 * Rate(dblTax_Rate2));
                }
            }
        }

        /// <summary>To cents: 0 = nearest (half away from zero), 1 = always down, 2 = always up.</summary>
        private decimal RoundMoney(decimal decValue)
        {
            switch (lngRound_Setting)
            {
                case 1:
                    return Math.Floor(decValue * 100) / 100;
                case 2:
                    return Math.Ceiling(decValue * 100) / 100;
                default:
                    return Math.Round(decValue, 2, MidpointRounding.AwayFromZero);
            }
        }

        private static decimal Rate(double dblPercent)
        {
            return Convert.ToDecimal(dblPercent) / 100;
        }

        private static decimal ToDecimal(object oValue)
        {
            return oValue.ToString() == "" ? 0 : Convert.ToDecimal(oValue);
        }

        private static bool ToBool(object oValue)
        {
            return oValue.ToString() != "" && Convert.ToBoolean(oValue);
        }

        /// <summary>Runs a list procedure for the id given; on an error keeps it in ErrorReturn.</summary>
        private DataTable SelectList(string sSelect, string sParameter, long lngID)
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();
            DataTable dtList = null;

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect(sSelect);
            data.SetParameterInt(sParameter, Convert.ToInt32(lngID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                dtList = data.DataOut;
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
            return dtList;
        }
        #endregion
    }
}
