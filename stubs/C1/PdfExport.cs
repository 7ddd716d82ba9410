// Stand-in for ComponentOne C1Report's file export (commercial, not available here): RenderToFile writes
// the report's title, headers and rows as text lines in a plain PDF (Courier, Letter pages).
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Text;

namespace C1.Win.C1Report
{
    public enum FileFormatEnum
    {
        PDF
    }

    public partial class C1Report
    {
        private const int LinesPerPage = 60;

        /// <summary>Writes the loaded report with its current data source to a PDF file.</summary>
        public void RenderToFile(string fileName, FileFormatEnum format)
        {
            DataTable table = PrintedRows();
            var lines = new List<string> { title, "" };
            var widths = new int[columns.Count];
            var rows = new List<string[]>();
            for (int c = 0; c < columns.Count; c++)
            {
                widths[c] = columns[c].Header.Length;
            }
            if (table != null)
            {
                foreach (DataRow row in table.Rows)
                {
                    if (row.RowState == DataRowState.Deleted)
                    {
                        continue;
                    }
                    var line = new string[columns.Count];
                    for (int c = 0; c < columns.Count; c++)
                    {
                        line[c] = Convert.ToString(row[columns[c].Field], CultureInfo.CurrentCulture);
                        widths[c] = Math.Max(widths[c], line[c].Length);
                    }
                    rows.Add(line);
                }
            }
            var headers = new string[columns.Count];
            for (int c = 0; c < columns.Count; c++)
            {
                headers[c] = columns[c].Header;
            }
            lines.Add(Join(headers, widths));
            foreach (string[] row in rows)
            {
                lines.Add(Join(row, widths));
            }
            WritePdf(fileName.Replace('\\', Path.DirectorySeparatorChar), lines);
        }

        private static string Join(string[] texts, int[] widths)
        {
            var sb = new StringBuilder();
            for (int c = 0; c < texts.Length; c++)
            {
                sb.Append(texts[c].PadRight(widths[c] + 2));
            }
            return sb.ToString().TrimEnd();
        }

        private static void WritePdf(string fileName, List<string> lines)
        {
            int pages = Math.Max(1, (lines.Count + LinesPerPage - 1) / LinesPerPage);
            var objects = new List<string>
            {
                "<< /Type /Catalog /Pages 2 0 R >>",
                null,
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>"
            };
            var kids = new StringBuilder();
            for (int p = 0; p < pages; p++)
            {
                var content = new StringBuilder("BT /F1 9 Tf 36 756 Td 12 TL\n");
                for (int i = p * LinesPerPage; i < Math.Min(lines.Count, (p + 1) * LinesPerPage); i++)
                {
                    content.Append('(').Append(Escape(lines[i])).Append(") Tj T*\n");
                }
                content.Append("ET");
                objects.Add("<< /Length " + content.Length + " >>\nstream\n" + content + "\nendstream");
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " + objects.Count + " 0 R >>");
                kids.Append(objects.Count).Append(" 0 R ");
            }
            objects[1] = "<< /Type /Pages /Kids [" + kids.ToString().Trim() + "] /Count " + pages + " >>";

            var pdf = new StringBuilder("%PDF-1.4\n");
            var offsets = new List<int>();
            for (int i = 0; i < objects.Count; i++)
            {
                offsets.Add(pdf.Length);
                pdf.Append(i + 1).Append(" 0 obj\n").Append(objects[i]).Append("\nendobj\n");
            }
            int xref = pdf.Length;
            pdf.Append("xref\n0 ").Append(objects.Count + 1).Append("\n0000000000 65535 f \n");
            foreach (int offset in offsets)
            {
                pdf.Append(offset.ToString("D10")).Append(" 00000 n \n");
            }
            pdf.Append("trailer\n<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R >>\nstartxref\n").Append(xref).Append("\n%%EOF\n");
            File.WriteAllBytes(fileName, Encoding.ASCII.GetBytes(pdf.ToString()));
        }

        private static string Escape(string text)
        {
            var sb = new StringBuilder();
            foreach (char ch in text)
            {
                if (ch == '\\' || ch == '(' || ch == ')')
                {
                    sb.Append('\\').Append(ch);
                }
                else
                {
                    sb.Append(ch >= ' ' && ch < 127 ? ch : '?');
                }
            }
            return sb.ToString();
        }
    }
}
