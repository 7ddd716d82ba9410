using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Quotes
{
    /// <summary>
    /// The dashboard's quote search. Active, Posted and Voided are independent: the checked ones
    /// are OR-ed together, and with none checked every status is returned.
    /// </summary>
    public class csQuoteSearch
    {
        // Data passed in //
        public bool Active { set { bActive = value; } }
        public bool Posted { set { bPosted = value; } }
        public bool Voided { set { bVoided = value; } }
        public string Records { set { sRecords = value; } }
        public string SearchBy { set { sSearchBy = value; } }
        public string SearchOperator { set { sSearchOperator = value; } }
        public string SearchText { set { sSearchText = value; } }
        // Data Passed back     //
        public DataTable DataOut { get { return dtDataOut; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        #region Private Functions

            /// <summary>
            /// Column 0 is the quote id and column 4 the quote number that titles the editor.
            /// SearchBy is a column name from the tblSearchFields rows and goes into the text; the
            /// search text is the parameter @SearchText.
            /// </summary>
            private string ReturnQuoteSearch
            {
                get
                {
                    // Check for records returned //
                    string sTop = "";
                    int iRecords;
                    if (sRecords != "All")
                    {
                        if (!int.TryParse(sRecords, out iRecords)) { iRecords = 25; }
                        sTop = "Top " + iRecords + " ";
                    }

                    // Get the search//
                    string sSearch = "";
                    sSearch = sSearch + "Select " + sTop;
                    sSearch = sSearch + "    Quote_ID ";
                    sSearch = sSearch + "    , False as [Selected] ";
                    sSearch = sSearch + "    , Status ";
                    sSearch = sSearch + "    , Quote_Date as [Quote Date] ";
                    sSearch = sSearch + "    , Quote_Number as [Quote Number] ";
                    sSearch = sSearch + "    , Customer_Name as [Customer] ";
                    sSearch = sSearch + "    , Total ";
                    sSearch = sSearch + "From tblQuotes ";
                    sSearch = sSearch + "WHERE " + sSearchBy + csData.SearchOperatorSQL(sSearchOperator);

                    // Check for status //
                    string sStatus = "";
                    // A new quote is Pending until it is posted or voided, so it counts as active.
                    if (bActive) { sStatus = sStatus + " Or Status = 'Active' Or Status = 'Pending'"; }
                    if (bPosted) { sStatus = sStatus + " Or Status = 'Posted'"; }
                    if (bVoided) { sStatus = sStatus + " Or Status = 'Voided'"; }
                    if (sStatus != "") { sSearch = sSearch + " And (" + sStatus.Substring(4) + ")"; }
                    sSearch = sSearch + " ORDER BY Quote_ID DESC";

                    // Return the data //
                    return sSearch;
                }
            }

        #endregion Private Functions

        #region Public Function
            public void SearchQuotes()
            {
                // Declarations //
                string sSearch = ReturnQuoteSearch;
                csGlobal globalfunctions = new csGlobal();
                csData data = new csData();

                // Search local file //
                data.ConnVistaDB = globalfunctions.Conn.ToString();
                data.SetCommandSelect(sSearch);
                data.SetParameterVarChar("@SearchText", csData.SearchValue(sSearchOperator, sSearchText));
                data.ExecuteSelectSQL();
                if (data.ErrorReturn == "")
                {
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
            private bool bPosted = false;
            private bool bVoided = false;
            private string sRecords = "25";
            private string sSearchBy = "Quote_Number";
            private string sSearchOperator = " Like '%<value>%'";
            private string sSearchText = "";
            private DataTable dtDataOut;

        #endregion Private Variable
    }
}
