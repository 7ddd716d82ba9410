//**********************************************************************
//csInvoicePayments
//
// Component Description:
// Data Component Module for invoice payments (tblInvoicePayments): the payment lists of a
// customer or an invoice, and one payment's select, insert, update and delete.
//**********************************************************************
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace InvoicePayments
{
    /// <summary>
    /// Each operation creates its own csData with the connection string from csGlobal, so calls
    /// share nothing but this object's fields. Set the id fields first, call a method, then check
    /// ErrorReturn.
    /// </summary>
    public class csInvoicePayments
    {
        #region Local Variables
        DataTable dtPayments;
        /// <summary>
        /// Only failures write here and no method clears it, so after one error ErrorReturn stays
        /// non-empty through later successful calls until the caller resets it.
        /// </summary>
        string sErrorReturn = "";
        /// <summary>
        /// InsertPayments fills this on success, and Update, Delete and SelectPayments read it.
        /// SelectPayments never writes it.
        /// </summary>
        long lngPayment_ID = 0;
        long lngInvoice_ID = 0;
        long lngCustomer_ID = 0;
        /// <summary>
        /// A new payment defaults to the date the object was created, at midnight.
        /// </summary>
        DateTime dtPayment_Date = DateTime.Today;
        string strPayment_Type = "";
        decimal decAmount = 0;
        string strReference = "";
        #endregion

        #region Public Properties
        /// <summary>
        /// The list the last SelectAllPaymentsList call made: Payment_ID, Invoice_ID, Customer_ID
        /// (the three hidden), [Invoice Number], [Payment Type], Amount, Reference, [Payment Date].
        /// </summary>
        public DataTable Payments
        {
            // Null until a list call succeeds. A failed call leaves the previous list in place.
            get { return dtPayments; }
        }

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        public long Payment_ID
        {
            get { return lngPayment_ID; }
            set { lngPayment_ID = value; }
        }

        public long Invoice_ID
        {
            get { return lngInvoice_ID; }
            set { lngInvoice_ID = value; }
        }

        public long Customer_ID
        {
            get { return lngCustomer_ID; }
            set { lngCustomer_ID = value; }
        }

        public DateTime Payment_Date
        {
            get { return dtPayment_Date; }
            set { dtPayment_Date = value; }
        }

        public string Payment_Type
        {
            get { return strPayment_Type; }
            set { strPayment_Type = value; }
        }

        public decimal Amount
        {
            get { return decAmount; }
            set { decAmount = value; }
        }

        public string Reference
        {
            get { return strReference; }
            set { strReference = value; }
        }
        #endregion

        #region Methods
        /// <summary>The payments of customer Customer_ID into Payments, newest first.</summary>
        public void SelectAllPaymentsListCustomer()
        {
            // Customer_ID must be set first; left at its default, the procedure is called with 0.
            SelectList("sp_InvoicePayments_Select_Customer @Customer_ID", "@Customer_ID", lngCustomer_ID);
        }

        /// <summary>The payments of invoice Invoice_ID into Payments, oldest first.</summary>
        public void SelectAllPaymentsListInvoice()
        {
            SelectList("sp_InvoicePayments_Select_Invoice @Invoice_ID", "@Invoice_ID", lngInvoice_ID);
        }

        /// <summary>Loads the payment Payment_ID into the properties.</summary>
        public void SelectPayments()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();
            DataRow drTemp;

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect("sp_InvoicePayments_Select @Payment_ID");
            // Convert.ToInt32 throws OverflowException for an id outside the Int32 range before
            // the command runs. The same holds for every id parameter in this class.
            data.SetParameterInt("@Payment_ID", Convert.ToInt32(lngPayment_ID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                // With no matching row the properties keep their values and ErrorReturn is
                // unchanged, so a missing payment is not reported.
                if (data.DataOut.Rows.Count > 0)
                {
                    drTemp = data.DataOut.Rows[0];
                    // DBNull.ToString() is empty, so a null column leaves its property at its
                    // earlier value rather than resetting it. Payment_ID itself is never read from
                    // the row.
                    if (drTemp["Invoice_ID"].ToString() != "") { lngInvoice_ID = Convert.ToInt64(drTemp["Invoice_ID"]); }
                    if (drTemp["Customer_ID"].ToString() != "") { lngCustomer_ID = Convert.ToInt64(drTemp["Customer_ID"]); }
                    if (drTemp["Payment_Date"].ToString() != "") { dtPayment_Date = Convert.ToDateTime(drTemp["Payment_Date"]); }
                    if (drTemp["Payment_Type"].ToString() != "") { strPayment_Type = drTemp["Payment_Type"].ToString(); }
                    if (drTemp["Amount"].ToString() != "") { decAmount = Convert.ToDecimal(drTemp["Amount"]); }
                    if (drTemp["Reference"].ToString() != "") { strReference = drTemp["Reference"].ToString(); }
                }
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        /// <summary>Adds the payment and puts its new id in Payment_ID.</summary>
        public void InsertPayments()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandInsert("sp_InvoicePayments_Insert");
            // Payment_ID is not sent on insert; the new id comes back through data.InsertID.
            SetParameters(data);
            data.ExecuteInsertSQL();
            if (data.ErrorReturn == "")
            {
                lngPayment_ID = data.InsertID;
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        public void UpdatePayments()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandUpdate("sp_InvoicePayments_Update");
            // @Payment_ID goes first and names the row whose six other columns SetParameters
            // overwrites.
            data.SetParameterInt("@Payment_ID", Convert.ToInt32(lngPayment_ID));
            SetParameters(data);
            data.ExecuteUpdateSQL();
            if (data.ErrorReturn != "")
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        public void DeletePayments()
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            // Takes the same command and execute path as an update, with @Payment_ID as the only
            // parameter. The properties keep their values afterwards.
            data.SetCommandUpdate("sp_InvoicePayments_Delete");
            data.SetParameterInt("@Payment_ID", Convert.ToInt32(lngPayment_ID));
            data.ExecuteUpdateSQL();
            if (data.ErrorReturn != "")
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }

        private void SetParameters(csData data)
        {
            // Shared by insert and update, so both send the same six parameters in the same order.
            data.SetParameterInt("@Invoice_ID", Convert.ToInt32(lngInvoice_ID));
            data.SetParameterInt("@Customer_ID", Convert.ToInt32(lngCustomer_ID));
            data.SetParameterDateTime("@Payment_Date", dtPayment_Date);
            data.SetParameterVarChar("@Payment_Type", strPayment_Type);
            data.SetParameterDecimal("@Amount", decAmount);
            data.SetParameterVarChar("@Reference", strReference);
        }

        /// <summary>
        /// Holds the common steps of the two list calls. sSelect names its one parameter, which
        /// must match sParameter, and lngID fills it.
        /// </summary>
        private void SelectList(string sSelect, string sParameter, long lngID)
        {
            csGlobal globalfunctions = new csGlobal();
            csData data = new csData();

            data.ConnVistaDB = globalfunctions.Conn.ToString();
            data.SetCommandSelect(sSelect);
            data.SetParameterInt(sParameter, Convert.ToInt32(lngID));
            data.ExecuteSelectSQL();
            if (data.ErrorReturn == "")
            {
                // Payments is replaced only when the select succeeds.
                dtPayments = data.DataOut;
            }
            else
            {
                sErrorReturn = data.ErrorReturn;
            }

            data = null;
        }
        #endregion
    }
}
