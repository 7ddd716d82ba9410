// Stand-in for Infragistics UltraWinGrid's UltraGrid (commercial, not available here): a small
// working replacement on DataGridView, written from this program's calls. Binding a DataTable raises
// InitializeLayout, then the layout (hidden columns, currency/date styles, header visibility,
// fit-to-width, row select) is applied; Rows/Cells/Selected read the bound rows; cell BackColor is
// drawn; AfterSelectChange is raised once per selection change made by the user or by code.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGrid : DataGridView, ISupportInitialize, IGridRowsOwner
    {
        private readonly Dictionary<DataRow, Dictionary<int, Appearance>> cellAppearances =
            new Dictionary<DataRow, Dictionary<int, Appearance>>();
        private object dataSource;
        private DataView view;
        private bool binding;
        private bool userHasSelected;
        private bool reportPending;
        private string reportedSelection = "";

        public UltraGrid()
        {
            DisplayLayout = new UltraGridLayout();
            Rows = new RowsCollection(this);
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            MultiSelect = false;
        }

        public UltraGridLayout DisplayLayout { get; }

        public new RowsCollection Rows { get; }

        public SelectedObjects Selected
        {
            get
            {
                var rows = new List<UltraGridRow>();
                foreach (DataGridViewRow row in SelectedRows)
                {
                    if (view != null && row.Index >= 0 && row.Index < view.Count)
                        rows.Add(new UltraGridRow(this, row.Index));
                }
                rows.Sort((a, b) => a.Index.CompareTo(b.Index));
                return new SelectedObjects(new SelectedRowsCollection(rows));
            }
        }

        /// <summary>A DataTable (or DataView/DataSet), or null to clear the grid.</summary>
        public new object DataSource
        {
            get => dataSource;
            set
            {
                dataSource = value;
                view = GridSource.ToView(value);
                cellAppearances.Clear();
                DisplayLayout.Bands.Reset(view?.Table);
                binding = true;
                try
                {
                    base.DataSource = view;
                }
                finally
                {
                    binding = false;
                }
                if (view != null)
                    OnInitializeLayout(new InitializeLayoutEventArgs(DisplayLayout));
                userHasSelected = false;
                reportedSelection = "";
                ApplyLayout();
            }
        }

        public event InitializeLayoutEventHandler InitializeLayout;
        public event AfterSelectChangeEventHandler AfterSelectChange;

        protected virtual void OnInitializeLayout(InitializeLayoutEventArgs e) => InitializeLayout?.Invoke(this, e);

        protected virtual void OnAfterSelectChange(AfterSelectChangeEventArgs e) => AfterSelectChange?.Invoke(this, e);

        /// <summary>Shows the layout on the DataGridView's generated columns.</summary>
        private void ApplyLayout()
        {
            UltraGridBand band = DisplayLayout.Bands[0];
            ColumnHeadersVisible = band.ColHeadersVisible;
            bool rowSelect = DisplayLayout.Override.CellClickAction == CellClickAction.RowSelect;
            SelectionMode = rowSelect ? DataGridViewSelectionMode.FullRowSelect : DataGridViewSelectionMode.RowHeaderSelect;
            ReadOnly = rowSelect;
            foreach (DataGridViewColumn gridColumn in Columns)
            {
                UltraGridColumn column = band.Columns.Find(gridColumn.DataPropertyName);
                if (column == null)
                    continue;
                gridColumn.Visible = !column.Hidden;
                gridColumn.DefaultCellStyle.Format = column.Format ?? "";
                if (column.Style == ColumnStyle.Currency)
                    gridColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            }
            FitColumns();
            if (!userHasSelected)
                ClearAutomaticSelection();
        }

        /// <summary>
        /// AutoFitStyle.ResizeAllColumns: the visible columns share the grid's width equally.
        /// (Done here because Mono's Fill mode also gives width to hidden columns.)
        /// </summary>
        private void FitColumns()
        {
            if (DisplayLayout.AutoFitStyle != AutoFitStyle.ResizeAllColumns)
                return;
            var visible = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn column in Columns)
            {
                if (column.Visible)
                    visible.Add(column);
            }
            if (visible.Count == 0)
                return;
            int width = ClientSize.Width - 2;
            if (RowHeadersVisible)
                width -= RowHeadersWidth;
            if (VerticalScrollBar != null && VerticalScrollBar.Visible)
                width -= VerticalScrollBar.Width;
            int each = Math.Max(20, width / visible.Count);
            foreach (DataGridViewColumn column in visible)
                column.Width = each;
        }

        protected override void OnResize(EventArgs e)
        {
            base.OnResize(e);
            FitColumns();
        }

        protected override void OnDataBindingComplete(DataGridViewBindingCompleteEventArgs e)
        {
            base.OnDataBindingComplete(e);
            ApplyLayout();
        }

        /// <summary>
        /// DataGridView selects the first row by itself when it binds or is first shown; a freshly
        /// bound UltraGrid has no selection, so that is undone until the user (or code) selects.
        /// </summary>
        private void ClearAutomaticSelection()
        {
            if (SelectedRows.Count == 0 && SelectedCells.Count == 0)
                return;
            binding = true;
            ClearSelection();
            binding = false;
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            userHasSelected = true;
            base.OnMouseDown(e);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            userHasSelected = true;
            base.OnKeyDown(e);
        }

        /// <summary>DataGridView raises several SelectionChanged events per click; AfterSelectChange is raised once per actual change.</summary>
        protected override void OnSelectionChanged(EventArgs e)
        {
            base.OnSelectionChanged(e);
            if (binding)
                return;
            if (!userHasSelected)
            {
                ClearAutomaticSelection();
                return;
            }
            if (!IsHandleCreated)
            {
                ReportSelection();
            }
            else if (!reportPending)
            {
                reportPending = true;
                BeginInvoke(new MethodInvoker(ReportSelection));
            }
        }

        private void ReportSelection()
        {
            reportPending = false;
            if (IsDisposed)
                return;
            var indexes = new List<string>();
            foreach (UltraGridRow row in Selected.Rows)
                indexes.Add(row.Index.ToString());
            string selection = string.Join(",", indexes);
            if (selection == reportedSelection)
                return;
            reportedSelection = selection;
            OnAfterSelectChange(new AfterSelectChangeEventArgs());
        }

        protected override void OnCellFormatting(DataGridViewCellFormattingEventArgs e)
        {
            base.OnCellFormatting(e);
            if (e.RowIndex < 0 || e.ColumnIndex < 0 || view == null || e.RowIndex >= view.Count)
                return;
            UltraGridColumn column = DisplayLayout.Bands[0].Columns.Find(Columns[e.ColumnIndex].DataPropertyName);
            if (column == null)
                return;
            if (cellAppearances.TryGetValue(view[e.RowIndex].Row, out var row) &&
                row.TryGetValue(column.Index, out var appearance))
            {
                // Only the BackColor and ForeColor of a cell's Appearance reach the screen in this
                // stub, whereas Infragistics' UltraGrid also renders the rest of an Appearance,
                // such as its FontData, its BackColor2 gradient and its Image.
                if (!appearance.BackColor.IsEmpty)
                    e.CellStyle.BackColor = appearance.BackColor;
                if (!appearance.ForeColor.IsEmpty)
                    e.CellStyle.ForeColor = appearance.ForeColor;
            }
        }

        protected override void Dispose(bool disposing)
        {
            // DataGridView clears its selection while disposing; that is no user change.
            binding = true;
            base.Dispose(disposing);
        }

        DataView IGridRowsOwner.View => view;

        UltraGridLayout IGridRowsOwner.Layout => DisplayLayout;

        bool IGridRowsOwner.IsRowSelected(int index) =>
            index < base.Rows.Count && base.Rows[index].Selected;

        void IGridRowsOwner.SetRowSelected(int index, bool selected)
        {
            if (index >= base.Rows.Count)
                return;
            userHasSelected = true;
            if (selected)
                ClearSelection();
            base.Rows[index].Selected = selected;
        }

        Appearance IGridRowsOwner.GetCellAppearance(int row, int column)
        {
            DataRow dataRow = view[row].Row;
            if (!cellAppearances.TryGetValue(dataRow, out var cells))
                cellAppearances[dataRow] = cells = new Dictionary<int, Appearance>();
            if (!cells.TryGetValue(column, out var appearance))
                cells[column] = appearance = new Appearance();
            // The caller is about to read or change it; repaint the row when the UI next paints.
            if (row < base.Rows.Count)
                InvalidateRow(row);
            return appearance;
        }

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }
}

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    /// <summary>Placed on a form by the designer; nothing of it is used.</summary>
    public class UltraGridExcelExporter : Component
    {
        /// <summary>
        /// This stub has no export members at all, unlike Infragistics' UltraGridExcelExporter,
        /// which writes an UltraGrid's rows into an Excel workbook.
        /// </summary>
        public UltraGridExcelExporter()
        {
        }

        public UltraGridExcelExporter(IContainer container)
        {
            container?.Add(this);
        }
    }
}
