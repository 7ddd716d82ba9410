/*
 * Loads print data for one invoice through csData, keeps the table in ReportOut and saves it as
 * XML. Set Invoice_ID, call SelectInvoiceReport, then check ErrorReturn, which is only set on
 * failure.
 */
using System;
using GarnoNex;
using TaltaTia;
using System.Data;
using System.Security.Permissions;
using System.Security.Principal;
namespace InvoiceReports
{
    public class csInvoiceDataSet
    {
        private long lngInvoice_ID = 0;
        private DataTable dtReportOut = null;
        private string sErrorReturn = "";

        public long Invoice_ID
        {
            get { return lngInvoice_ID; }
            set { lngInvoice_ID = value; }
        }
        public DataTable ReportOut
        {
            get { return dtReportOut; }
            set { dtReportOut = value; }
        }
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
        public void SelectInvoiceReport()
        {
            String sFile = "";
            String sSql = "";
            // Invoice_ID is a long, so its digits are appended directly; for example, 42 gives
            // "sp_Invoice_Select_Print 42".
            sSql = "sp_Invoice_Select_Print " + Invoice_ID;
            csGlobal clsGlobal = new csGlobal();
            csData clsData = new csData();
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();
            clsData.SQL = sSql;
            clsData.FillDataTableVistaDB();
            // An empty csData error counts as success; otherwise the message is copied and
            // ReportOut and the file stay unchanged.
            if (clsData.ErrorReturn == "")
            {
                dtReportOut = clsData.DataOut;
                sFile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData);
                // The path is fixed, so each successful call overwrites the previous invoice's
                // XML.
                sFile = sFile + "\\EvraTix\\Data\\InvoiceReport.xml";
                dtReportOut.WriteXml(sFile);
            }
            else
                ErrorReturn = clsData.ErrorReturn;
            clsData = null;
        }
    }
}
