using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Quotes
{
    /// <summary>
    /// A customer's quotes for frmCustomerDetail.ugQuoteResults: Quote_ID (hidden), Customer_ID
    /// (hidden), Status, Total, [Quote Number] (the editor's title), [Quote Date], [Valid Until];
    /// newest first.
    /// </summary>
    public class csQuoteCustomer
    {
        // Data passed in //
        public long CustomerID { set { lCustomerID = value; } }
        // Data Passed back     //
        public DataTable CustQuoteOut { get { return dtCustQuoteOut; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        #region Public Function
            public void SelectAllCustomerQuotes()
            {
                // Declarations //
                csGlobal globalfunctions = new csGlobal();
                csData data = new csData();

                // Search local file //
                data.ConnVistaDB = globalfunctions.Conn.ToString();
                data.SetCommandSelect("sp_Quotes_Select_Customer @Customer_ID");
                data.SetParameterInt("@Customer_ID", Convert.ToInt32(lCustomerID));
                data.ExecuteSelectSQL();
                if (data.ErrorReturn == "")
                {
                    dtCustQuoteOut = data.DataOut;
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
            private DataTable dtCustQuoteOut;
        #endregion Private Variable
    }
}
