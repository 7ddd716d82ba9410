/*
 * Searches the invoice lines in tblInvoiceItems on one column. The caller sets SearchBy,
 * SearchOperator and SearchText, then calls SearchInvItem, which takes its SQL from
 * ReturnInvItemSearch, binds the text as @SearchText and runs it on the connection string from
 * csGlobal. Rows come back in InvItemResults and a failure's message in ErrorReturn.
 */
using System;
using System.Data;
using GarnoNex;
using TaltaTia;

namespace Invoices
{
    public class csInvItemSearch
    {
        // Data passed in //
        public string SearchBy { set { sSearchBy = value; } }
        public string SearchOperator { set { sSearchOperator = value; } }
        public string SearchText { set { sSearchText = value; } }
        // Data Passed back     //
        public DataTable InvItemResults { get { return dtInvItemResults; } }
        public string ErrorReturn { get { return sErrorReturn; } }

        /// <summary>
        /// The SQL text SearchInvItem runs; frmCompany shows it when the search fails. The search
        /// text goes in as the parameter @SearchText. Column 0 is hidden, 5 and 6 are shown as
        /// currency.
        /// </summary>
        public string ReturnInvItemSearch
        {
            get
            {
                string sSearch = "";
                sSearch = sSearch + "Select ";
                sSearch = sSearch + "    Item_ID ";
                sSearch = sSearch + "    , SKU ";
                sSearch = sSearch + "    , Product_Name as [Product Name] ";
                sSearch = sSearch + "    , Description ";
                sSearch = sSearch + "    , Quantity ";
                sSearch = sSearch + "    , Price ";
                sSearch = sSearch + "    , Quantity * Price as [Line Total] ";
                sSearch = sSearch + "From tblInvoiceItems ";
                // SearchBy is put into the text as the column to compare, and only the value is
                // bound, so SearchBy has to name a column of tblInvoiceItems for the SQL to run.
                sSearch = sSearch + "WHERE " + sSearchBy.ToString() + csData.SearchOperatorSQL(sSearchOperator);
                sSearch = sSearch + " ORDER BY Item_ID";
                return sSearch;
            }
        }

        #region Public Function
            public void SearchInvItem()
            {
                // Declarations //
                string sSearch = ReturnInvItemSearch;
                csGlobal globalfunctions = new csGlobal();
                csData data = new csData();

                // Search local file //
                data.ConnVistaDB = globalfunctions.Conn.ToString();
                data.SetCommandSelect(sSearch);
                // The text is passed through csData.SearchValue with the same operator that built
                // the comparison, so the bound value and the WHERE clause come from one
                // SearchOperator.
                data.SetParameterVarChar("@SearchText", csData.SearchValue(sSearchOperator, sSearchText));
                data.ExecuteSelectSQL();
                if (data.ErrorReturn == "")
                {
                    dtInvItemResults = data.DataOut;
                }
                else
                {
                    // On failure InvItemResults keeps what it held before, which is null if no
                    // search has succeeded.
                    sErrorReturn = data.ErrorReturn;
                }

                // Clear the data //
                data = null;
            }
        #endregion Public Function

        #region Private Variable
            private string sErrorReturn = "";
            /// <summary>
            /// With these defaults, setting only SearchText compares Invoice_ID using the "="
            /// operator.
            /// </summary>
            private string sSearchBy = "Invoice_ID";
            private string sSearchOperator = "=";
            private string sSearchText = "";
            private DataTable dtInvItemResults;

        #endregion Private Variable
    }
}
