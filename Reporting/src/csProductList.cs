using System;
using System.Data;

namespace Reporting
{
    public class csProductList
    {
        private string sErrorReturn = "";
        private DataTable dtReportOut = null;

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

        /// <summary>
        /// Empty means no data error; ProductList only sets this and never clears it, so a value
        /// from an earlier call stays.
        /// </summary>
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

        /// <summary>
        /// Runs the product list procedure with no parameters, so there is no quoting step. Every
        /// returned row is kept and written.
        /// </summary>
        public void ProductList()
        {
            // Format the sales export file name
            string ssPath = "";

            // Build the sql string needed to load the data
            string ssSQL = "sp_Report_Products_List";

            // Global functions needed
            GarnoNex.csGlobal cGlob = new GarnoNex.csGlobal();

            // Data calls
            TaltaTia.csData cData = new TaltaTia.csData();
            cData.ConnVistaDB = cGlob.Conn.ToString();
            cData.SQL = ssSQL;

            cData.FillDataTableVistaDB();

            // Any non-empty error text skips the table and the file, leaving ReportOut unchanged.
            if (cData.ErrorReturn == "")
            {
                // Return the report data
                dtReportOut = cData.DataOut;

                ssPath += Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
                // WriteXml overwrites any existing file; the Data folder must already exist.
                ssPath += @"\EvraTix\Data\Product_List.xml";

                // Send the XML file to the report directory
                dtReportOut.WriteXml(ssPath);

            }
            else
            {
                ErrorReturn = cData.ErrorReturn;
            }

            cData = null;

        }

    }
}
