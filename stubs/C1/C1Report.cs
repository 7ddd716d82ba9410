// Stand-in for ComponentOne C1Report (commercial, not available here): a small working replacement written from this program's calls.
// It is not a report engine. A definition file names each report, its title and the columns it prints:
//   <Reports>
//     <Report Name="Customer List" Title="Customer List">
//       <Column Field="Customer Name" Header="Name" />
//       <Column Field="Balance" />
//     </Report>
//   </Reports>
// Title defaults to Name and Header to Field. A Report may also have a Filter, a DataView RowFilter expression
// (e.g. Filter="Stock &lt;= [Low Limit]") that leaves out the data source's rows it does not match.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Xml.Linq;

namespace C1.Win.C1Report
{
    /// <summary>Loads a named report from a definition file and renders its data source as a printable table.</summary>
    public partial class C1Report : Component, ISupportInitialize
    {
        private string title;
        private string filter;
        private List<ReportColumn> columns;

        public C1Report()
        {
            DataSource = new ReportDataSource();
        }

        /// <summary>The loaded report's definition (XML); a value set by a designer is only stored.</summary>
        public string ReportDefinition { get; set; }

        /// <summary>Name of the loaded report.</summary>
        public string ReportName { get; set; }

        /// <summary>Where the report's rows come from. Load replaces it.</summary>
        public ReportDataSource DataSource { get; private set; }

        /// <summary>Reads the definition file and selects the named report; throws when the file or the report is missing.</summary>
        public void Load(string fileName, string reportName)
        {
            if (fileName == null)
            {
                throw new ArgumentNullException(nameof(fileName));
            }
            // The program builds Windows paths; on other systems try them with '/' separators.
            if (!File.Exists(fileName) && Path.DirectorySeparatorChar != '\\')
            {
                string unixName = fileName.Replace('\\', '/');
                if (File.Exists(unixName))
                {
                    fileName = unixName;
                }
            }
            if (!File.Exists(fileName))
            {
                throw new FileNotFoundException("Report definition file not found: " + fileName, fileName);
            }
            XElement root = XDocument.Load(fileName).Root;
            if (root.Name != "Reports")
            {
                throw new FormatException("Not a report definition file (no <Reports> root): " + fileName);
            }
            XElement report = root.Elements("Report").FirstOrDefault(r => string.Equals((string)r.Attribute("Name"), reportName, StringComparison.OrdinalIgnoreCase));
            if (report == null)
            {
                throw new ArgumentException("Report '" + reportName + "' not found in " + fileName, nameof(reportName));
            }

            var loaded = new List<ReportColumn>();
            foreach (XElement column in report.Elements("Column"))
            {
                string field = (string)column.Attribute("Field");
                if (string.IsNullOrEmpty(field))
                {
                    throw new FormatException("A column of report '" + reportName + "' has no Field.");
                }
                loaded.Add(new ReportColumn(field, (string)column.Attribute("Header") ?? field));
            }
            if (loaded.Count == 0)
            {
                throw new FormatException("Report '" + reportName + "' has no columns.");
            }

            columns = loaded;
            title = (string)report.Attribute("Title") ?? (string)report.Attribute("Name");
            filter = (string)report.Attribute("Filter");
            ReportName = (string)report.Attribute("Name");
            ReportDefinition = report.ToString();
            DataSource = new ReportDataSource();
        }

        /// <summary>A printable document of the data source's rows (rows marked Deleted are left out), as they are now.</summary>
        public PrintDocument Document
        {
            get { return new ReportDocument(title, columns, PrintedRows()); }
        }

        /// <summary>
        /// The data source's table narrowed by the report's filter, if it has one (null for no table); throws when no
        /// report is loaded or the data source lacks a field the report prints.
        /// </summary>
        private DataTable PrintedRows()
        {
            if (columns == null)
            {
                throw new InvalidOperationException("No report is loaded.");
            }
            var table = (DataTable)DataSource.Recordset;
            if (table == null)
            {
                return null;
            }
            foreach (ReportColumn column in columns)
            {
                if (!table.Columns.Contains(column.Field))
                {
                    throw new InvalidOperationException("Report '" + ReportName + "' prints field '" + column.Field + "', which the data source does not have.");
                }
            }
            if (string.IsNullOrEmpty(filter))
            {
                return table;
            }
            return new DataView(table, filter, "", DataViewRowState.CurrentRows).ToTable();
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    /// <summary>The report's data source.</summary>
    public class ReportDataSource
    {
        private DataTable recordset;

        /// <summary>The rows to print: a DataTable, or null for none.</summary>
        public object Recordset
        {
            get { return recordset; }
            set
            {
                if (value != null && !(value is DataTable))
                {
                    throw new ArgumentException("Recordset must be a DataTable.", nameof(value));
                }
                recordset = (DataTable)value;
            }
        }
    }

    internal class ReportColumn
    {
        public ReportColumn(string field, string header)
        {
            Field = field;
            Header = header;
        }

        public string Field { get; }
        public string Header { get; }
    }
}
