/*
 * Runs a payments stored procedure for a date range, deletes the first row of the returned table
 * and writes the rest as XML to a fixed file under the common application-data folder. The caller
 * sets FromDate and ToDate, calls PaymentsReceived, then reads ReportOut on success or ErrorReturn
 * on failure. Dates, result and error text are kept in instance fields between calls.
 */
using System;
using System.Data;

namespace Reporting
{
    public class csPaymentsReceived
    {

        private string sFromDate = "";
        private string sToDate = "";
        private string sErrorReturn = "";
        private DataTable dtReportOut = null;

        public string FromDate
        {
            set
            {
                // Null becomes empty and single quotes are doubled, so "a'b" becomes "a''b" inside
                // the quoted SQL argument.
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

        public void PaymentsReceived()
        {
            // Format the sales export file name
            string ssPath = "";

            // Build the sql string needed to load the data
            string ssSQL = "sp_Reports_Payments_Received '" + sFromDate + "', '" + sToDate + "'";

            // Global functions needed
            GarnoNex.csGlobal cGlob = new GarnoNex.csGlobal();

            // Data calls
            TaltaTia.csData cData = new TaltaTia.csData();
            cData.ConnVistaDB = cGlob.Conn.ToString();
            cData.SQL = ssSQL;

            cData.FillDataTableVistaDB();

            //Remove the lead row
            DataRow dr = null;

            if (cData.ErrorReturn == "")
            {
                // Return the report data
                dtReportOut = cData.DataOut;

                // Remove the row
                dr = dtReportOut.Rows[0];
                // The result needs at least one row, because Rows[0] throws on an empty table, and
                // a deleted row is left out of the plain XML written below.
                dr.Delete();

                ssPath += Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
                ssPath += @"\EvraTix\Data\Payments_Received.xml";

                // Send the XML file to the report directory
                dtReportOut.WriteXml(ssPath);

            }
            else
            {
                // Success does not reset this, so a reused instance can still show old error text.
                ErrorReturn = cData.ErrorReturn;
            }

            cData = null;

        }

    }
}
