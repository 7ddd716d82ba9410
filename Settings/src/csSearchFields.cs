using System;
using System.Data;

namespace Settings
{
    /// <summary>
    /// tblSearchFields: the fields a search screen offers for one table, and the real column
    /// behind the one chosen.
    /// </summary>
    public class csSearchFields
    {
        DataTable dtSearchFields = null;
        string sErrorReturn = "";
        string sSearchTable = "";
        string sDisplayAs = "";
        string sSearchField = "";

        /// <summary>
        /// The table, such as "tblCustomers". Callers pass it wrapped in single quotes
        /// ("'tblCustomers'"); the quotes are taken off before it is used.
        /// </summary>
        public string SearchTable
        {
            get { return sSearchTable; }
            set { sSearchTable = value; }
        }

        /// <summary>
        /// The name shown in the combo, such as "Customer Name"; passed wrapped in single quotes
        /// like SearchTable.
        /// </summary>
        public string DisplayAs
        {
            get { return sDisplayAs; }
            set { sDisplayAs = value; }
        }

        /// <summary>
        /// The column behind DisplayAs, such as Customer_Name, filled by SelectSearchSettingsField.
        /// </summary>
        public string SearchField
        {
            get { return sSearchField; }
        }

        /// <summary>
        /// SearchField_ID, SearchTable, SearchField, DisplayAs in that order; the combos hide the
        /// first three by position.
        /// </summary>
        public DataTable SearchFields
        {
            get { return dtSearchFields; }
        }

        /// <summary>
        /// Empty after a select that worked; each select clears it first.
        /// </summary>
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        /// <summary>
        /// The value without the single quotes the callers wrap it in.
        /// </summary>
        private static string Unquote(string sValue)
        {
            string sText = (sValue ?? "").Trim();
            if (sText.Length >= 2 && sText.StartsWith("'") && sText.EndsWith("'"))
            {
                sText = sText.Substring(1, sText.Length - 2);
            }
            return sText;
        }

        //****************************
        /// <summary>
        /// Fills SearchFields with the fields of SearchTable in the order they were entered.
        /// </summary>
        public void SelectSearchSettingsAll()
        {
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();
            sErrorReturn = "";

            oData.ConnVistaDB = oGlobal.Conn.ToString();
            oData.SetCommandSelect("sp_SearchFields_Select_All @SearchTable");
            oData.SetParameterVarChar("@SearchTable", Unquote(sSearchTable));
            oData.ExecuteSelectSQL();
            if (oData.ErrorReturn == "")
            {
                dtSearchFields = oData.DataOut;
            }
            else
            {
                sErrorReturn = oData.ErrorReturn;
            }

            oData = null;
        }

        //****************************
        /// <summary>
        /// Sets SearchField to the column that SearchTable shows as DisplayAs. When there is no
        /// such field, SearchField is empty and ErrorReturn says so.
        /// </summary>
        public void SelectSearchSettingsField()
        {
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();
            sErrorReturn = "";
            sSearchField = "";

            oData.ConnVistaDB = oGlobal.Conn.ToString();
            oData.SetCommandSelect("sp_SearchFields_Select_Field @SearchTable, @DisplayAs");
            oData.SetParameterVarChar("@SearchTable", Unquote(sSearchTable));
            oData.SetParameterVarChar("@DisplayAs", Unquote(sDisplayAs));
            oData.ExecuteSelectSQL();
            if (oData.ErrorReturn == "")
            {
                if (oData.DataOut.Rows.Count > 0)
                {
                    sSearchField = oData.DataOut.Rows[0]["SearchField"].ToString();
                }
                else
                {
                    sErrorReturn = "There is no search field " + sDisplayAs + " for " + sSearchTable + ".";
                }
            }
            else
            {
                sErrorReturn = oData.ErrorReturn;
            }

            oData = null;
        }
    }
}
