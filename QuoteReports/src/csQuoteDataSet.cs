/*
 * Runs a stored procedure for one quote ID, keeps the returned rows in ReportOut and saves them as
 * an XML file, or copies the data layer's error into ErrorReturn. Set Quote_ID before calling
 * SelectQuoteReport.
 */
using System;
using System.Data;

namespace QuoteReports
{
    public class csQuoteDataSet
    {
        #region Properties

        private Int64 lngQuote_ID;

        public Int64 Quote_ID
        {
            get { return lngQuote_ID; }
            set { lngQuote_ID = value; }
        }



        private DataTable dtReportOut;

        public DataTable ReportOut
        {
            get { return dtReportOut; }
            set { dtReportOut = value; }
        }



        private String sErrorReturn = "";

        public String ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }


        #endregion


        public void SelectQuoteReport()
        {
            string sFile = "";

            // The ID is appended as the procedure's only argument; Quote_ID 42 gives
            // "sp_Quote_Select_Print 42".
            String sSQL = "sp_Quote_Select_Print " + Quote_ID.ToString();


            GarnoNex.csGlobal cGlobal = new GarnoNex.csGlobal();
            TaltaTia.csData cData = new TaltaTia.csData();

            cData.ConnVistaDB = cGlobal.Conn.ToString();
            cData.SQL = sSQL;
            cData.FillDataTableVistaDB();

            // An empty error string marks success; only then are rows kept and the XML file
            // written, replacing any earlier copy.
            if (cData.ErrorReturn == "")
            {
                dtReportOut = cData.DataOut;
                sFile = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
                sFile += "\\EvraTix\\Data\\QuoteReport.xml"; // hard coded path 
                dtReportOut.WriteXml(sFile);
            }
            else
            {
                // On failure ReportOut keeps whatever it held before.
                ErrorReturn = cData.ErrorReturn;
            }

            cData = null;
        }
    }
}
