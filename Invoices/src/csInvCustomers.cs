using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    /// <summary>
    /// A customer's invoices for the customer window: Invoice_ID and Customer_ID (hidden),
    /// [Invoice Number] (the editor's window title), Status, Total, [Invoice Date], [Date Due],
    /// [Balance Due]; newest first.
    /// </summary>
    public class csInvCustomers
    {
        // Data passed in //
        public long CustomerID { set { lCustomerID = value; } }
        // Data Passed back     //
        public DataTable CustInvOut { get { return dtCustInvOut; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        #region Public Function
            public void SelectAllCustomerInvoices()
            {
                // Declarations //
                csGlobal globalfunctions = new csGlobal();
                csData data = new csData();

                // Search local file //
                data.ConnVistaDB = globalfunctions.Conn.ToString();
                data.SetCommandSelect("sp_Invoices_Select_Customer @Customer_ID");
                data.SetParameterInt("@Customer_ID", Convert.ToInt32(lCustomerID));
                data.ExecuteSelectSQL();
                if (data.ErrorReturn == "")
                {
                    dtCustInvOut = data.DataOut;
                }
                else
                {
                    sErrorReturn = data.ErrorReturn;
                }

                // Clear the data //
                data = null;
            }
        #endregion Public Function

        #region Private Variable
            private string sErrorReturn = "";
            private long lCustomerID = 0;
            private DataTable dtCustInvOut;

        #endregion Private Variable
    }
}
