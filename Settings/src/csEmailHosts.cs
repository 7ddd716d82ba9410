using System;
using System.Data;

namespace Settings
{
    /// <summary>
    /// tblEmailHosts: the e-mail server presets for the settings screen. The combo shows
    /// EmailHostsName and reads the server from cell 2 and the port from cell 3.
    /// </summary>
    public class csEmailHosts
    {
        DataTable dtEmailHosts = null;
        string sErrorReturn = "";

        /// <summary>
        /// EmailHosts_ID, EmailHostsName, EmailHostsServer, EmailHostsPort in that order.
        /// </summary>
        public DataTable EmailHosts
        {
            get { return dtEmailHosts; }
        }

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        //****************************
        public void SelectEmailHostsAll()
        {
            string sSQL = "sp_EmailHosts_Select_All";
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();

            oData.ConnVistaDB = oGlobal.Conn.ToString();
            oData.SQL = sSQL;
            oData.FillDataTableVistaDB();
            if (oData.ErrorReturn == "")
            {
                dtEmailHosts = oData.DataOut;
            }
            else
            {
                sErrorReturn = oData.ErrorReturn + " " + sSQL;
            }

            oData = null;
        }
    }
}
