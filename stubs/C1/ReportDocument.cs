// Stand-in for ComponentOne C1Report (commercial, not available here): the printable document a report renders to, written from this program's calls.
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;

namespace C1.Win.C1Report
{
    /// <summary>
    /// A report's rows as a plain table: on every page the title, the column headers, as many rows as fit and
    /// "Page n of m". Layout is in hundredths of an inch and the fonts use world units, so a page draws the same
    /// on a printer and, scaled, in C1PrintPreview.
    /// </summary>
    internal class ReportDocument : PrintDocument
    {
        /// <summary>The page the preview shows: Letter with one-inch margins.</summary>
        internal static readonly Size PreviewPageSize = new Size(850, 1100);
        internal static readonly Rectangle PreviewMarginBounds = new Rectangle(100, 100, 650, 900);

        private const float Gap = 8;

        private readonly string title;
        private readonly string[] headers;
        private readonly bool[] rightAligned;
        private readonly List<string[]> cells = new List<string[]>();
        private readonly Font titleFont;
        private readonly Font headerFont;
        private readonly Font bodyFont;
        private int printedPage;

        /// <summary>Takes the rows of <paramref name="table"/> (none when it is null) that are not marked Deleted.</summary>
        public ReportDocument(string title, IList<ReportColumn> columns, DataTable table)
        {
            this.title = title;
            DocumentName = title;
            headers = new string[columns.Count];
            rightAligned = new bool[columns.Count];
            for (int c = 0; c < columns.Count; c++)
            {
                headers[c] = columns[c].Header;
                rightAligned[c] = table != null && IsNumber(table.Columns[columns[c].Field].DataType);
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
                        line[c] = Format(row[columns[c].Field]);
                    }
                    cells.Add(line);
                }
            }
            titleFont = new Font(FontFamily.GenericSansSerif, 14 * 100f / 72, FontStyle.Bold, GraphicsUnit.World);
            headerFont = new Font(FontFamily.GenericSansSerif, 9 * 100f / 72, FontStyle.Bold, GraphicsUnit.World);
            bodyFont = new Font(FontFamily.GenericSansSerif, 9 * 100f / 72, FontStyle.Regular, GraphicsUnit.World);
        }

        /// <summary>Number of pages when the table is laid out in the given height.</summary>
        internal int CountPages(int height)
        {
            int perPage = RowsPerPage(height);
            return Math.Max(1, (cells.Count + perPage - 1) / perPage);
        }

        /// <summary>Draws page <paramref name="page"/> (from 0) inside <paramref name="bounds"/>.</summary>
        internal void DrawPage(Graphics g, Rectangle bounds, int page)
        {
            float bodyHeight = LineHeight(bodyFont);
            float y = bounds.Top;
            using (var format = new StringFormat(StringFormatFlags.NoWrap))
            {
                format.Trimming = StringTrimming.EllipsisCharacter;
                g.DrawString(title, titleFont, Brushes.Black, new RectangleF(bounds.Left, y, bounds.Width, LineHeight(titleFont)), format);
                y += LineHeight(titleFont) + Gap;

                DrawRow(g, bounds, y, headers, headerFont, format);
                y += LineHeight(headerFont) + 2;
                using (var pen = new Pen(Color.Black, 1))
                {
                    g.DrawLine(pen, bounds.Left, y, bounds.Right, y);
                }
                y += Gap / 2;

                int perPage = RowsPerPage(bounds.Height);
                for (int r = page * perPage; r < Math.Min(cells.Count, (page + 1) * perPage); r++)
                {
                    DrawRow(g, bounds, y, cells[r], bodyFont, format);
                    y += bodyHeight;
                }

                format.Alignment = StringAlignment.Far;
                string footer = "Page " + (page + 1) + " of " + CountPages(bounds.Height);
                g.DrawString(footer, bodyFont, Brushes.Black, new RectangleF(bounds.Left, bounds.Bottom - bodyHeight, bounds.Width, bodyHeight), format);
            }
        }

        protected override void OnBeginPrint(PrintEventArgs e)
        {
            base.OnBeginPrint(e);
            printedPage = 0;
        }

        protected override void OnPrintPage(PrintPageEventArgs e)
        {
            base.OnPrintPage(e);
            DrawPage(e.Graphics, e.MarginBounds, printedPage);
            printedPage++;
            e.HasMorePages = printedPage < CountPages(e.MarginBounds.Height);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                titleFont.Dispose();
                headerFont.Dispose();
                bodyFont.Dispose();
            }
            base.Dispose(disposing);
        }

        private void DrawRow(Graphics g, Rectangle bounds, float y, string[] texts, Font font, StringFormat format)
        {
            float width = (float)bounds.Width / texts.Length;
            for (int c = 0; c < texts.Length; c++)
            {
                format.Alignment = rightAligned[c] ? StringAlignment.Far : StringAlignment.Near;
                g.DrawString(texts[c], font, Brushes.Black, new RectangleF(bounds.Left + c * width + 3, y, width - 6, LineHeight(font)), format);
            }
        }

        private int RowsPerPage(int height)
        {
            float header = LineHeight(titleFont) + Gap + LineHeight(headerFont) + 2 + Gap / 2;
            float footer = Gap + LineHeight(bodyFont);
            return Math.Max(1, (int)((height - header - footer) / LineHeight(bodyFont)));
        }

        private static float LineHeight(Font font)
        {
            return font.Size * font.FontFamily.GetLineSpacing(font.Style) / font.FontFamily.GetEmHeight(font.Style);
        }

        private static string Format(object value)
        {
            if (value is DateTime date && date.TimeOfDay == TimeSpan.Zero)
            {
                return date.ToShortDateString();
            }
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        private static bool IsNumber(Type type)
        {
            return type == typeof(decimal) || type == typeof(double) || type == typeof(float) || type == typeof(int) || type == typeof(long)
                || type == typeof(short) || type == typeof(byte);
        }
    }
}
