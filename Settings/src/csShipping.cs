using System;
using System.Data;

namespace Settings
{
    /// <summary>
    /// tblShipping: the shipping options for the invoice and quote Ship By combos (ValueMember
    /// Ship_ID, DisplayMember Option_Name).
    /// </summary>
    public class csShipping
    {
        DataTable dtShipping = null;
        string sErrorReturn = "";

        /// <summary>
        /// Ship_ID, Option_Name, Ship_Rate in that order.
        /// </summary>
        public DataTable Shipping
        {
            get { return dtShipping; }
        }

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        //****************************
        public void SelectShippingAll()
        {
            string sSQL = "sp_Shipping_Select_All";
            GarnoNex.csGlobal oGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData oData = new TaltaTia.csData();

            oData.ConnVistaDB = oGlobal.Conn.ToString();
            oData.SQL = sSQL;
            oData.FillDataTableVistaDB();
            if (oData.ErrorReturn == "")
            {
                dtShipping = oData.DataOut;
            }
            else
            {
                sErrorReturn = oData.ErrorReturn + " " + sSQL;
            }

            oData = null;
        }
    }
}
