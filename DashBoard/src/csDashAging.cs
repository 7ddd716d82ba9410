/*
 * Fetches the 30/60/90 customer aging data by running the stored procedure
 * sp_Customers_Get_30_60_90_ALL through a TaltaTia.csData helper. The helper gets its connection
 * string from a new GarnoNex.csGlobal on each call. After DashAgingReport, callers read ReportOut
 * on success or ErrorReturn on failure.
 */
using System;
using System.Data;

namespace DashBoard
{
    public class csDashAging
    {
        private Int64 lngInvoice_ID;
        private DataTable dtReportOut;
        private string sErrorReturn = "";

        public Int64 Invoice_ID
        {
            get
            {
                return lngInvoice_ID;
            }
            set
            {
                lngInvoice_ID = value;
            }
        }
        public DataTable ReportOut
        {
            get
            {
                return dtReportOut;
            }
            set
            {
                dtReportOut = value;
            }
        }
        public string ErrorReturn
        {
            get
            {
                return sErrorReturn;
            }
            set
            {
                sErrorReturn = value;
            }
        }

        public void DashAgingReport()
        {
            string lsSql = "sp_Customers_Get_30_60_90_ALL";
            GarnoNex.csGlobal lGLCLient = new GarnoNex.csGlobal();
            TaltaTia.csData lobjData = new TaltaTia.csData();

            // The helper is given its connection and procedure name before FillDataTableVistaDB is
            // called.
            lobjData.ConnVistaDB = lGLCLient.Conn.ToString();
            lobjData.SQL = lsSql;
            lobjData.FillDataTableVistaDB();

            // If the helper's error string is empty, the table is taken. Otherwise only the
            // message is stored, and ReportOut is left unchanged.
            if (lobjData.ErrorReturn == "")
            {
                dtReportOut = lobjData.DataOut;
            }
            else
            {
                ErrorReturn = lobjData.ErrorReturn;
            }
            lobjData = null;
        }

    }
}
