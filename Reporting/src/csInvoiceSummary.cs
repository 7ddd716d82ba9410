/*
 * Runs an invoice stored procedure for a date range, keeps the returned table and writes it as XML
 * to a fixed file under the common application-data folder. The caller sets FromDate and ToDate,
 * calls InvoiceSummary, then reads ReportOut on success or ErrorReturn on failure. All state lives
 * in instance fields, so the same object can run the report again with new dates.
 */
using System;
using System.Data;

namespace Reporting
{
    public class csInvoiceSummary
    {

        private string sFromDate = "";
        private string sToDate = "";
        private string sErrorReturn = "";

        private DataTable dtReportOut = null;

        public string FromDate
        {
            set
            {
                // Null becomes empty and each single quote is doubled, so "a'b" is stored as
                // "a''b" and stays inside the quoted argument of the SQL text.
                sFromDate = (value ?? "").Replace("'", "''");
            }
        }

        public string ToDate
        {
            set
            {
                sToDate = (value ?? "").Replace("'", "''");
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

        public void InvoiceSummary()
        {
            // Format the Invoice Summary export file name
            string ssPath = "";

            // Build the sql string needed to load the data
            string ssSQL = "sp_Reports_Invoice_Details '" + sFromDate + "', '" + sToDate + "'";

            // Global functions needed
            GarnoNex.csGlobal cGlob = new GarnoNex.csGlobal();

            // Data calls
            TaltaTia.csData cData = new TaltaTia.csData();
            cData.ConnVistaDB = cGlob.Conn.ToString();
            cData.SQL = ssSQL;
            
            // The outcome is read only through cData.ErrorReturn and cData.DataOut, and empty
            // error text counts as success.
            cData.FillDataTableVistaDB();

            if (cData.ErrorReturn == "")
            {
                // Return the report data
                dtReportOut = cData.DataOut;
                
                ssPath += Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
                ssPath += @"\EvraTix\Data\Invoice_Summary.xml";

                // Send the XML file to the report directory
                dtReportOut.WriteXml(ssPath);

            }
            else
            {
                // Success never clears this text, and on failure no file is written and ReportOut
                // keeps its earlier value.
                ErrorReturn = cData.ErrorReturn;
            }

            cData = null;
            
        }
    }
}
