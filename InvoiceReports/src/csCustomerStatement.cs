using System;
using GarnoNex;
using TaltaTia;
using System.Data;
namespace InvoiceReports
{
    /// <summary>
    /// The rows of a customer statement: one per invoice, each with the customer's number, name
    /// and bill-to address, the invoice's number, dates, status, total, payments and balance due,
    /// and the company name and address from the settings. A customer without such invoices
    /// still gets one row, with the invoice columns empty, so the statement can print.
    /// </summary>
    public class csCustomerStatement
    {
        private long lngCustomer_ID = 0;
        private DataTable dtReportOut = null;
        private string sErrorReturn = "";

        public long Customer_ID
        {
            get { return lngCustomer_ID; }
            set { lngCustomer_ID = value; }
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

        /// <summary>The open items: the invoices not voided that still have a balance due.</summary>
        public void SelectCustomerStatement()
        {
            SelectStatement("sp_Customers_Statement @Customer_ID", "Customer_Statement.xml");
        }

        /// <summary>The full invoice history: all the customer's invoices.</summary>
        public void SelectCustomerStatementAll()
        {
            SelectStatement("sp_Customers_Statement_All @Customer_ID", "Customer_Statement_All.xml");
        }

        private void SelectStatement(string sSelect, string sFileName)
        {
            String sFile = "";
            csGlobal clsGlobal = new csGlobal();
            csData clsData = new csData();
            clsData.ConnVistaDB = clsGlobal.Conn.ToString();
            clsData.SetCommandSelect(sSelect);
            clsData.SetParameterInt("@Customer_ID", Convert.ToInt32(Customer_ID));
            clsData.ExecuteSelectSQL();
            // As in csInvoiceDataSet, on failure ReportOut keeps its previous value and no file is
            // written.
            if (clsData.ErrorReturn == "")
            {
                dtReportOut = clsData.DataOut;
                sFile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData);
                sFile = sFile + "\\EvraTix\\Data\\" + sFileName;
                try
                {
                    dtReportOut.WriteXml(sFile);
                }
                catch (Exception ErrorInfo)
                {
                    ErrorReturn = ErrorInfo.Message;
                }
            }
            else
                ErrorReturn = clsData.ErrorReturn;
            clsData = null;
        }
    }
}
