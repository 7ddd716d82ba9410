// Test helper: a fresh copy of the built database in the data folder that csGlobal.Conn names,
// with the Data\ and Invoice Reports\ subfolders the report code writes to, a way to enter the
// rows a test uses, and a closer for the message boxes the forms show.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using VistaDB.Provider;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CSharpTests
{
    public static class TestDatabase
    {
        public static string Folder
        {
            get { return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "EvraTix"); }
        }

        public static void Fresh()
        {
            Directory.CreateDirectory(Path.Combine(Folder, "Data"));
            Directory.CreateDirectory(Path.Combine(Folder, "Invoice Reports"));
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "PCInvXE.vdb3"), Path.Combine(Folder, "PCInvXE.vdb3"), true);
        }

        /// <summary>Inserts one row with parameters and returns its id.</summary>
        public static int Insert(string sTable, params object[] namesAndValues)
        {
            List<string> names = new List<string>();
            VistaDBConnection oConn = new VistaDBConnection("Data Source = " + Path.Combine(Folder, "PCInvXE.vdb3"));
            VistaDBCommand cmd = new VistaDBCommand("", oConn);
            for (int i = 0; i < namesAndValues.Length; i += 2)
            {
                string sName = (string)namesAndValues[i];
                object oValue = namesAndValues[i + 1];
                names.Add(sName);
                SqlDbType eType = oValue is int || oValue is long ? SqlDbType.Int
                    : oValue is decimal ? SqlDbType.Decimal
                    : oValue is double ? SqlDbType.Float
                    : oValue is bool ? SqlDbType.Bit
                    : oValue is DateTime ? SqlDbType.DateTime : SqlDbType.VarChar;
                cmd.Parameters.Add("@" + sName, eType).Value = oValue;
            }
            cmd.CommandText = "INSERT INTO " + sTable + " (" + string.Join(", ", names) + ") VALUES (@" + string.Join(", @", names) + ")";
            oConn.Open();
            cmd.ExecuteNonQuery();
            DataTable dt = new DataTable();
            new VistaDBDataAdapter("SELECT @@IDENTITY", oConn).Fill(dt);
            oConn.Close();
            return Convert.ToInt32(dt.Rows[0][0]);
        }

        /// <summary>Customer 1, Acme Supplies (C-998), and customer 2, Blue Sky Traders (C-999), both Active.</summary>
        public static void Customers()
        {
            Insert("tblCustomers", "Customer_Number", "C-998", "Customer_Name", "Acme Supplies", "Customer_Status", "Active", "Category_ID", 1, "Contact_Name", "Ann Smith", "Bill_Street1", "12 Main Street");
            Insert("tblCustomers", "Customer_Number", "C-999", "Customer_Name", "Blue Sky Traders", "Customer_Status", "Active", "Category_ID", 1, "Contact_Name", "Bob Jones");
        }

        /// <summary>Closes every message box (under Mono a MessageBoxForm) while the timer runs.</summary>
        public static Timer CloseMessageBoxes()
        {
            Timer closer = new Timer { Interval = 100 };
            closer.Tick += (s, e) =>
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().ToArray())
                    if (f.GetType().Name == "MessageBoxForm") f.Close();
            };
            closer.Start();
            return closer;
        }

        /// <summary>An invoice with its lines (quantity, price, product id) and no payments.</summary>
        public static int Invoice(string sNumber, int iCustomerID, DateTime dtDate, string sStatus, params object[] lines)
        {
            decimal decSubTotal = 0;
            for (int i = 0; i < lines.Length; i += 3)
                decSubTotal += Convert.ToDecimal(lines[i]) * Convert.ToDecimal(lines[i + 1]);
            int iInvoice = Insert("tblInvoices", "Invoice_Number", sNumber, "Customer_ID", iCustomerID, "Customer_Name", "Acme Supplies",
                "Status", sStatus, "Date_Created", dtDate, "Invoice_Date", dtDate, "Date_Due", dtDate.AddDays(30),
                "SubTotal", decSubTotal, "Total", decSubTotal, "Payments", 0m, "BalanceDue", decSubTotal, "Tax_Rate", 0.0, "Tax_Rate2", 0.0, "Shipping", 0m);
            for (int i = 0; i < lines.Length; i += 3)
                Insert("tblInvoiceItems", "Invoice_ID", iInvoice, "Product_ID", Convert.ToInt32(lines[i + 2]), "SKU", "SKU" + lines[i + 2],
                    "Product_Name", "Product " + lines[i + 2], "Quantity", Convert.ToDecimal(lines[i]), "Price", Convert.ToDecimal(lines[i + 1]),
                    "Cost", 1m, "Taxable", false, "Taxable2", false);
            return iInvoice;
        }
    }
}
