//**********************************************************************
//csInvoice
//
// Component Description:
// Data Component Module for one invoice (tblInvoices): select, insert and update.
//**********************************************************************
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    /// <summary>
    /// Holds one invoice's columns as fields. The caller sets Invoice_ID and calls SelectInvoices
    /// to load it, or sets the properties and calls InsertInvoices for a new row, or changes them
    /// and calls UpdateInvoices, checking ErrorReturn after each call.
    /// </summary>
    public class csInvoice
    {
        #region Local Variables
        /// <summary>
        /// A failed select, insert or update sets this, and no method here clears it. To read the
        /// outcome of one call on its own, set it to "" through the property before that call.
        /// </summary>
        string sErrorReturn = "";
        /// <summary>
        /// The key of the invoice. SelectInvoices and UpdateInvoices read it, and InsertInvoices
        /// fills it with the id the database gives the new row.
        /// </summary>
        long lngInvoice_ID = 0;
        string strInvoice_Number = "";
        long lngCustomer_ID = 0;
        string strCustomer_Name = "";
        string strCustomer_Email = "";
        /// <summary>
        /// A new invoice saved without setting Status is stored as "Pending".
        /// </summary>
        string strStatus = "Pending";
        /// <summary>
        /// These three dates take the day the object is made, at time 00:00, so an insert that does
        /// not set them stores that day for all three. For example, Date_Due equals Invoice_Date
        /// until one of them is changed.
        /// </summary>
        DateTime dtDate_Created = DateTime.Today;
        DateTime dtInvoice_Date = DateTime.Today;
        DateTime dtDate_Due = DateTime.Today;
        /// <summary>
        /// Print_Due_Date is only stored and loaded here; nothing in this class reads it.
        /// </summary>
        bool blPrint_Due_Date = false;
        string strPO_Number = "";
        string strPayment_Terms = "";
        string strTemplate = "";
        /// <summary>
        /// Ship_ID and Ship_Other are kept beside the Ship_ address fields; this class does not
        /// link them and saves each one as set.
        /// </summary>
        long lngShip_ID = 0;
        string strShip_Other = "";
        string strBill_Name = "";
        string strBill_Street1 = "";
        string strBill_Street2 = "";
        string strBill_City = "";
        string strBill_State = "";
        string strBill_Zip = "";
        string strShip_Name = "";
        string strShip_Street1 = "";
        string strShip_Street2 = "";
        string strShip_City = "";
        string strShip_State = "";
        string strShip_Zip = "";
        /// <summary>
        /// Rates are percents, such as 7.25, the same form that csCalcInvoice's Tax_Rate and
        /// Tax_Rate2 take.
        /// </summary>
        double dblTax_Rate = 0;
        double dblTax_Rate2 = 0;
        decimal decShipping = 0;
        /// <summary>
        /// The money totals are stored as given and loaded back; nothing here works them out or
        /// checks them. Total need not equal SubTotal + Tax + Tax2 + Shipping unless the caller
        /// makes it so, for instance from csCalcInvoice's getters of the same names.
        /// </summary>
        decimal decSubTotal = 0;
        decimal decTax = 0;
        decimal decTax2 = 0;
        decimal decTotal = 0;
        decimal decPayments = 0;
        /// <summary>
        /// BalanceDue is likewise not tied to Total - Payments here. For example, a Total of 107.25
        /// with Payments of 50.00 is saved with whatever BalanceDue was set, and it is 57.25 only
        /// if the caller set it so.
        /// </summary>
        decimal decBalanceDue = 0;
        /// <summary>
        /// These are nullable so that "not yet" can be told apart from a date; the other dates
        /// cannot be null.
        /// </summary>
        DateTime? dtPrinted_On = null;
        DateTime? dtEmailed_On = null;
        /// <summary>
        /// Notes starts as an empty string rather than null, so an unset note is saved as an empty
        /// string.
        /// </summary>
        string strNotes = "";
        #endregion

        #region Public Properties
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        public long Invoice_ID
        {
            get { return lngInvoice_ID; }
            set { lngInvoice_ID = value; }
        }

        public string Invoice_Number
        {
            get { return strInvoice_Number; }
            set { strInvoice_Number = value; }
        }

        public long Customer_ID
        {
            get { return lngCustomer_ID; }
            set { lngCustomer_ID = value; }
        }

        public string Customer_Name
        {
            get { return strCustomer_Name; }
            set { strCustomer_Name = value; }
        }

        public string Customer_Email
        {
            get { return strCustomer_Email; }
            set { strCustomer_Email = value; }
        }

        public string Status
        {
            get { return strStatus; }
            set { strStatus = value; }
        }

        public DateTime Date_Created
        {
            get { return dtDate_Created; }
            set { dtDate_Created = value; }
        }

        public DateTime Invoice_Date
        {
            get { return dtInvoice_Date; }
            set { dtInvoice_Date = value; }
        }

        public DateTime Date_Due
        {
            get { return dtDate_Due; }
            set { dtDate_Due = value; }
        }

        public bool Print_Due_Date
        {
            get { return blPrint_Due_Date; }
            set { blPrint_Due_Date = value; }
        }

        public string PO_Number
        {
            get { return strPO_Number; }
            set { strPO_Number = value; }
        }

        public string Payment_Terms
        {
            get { return strPayment_Terms; }
            set { strPayment_Terms = value; }
        }

        public string Template
        {
            get { return strTemplate; }
            set { strTemplate = value; }
        }

        public long Ship_ID
        {
            get { return lngShip_ID; }
            set { lngShip_ID = value; }
        }

        public string Ship_Other
        {
            get { return strShip_Other; }
            set { strShip_Other = value; }
        }

        public string Bill_Name
        {
            get { return strBill_Name; }
            set { strBill_Name = value; }
        }

        public string Bill_Street1
        {
            get { return strBill_Street1; }
            set { strBill_Street1 = value; }
        }

        public string Bill_Street2
        {
            get { return strBill_Street2; }
            set { strBill_Street2 = value; }
        }

        public string Bill_City
        {
            get { return strBill_City; }
            set { strBill_City = value; }
        }

        public string Bill_State
        {
            get { return strBill_State; }
            set { strBill_State = value; }
        }

        public string Bill_Zip
        {
            get { return strBill_Zip; }
            set { strBill_Zip = value; }
        }

        public string Ship_Name
        {
            get { return strShip_Name; }
            set { strShip_Name = value; }
        }

        public string Ship_Street1
        {
            get { return strShip_Street1; }
            set { strShip_Street1 = value; }
        }

        public string Ship_Street2
        {
            get { return strShip_Street2; }
            set { strShip_Street2 = value; }
        }

        public string Ship_City
        {
            get { return strShip_City; }
            set { strShip_City = value; }
        }

        public string Ship_State
        {
            get { return strShip_State; }
            set { strShip_State = value; }
        }

        public string Ship_Zip
        {
            get { return strShip_Zip; }
            set { strShip_Zip = value; }
        }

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

        /// <summary>
        /// A plain get/set, unlike csCalcInvoice.SubTotal, which works the value out again on each
        /// read. The value here is a stored copy and does not follow later changes to the lines.
        /// </summary>
        public decimal SubTotal
        {
            get { return decSubTotal; }
            set { decSubTotal = value; }
        }

        public decimal Tax
        {
            get { return decTax; }
            set { decTax = value; }
        }

        public decimal Tax2
        {
            get { return decTax2; }
            set { decTax2 = value; }
        }

        public decimal Total
        {
            get { return decTotal; }
            set { decTotal = value; }
        }

        public decimal Payments
        {
            get { return decPayments; }
            set { decPayments = value; }
        }

        public decimal BalanceDue
        {
            get { return decBalanceDue; }
            set { decBalanceDue = value; }
        }

        /// <summary>Printed_On and Emailed_On stay null until the invoice is printed or e-mailed.</summary>
        public DateTime? Printed_On
        {
            get { return dtPrinted_On; }
            set { dtPrinted_On = value; }
        }

        public DateTime? Emailed_On
        {
            get { return dtEmailed_On; }
            set { dtEmailed_On = value; }
        }

        public string Notes
        {
            get { return strNotes; }
            set { strNotes = value; }
        }
        #endregion

        #region Methods
        /// <summary>Loads the invoice Invoice_ID into the properties; a column left empty keeps the value it had.</summary>
        public void SelectInvoices()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();
            DataRow drTemp;

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect("sp_Invoices_Select @Invoice_ID");
            // Convert.ToInt32 throws OverflowException for an Invoice_ID above Int32.MaxValue,
            // before the query runs.
            data.SetParameterInt("@Invoice_ID", Convert.ToInt32(lngInvoice_ID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                DataTable dtInvoices = data.DataOut;
                // With no row for Invoice_ID the method returns with ErrorReturn empty and every
                // property unchanged, so a missing invoice looks like the defaults or like
                // whatever was loaded before.
                if (dtInvoices.Rows.Count > 0)
                {
                    drTemp = dtInvoices.Rows[0];
                    // DBNull gives "" from ToString, so each test below skips both NULL and empty
                    // text. For text columns this means an empty value cannot overwrite a
                    // non-empty one already held.
                    if (drTemp["Invoice_Number"].ToString() != "") { strInvoice_Number = drTemp["Invoice_Number"].ToString(); }
                    if (drTemp["Customer_ID"].ToString() != "") { lngCustomer_ID = Convert.ToInt64(drTemp["Customer_ID"]); }
                    if (drTemp["Customer_Name"].ToString() != "") { strCustomer_Name = drTemp["Customer_Name"].ToString(); }
                    if (drTemp["Customer_Email"].ToString() != "") { strCustomer_Email = drTemp["Customer_Email"].ToString(); }
                    if (drTemp["Status"].ToString() != "") { strStatus = drTemp["Status"].ToString(); }
                    // Convert.ToDateTime returns a stored DateTime unchanged, time part included.
                    if (drTemp["Date_Created"].ToString() != "") { dtDate_Created = Convert.ToDateTime(drTemp["Date_Created"]); }
                    if (drTemp["Invoice_Date"].ToString() != "") { dtInvoice_Date = Convert.ToDateTime(drTemp["Invoice_Date"]); }
                    if (drTemp["Date_Due"].ToString() != "") { dtDate_Due = Convert.ToDateTime(drTemp["Date_Due"]); }
                    if (drTemp["Print_Due_Date"].ToString() != "") { blPrint_Due_Date = Convert.ToBoolean(drTemp["Print_Due_Date"]); }
                    if (drTemp["PO_Number"].ToString() != "") { strPO_Number = drTemp["PO_Number"].ToString(); }
                    if (drTemp["Payment_Terms"].ToString() != "") { strPayment_Terms = drTemp["Payment_Terms"].ToString(); }
                    if (drTemp["Template"].ToString() != "") { strTemplate = drTemp["Template"].ToString(); }
                    if (drTemp["Ship_ID"].ToString() != "") { lngShip_ID = Convert.ToInt64(drTemp["Ship_ID"]); }
                    if (drTemp["Ship_Other"].ToString() != "") { strShip_Other = drTemp["Ship_Other"].ToString(); }
                    if (drTemp["Bill_Name"].ToString() != "") { strBill_Name = drTemp["Bill_Name"].ToString(); }
                    if (drTemp["Bill_Street1"].ToString() != "") { strBill_Street1 = drTemp["Bill_Street1"].ToString(); }
                    if (drTemp["Bill_Street2"].ToString() != "") { strBill_Street2 = drTemp["Bill_Street2"].ToString(); }
                    if (drTemp["Bill_City"].ToString() != "") { strBill_City = drTemp["Bill_City"].ToString(); }
                    if (drTemp["Bill_State"].ToString() != "") { strBill_State = drTemp["Bill_State"].ToString(); }
                    if (drTemp["Bill_Zip"].ToString() != "") { strBill_Zip = drTemp["Bill_Zip"].ToString(); }
                    if (drTemp["Ship_Name"].ToString() != "") { strShip_Name = drTemp["Ship_Name"].ToString(); }
                    if (drTemp["Ship_Street1"].ToString() != "") { strShip_Street1 = drTemp["Ship_Street1"].ToString(); }
                    if (drTemp["Ship_Street2"].ToString() != "") { strShip_Street2 = drTemp["Ship_Street2"].ToString(); }
                    if (drTemp["Ship_City"].ToString() != "") { strShip_City = drTemp["Ship_City"].ToString(); }
                    if (drTemp["Ship_State"].ToString() != "") { strShip_State = drTemp["Ship_State"].ToString(); }
                    if (drTemp["Ship_Zip"].ToString() != "") { strShip_Zip = drTemp["Ship_Zip"].ToString(); }
                    if (drTemp["Tax_Rate"].ToString() != "") { dblTax_Rate = Convert.ToDouble(drTemp["Tax_Rate"]); }
                    if (drTemp["Tax_Rate2"].ToString() != "") { dblTax_Rate2 = Convert.ToDouble(drTemp["Tax_Rate2"]); }
                    if (drTemp["Shipping"].ToString() != "") { decShipping = Convert.ToDecimal(drTemp["Shipping"]); }
                    // The stored totals are read back as they were last saved, not worked out
                    // again from the lines.
                    if (drTemp["SubTotal"].ToString() != "") { decSubTotal = Convert.ToDecimal(drTemp["SubTotal"]); }
                    if (drTemp["Tax"].ToString() != "") { decTax = Convert.ToDecimal(drTemp["Tax"]); }
                    if (drTemp["Tax2"].ToString() != "") { decTax2 = Convert.ToDecimal(drTemp["Tax2"]); }
                    if (drTemp["Total"].ToString() != "") { decTotal = Convert.ToDecimal(drTemp["Total"]); }
                    if (drTemp["Payments"].ToString() != "") { decPayments = Convert.ToDecimal(drTemp["Payments"]); }
                    if (drTemp["BalanceDue"].ToString() != "") { decBalanceDue = Convert.ToDecimal(drTemp["BalanceDue"]); }
                    // A NULL Printed_On leaves dtPrinted_On as it was. On a fresh object that is
                    // null, but if the object first loads a printed invoice and then an unprinted
                    // one, the first invoice's date stays.
                    if (drTemp["Printed_On"].ToString() != "") { dtPrinted_On = Convert.ToDateTime(drTemp["Printed_On"]); }
                    if (drTemp["Emailed_On"].ToString() != "") { dtEmailed_On = Convert.ToDateTime(drTemp["Emailed_On"]); }
                    if (drTemp["Notes"].ToString() != "") { strNotes = drTemp["Notes"].ToString(); }
                }
            }
            else
            {
                // The failure comes before any assignment, so the properties keep what they held
                // and never show a half-loaded invoice.
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>Adds the invoice and puts its new id in Invoice_ID.</summary>
        public void InsertInvoices()
        {
            // A fresh csData is made for each call, so no command or parameter carries over from
            // an earlier insert or update.
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            // The insert sends every column except @Invoice_ID; the new key comes back through
            // InsertID.
            data.SetCommandInsert("sp_Invoices_Insert");
            SetParameters(data);
            data.ExecuteInsertSQL();
            if (data.ErrorReturn == "")
            {
                // From here on Invoice_ID names the new row, so a later UpdateInvoices on the same
                // object writes to that row.
                lngInvoice_ID = data.InsertID;
            }
            else
            {
                // On failure Invoice_ID keeps its earlier value, which is 0 on a fresh object.
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>
        /// Invoice_ID has to be set, by SelectInvoices or InsertInvoices, before this runs.
        /// </summary>
        public void UpdateInvoices()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandUpdate("sp_Invoices_Update");
            // @Invoice_ID goes ahead of the shared column parameters, so the update takes the
            // insert's set plus the key.
            data.SetParameterInt("@Invoice_ID", Convert.ToInt32(lngInvoice_ID));
            SetParameters(data);
            data.ExecuteUpdateSQL();
            if (data.ErrorReturn != "")
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>Every column but the id, as the insert and update procedures take them; a date
        /// that is null is left out, so the procedure stores NULL.</summary>
        private void SetParameters(csData data)
        {
            // Insert and update both build on this method, so a new column needs a field, a
            // property, a line in SelectInvoices and a line here.
            data.SetParameterVarChar("@Invoice_Number", strInvoice_Number);
            // The same Int32 conversion applies to Customer_ID and Ship_ID; a value above
            // Int32.MaxValue throws OverflowException.
            data.SetParameterInt("@Customer_ID", Convert.ToInt32(lngCustomer_ID));
            data.SetParameterVarChar("@Customer_Name", strCustomer_Name);
            data.SetParameterVarChar("@Customer_Email", strCustomer_Email);
            data.SetParameterVarChar("@Status", strStatus);
            // The dates are sent with whatever time part they hold; the defaults are at midnight
            // of the day the object was made.
            data.SetParameterDateTime("@Date_Created", dtDate_Created);
            data.SetParameterDateTime("@Invoice_Date", dtInvoice_Date);
            data.SetParameterDateTime("@Date_Due", dtDate_Due);
            data.SetParameterBit("@Print_Due_Date", blPrint_Due_Date);
            data.SetParameterVarChar("@PO_Number", strPO_Number);
            data.SetParameterVarChar("@Payment_Terms", strPayment_Terms);
            data.SetParameterVarChar("@Template", strTemplate);
            data.SetParameterInt("@Ship_ID", Convert.ToInt32(lngShip_ID));
            data.SetParameterVarChar("@Ship_Other", strShip_Other);
            data.SetParameterVarChar("@Bill_Name", strBill_Name);
            data.SetParameterVarChar("@Bill_Street1", strBill_Street1);
            data.SetParameterVarChar("@Bill_Street2", strBill_Street2);
            data.SetParameterVarChar("@Bill_City", strBill_City);
            data.SetParameterVarChar("@Bill_State", strBill_State);
            data.SetParameterVarChar("@Bill_Zip", strBill_Zip);
            data.SetParameterVarChar("@Ship_Name", strShip_Name);
            data.SetParameterVarChar("@Ship_Street1", strShip_Street1);
            data.SetParameterVarChar("@Ship_Street2", strShip_Street2);
            data.SetParameterVarChar("@Ship_City", strShip_City);
            data.SetParameterVarChar("@Ship_State", strShip_State);
            data.SetParameterVarChar("@Ship_Zip", strShip_Zip);
            // Rates are sent as doubles and the money values as decimals, matching the types they
            // are loaded into.
            data.SetParameterDouble("@Tax_Rate", dblTax_Rate);
            data.SetParameterDouble("@Tax_Rate2", dblTax_Rate2);
            data.SetParameterDecimal("@Shipping", decShipping);
            // These totals are saved as they stand in the properties. For example, after a line is
            // added with csInvLists, SubTotal here does not change until the caller sets it and
            // calls UpdateInvoices.
            data.SetParameterDecimal("@SubTotal", decSubTotal);
            data.SetParameterDecimal("@Tax", decTax);
            data.SetParameterDecimal("@Tax2", decTax2);
            data.SetParameterDecimal("@Total", decTotal);
            data.SetParameterDecimal("@Payments", decPayments);
            data.SetParameterDecimal("@BalanceDue", decBalanceDue);
            // A date set here is sent on each later update of the same object; setting the
            // property back to null drops the parameter again.
            if (dtPrinted_On.HasValue) { data.SetParameterDateTime("@Printed_On", dtPrinted_On.Value); }
            if (dtEmailed_On.HasValue) { data.SetParameterDateTime("@Emailed_On", dtEmailed_On.Value); }
            data.SetParameterVarChar("@Notes", strNotes);
        }
        #endregion
    }
}
