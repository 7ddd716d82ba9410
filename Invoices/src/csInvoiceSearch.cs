/*
 * Builds a Select over tblInvoices from the search settings a caller sets, runs it with the search
 * text bound as @SearchText, and hands back either the rows or the error text. The setters only
 * store values, and SearchInvoices reads them through ReturnInvoiceSearch, so every setter has to
 * be called before SearchInvoices to take effect. Rows come newest invoice first, optionally
 * capped by a Top clause, and carry a constant False [Selected] column ahead of the invoice
 * fields.
 */
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    public class csInvoiceSearch
    {
        // Data passed in //
        public bool Paid { set { bPaid = value; } }
        public bool Pending { set { bPending = value; } }
        /// <summary>
        /// Void maps to the status text 'Voided' in the query, not 'Void'.
        /// </summary>
        public bool Void { set { bVoid = value; } }
        /// <summary>
        /// Records is "All" for no limit or a row count; any text that int.TryParse rejects is
        /// replaced by "25" when the query is built.
        /// </summary>
        public string Records { set { sRecords = value; } }
        /// <summary>
        /// SearchBy is written into the SQL text as the column to compare, so it has to be a column
        /// name of tblInvoices.
        /// </summary>
        public string SearchBy { set { sSearchBy = value; } }
        public string SearchOperator { set { sSearchOperator = value; } }
        public string SearchText { set { sSearchText = value; } }
        // Data Passed back     //
        public DataTable DataOut { get { return dtDataOut; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        #region Private Functions

            /// <summary>
            /// The search text goes in as the parameter @SearchText. Column 4 is the invoice number,
            /// which frmCompany uses for the editor's window title.
            /// </summary>
            private string ReturnInvoiceSearch
            {
                get
                {
                    // Check for records returned; All means no limit //
                    string sTop = "";
                    int iRecords;
                    if (sRecords != "All")
                    {
                        // A bad count such as "ten" overwrites the stored field with "25", so
                        // later searches on this object also use 25; "50" gives "Top 50 ".
                        if (!int.TryParse(sRecords, out iRecords)) { sRecords = "25"; }
                        sTop = "Top " + sRecords + " ";
                    }

                    // Get the search//
                    string sSearch = "";
                    sSearch = sSearch + "Select " + sTop;
                    sSearch = sSearch + "    Invoice_ID ";
                    sSearch = sSearch + "    , False as [Selected] ";
                    sSearch = sSearch + "    , Status ";
                    sSearch = sSearch + "    , Invoice_Date as [Invoice Date] ";
                    sSearch = sSearch + "    , Invoice_Number as [Invoice Number] ";
                    sSearch = sSearch + "    , Customer_Name as [Customer] ";
                    sSearch = sSearch + "    , Total ";
                    sSearch = sSearch + "    , BalanceDue as [Balance Due] ";
                    sSearch = sSearch + "From tblInvoices ";
                    // Only the column and operator are in the text; the value itself arrives as
                    // the @SearchText parameter set in SearchInvoices.
                    sSearch = sSearch + "WHERE " + sSearchBy.ToString() + csData.SearchOperatorSQL(sSearchOperator);

                    // Check for status: the checked ones are or-ed, none checked means any status //
                    string sStatus = "";
                    if (bPaid) { sStatus = sStatus + " Or Status = 'Paid'"; }
                    if (bPending) { sStatus = sStatus + " Or Status = 'Pending'"; }
                    if (bVoid) { sStatus = sStatus + " Or Status = 'Voided'"; }
                    // Substring(4) drops the leading " Or ": with Paid and Void checked the clause
                    // becomes And (Status = 'Paid' Or Status = 'Voided'), and the parentheses keep
                    // the Or inside the And.
                    if (sStatus != "") { sSearch = sSearch + " And (" + sStatus.Substring(4) + ")"; }
                    sSearch = sSearch + " ORDER BY Invoice_ID DESC";

                    // Return the data //
                    return sSearch;
                }
            }

        #endregion Private Functions

        #region Public Function
            public void SearchInvoices()
            {
                // Declarations //
                string sSearch = ReturnInvoiceSearch;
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
                    // On failure DataOut keeps what the previous search left, null on a fresh
                    // object; sErrorReturn is only ever assigned here, so an old error stays after
                    // a later successful search.
                    sErrorReturn = data.ErrorReturn;
                }

                // Clear the data //
                data = null;
            }
        #endregion Public Function

        #region Private Variable
            private string sErrorReturn = "";
            private bool bPaid = false;
            private bool bPending = false;
            private bool bVoid = false;
            private string sRecords = "25";
            private string sSearchBy = "Invoice_Number";
            private string sSearchOperator = " Like '%<value>%'";
            private string sSearchText = "";
            private DataTable dtDataOut;

        #endregion Private Variable
    }
}
