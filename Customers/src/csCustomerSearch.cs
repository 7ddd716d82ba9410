/*
 * Builds a customer search query from filter settings assigned through write-only properties, runs
 * it against the VistaDB connection from csGlobal, and exposes either the result table or an error
 * text. Callers set the filters, call SearchBuyers, then read DataOut or ErrorReturn. SearchBuyers
 * reads the private query property, which assembles the SQL from the shared private fields.
 */
using System;
using System.Linq;
using System.Data;
using GarnoNex;
using TaltaTia;
using System.Windows.Forms;

namespace Customers
{
    public class csCustomerSearch
    {
        // Data passed in //
        public bool Active { set { bActive = value; } }
        public bool InActive { set { bInActive = value; } }
        public string Records { set { sRecords = value; } }
        public string SearchBy { set { sSearchBy = value; } }
        public string SearchOperator { set { sSearchOperator = value; } }
        public string SearchText { set { sSearchText = value; } }
        // Data Passed back     //
        public DataTable DataOut { get { return dtDataOut; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        #region Private Functions
            
            /// <summary>
            /// The getter has side effects: it rewrites sRecords, so the fallback value persists
            /// for later calls.
            /// </summary>
            private string ReturnBuyerSearch
            {
                get
                {

                    // Check for records returned //
                    if (sRecords == "All") { Records = "1000000000"; }
                    int iRecords;
                    // "All" becomes "1000000000" through the Records setter and parses. Any
                    // non-numeric text such as "abc" falls back to 25 rows.
                    if (!int.TryParse(sRecords, out iRecords)) { sRecords = "25"; }

                    // Escape the search text //
                    string sText = (sSearchText ?? "").Replace("'", "''");

                    // Get the search//
                    string sSearch = "";
                    sSearch = sSearch + "Select Top " + sRecords;
                    sSearch = sSearch + "    Customer_ID ";
                    // A constant false column added to every row; it does not come from any table.
                    sSearch = sSearch + "    , False as [Selected] ";
                    sSearch = sSearch + "    , Customer_Number as [Customer Number] ";
                    sSearch = sSearch + "    , Customer_Name as [Customer Name] ";
                    sSearch = sSearch + "    , Customer_Status as [Status] ";
                    sSearch = sSearch + "    , Category_Name as [Category] ";
                    sSearch = sSearch + "    , Contact_Phone1 as [Phone] ";
                    sSearch = sSearch + "    , Contact_Email as [Email] ";
                    sSearch = sSearch + "    , Contact_Name as [Contact Name] ";
                    sSearch = sSearch + "From tblCustomers ";
                    // The left join keeps customers with no category, whose Category comes back
                    // null.
                    sSearch = sSearch + "Left Outer Join tblCustomerCategories On tblCustomerCategories.Category_ID = tblCustomers.Category_ID ";
                    // Column and operator are inserted as given. Only the text is quote-doubled,
                    // so with the defaults "O'Brien" gives WHERE Contact_Name Like '%O''Brien%'.
                    sSearch = sSearch + "WHERE " + sSearchBy.ToString() + sSearchOperator.Replace("<value>", sText);

                    // Check for status //
                    if (bActive) { sSearch = sSearch + " And Customer_Status = 'Active'"; }
                    if (bInActive) 
                    {
                        // True only when the Active filter was just appended, so setting both
                        // flags widens it to Active or InActive. With neither flag set, no status
                        // filter is added.
                        if (sSearch.Contains("And Customer_Status ="))
                        {
                            sSearch = sSearch.Replace(" And Customer_Status = 'Active'", " And (Customer_Status = 'Active' Or Customer_Status = 'InActive')");
                        }
                        else
                        {
                            sSearch = sSearch + " And Customer_Status = 'InActive'";
                        }
                    }
                    sSearch = sSearch + " ORDER BY Customer_Name";
     
                    // Return the data //
                    return sSearch;
                }
            }
 
        #endregion Private Functions

        #region Public Function
            public void SearchBuyers()
            {
                // Declarations //
                string sSearch = ReturnBuyerSearch;
                // csGlobal supplies the connection string.
                csGlobal globalfunctions = new csGlobal();
                csData data = new csData();

                // Search local file //
                data.ConnVistaDB = globalfunctions.Conn.ToString();
                data.SQL = sSearch;
                data.FillDataTableVistaDB();
                // An empty ErrorReturn means success.
                if (data.ErrorReturn == "")
                {
                    // Neither output is cleared beforehand, so after a failure DataOut keeps any
                    // earlier result, and after a success ErrorReturn keeps any earlier error.
                    dtDataOut = data.DataOut;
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
            private bool bActive = false;
            private bool bInActive = false;
            /// <summary>
            /// Defaults give up to 25 rows matching contacts whose name contains the search text.
            /// </summary>
            private string sRecords = "25";
            private string sSearchBy = "Contact_Name";
            /// <summary>
            /// The &lt;value&gt; token is replaced with the escaped search text.
            /// </summary>
            private string sSearchOperator = " Like '%<value>%'";
            private string sSearchText = "";
            private DataTable dtDataOut;

        #endregion Private Variable
    }
}
