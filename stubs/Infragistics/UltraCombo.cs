// Stand-in for Infragistics UltraWinGrid's UltraCombo (commercial, not available here): a small
// working replacement on ComboBox, written from this program's calls. Binding a DataTable raises
// InitializeLayout; the drop-down lists the table's rows, drawing the columns that are not hidden.
// DisplayMember/ValueMember name the text and value columns (the first column when unset). Text and
// Value select the matching row; a Text set before binding (e.g. "25") is matched once bound.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraCombo : ComboBox, ISupportInitialize, IGridRowsOwner
    {
        private object dataSource;
        private DataView view;
        private string text = "";
        private object value;
        private bool valueSetLast;

        public UltraCombo()
        {
            DisplayLayout = new UltraGridLayout();
            Rows = new RowsCollection(this);
            base.DropDownStyle = ComboBoxStyle.DropDownList;
            DrawMode = DrawMode.OwnerDrawFixed;
            ItemHeight = Font.Height + 2;
        }

        public UltraGridLayout DisplayLayout { get; }
        public RowsCollection Rows { get; }

        /// <summary>
        /// BorderStyle and DisplayStyle are only stored and change nothing on screen, whereas
        /// UltraCombo draws its border and edit area from them.
        /// </summary>
        public UIElementBorderStyle BorderStyle { get; set; }
        /// <summary>
        /// CheckStateMember is stored but ignored, so the list never shows check boxes, unlike
        /// UltraCombo's checked-list mode.
        /// </summary>
        public CheckedListSettings CheckedListSettings { get; } = new CheckedListSettings();
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        /// <summary>
        /// Only stored: the base ComboBox stays DropDownList, so the user can pick from the list
        /// but never type, even with a style under which UltraCombo allows editing.
        /// </summary>
        public new UltraComboStyle DropDownStyle { get; set; }
        public new string DisplayMember { get; set; } = "";
        public new string ValueMember { get; set; } = "";

        /// <summary>A DataTable (or DataView/DataSet), or null to empty the list.</summary>
        public new object DataSource
        {
            get => dataSource;
            set
            {
                dataSource = value;
                view = GridSource.ToView(value);
                DisplayLayout.Bands.Reset(view?.Table);
                if (view != null)
                    OnInitializeLayout(new InitializeLayoutEventArgs(DisplayLayout));

                BeginUpdate();
                Items.Clear();
                if (view != null)
                {
                    for (int i = 0; i < view.Count; i++)
                        Items.Add(CellText(i, DisplayColumn));
                }
                EndUpdate();
                int visible = VisibleColumns().Count;
                DropDownWidth = Math.Max(Width, visible > 1 ? visible * 120 : Width);

                if (valueSetLast)
                    Value = this.value;
                else
                    Text = text;
            }
        }

        /// <summary>The selected row's display text, or the last text set when no row matches.</summary>
        public new string Text
        {
            get => SelectedIndex >= 0 ? CellText(SelectedIndex, DisplayColumn) : text;
            set
            {
                text = value ?? "";
                valueSetLast = false;
                if (view == null)
                    return;
                int index = Find(DisplayColumn, text);
                if (index < 0)
                    this.value = null;
                SelectIndex(index);
            }
        }

        /// <summary>The selected row's value-column value; null (or the last value set) when none is selected.</summary>
        public object Value
        {
            get => SelectedIndex >= 0 ? view[SelectedIndex][ValueColumn] : value;
            set
            {
                this.value = value;
                valueSetLast = true;
                if (view == null)
                    return;
                int index = Find(ValueColumn, value);
                if (index < 0)
                    text = "";
                SelectIndex(index);
            }
        }

        public UltraGridRow SelectedRow => SelectedIndex >= 0 && view != null ? new UltraGridRow(this, SelectedIndex) : null;

        public event InitializeLayoutEventHandler InitializeLayout;
        public event EventHandler ValueChanged;

        protected virtual void OnInitializeLayout(InitializeLayoutEventArgs e) => InitializeLayout?.Invoke(this, e);

        protected virtual void OnValueChanged(EventArgs e) => ValueChanged?.Invoke(this, e);

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (SelectedIndex >= 0 && view != null)
            {
                text = CellText(SelectedIndex, DisplayColumn);
                value = view[SelectedIndex][ValueColumn];
            }
            OnValueChanged(EventArgs.Empty);
        }

        protected override void OnFontChanged(EventArgs e)
        {
            base.OnFontChanged(e);
            ItemHeight = Font.Height + 2;
        }

        /// <summary>The edit area shows the display text; the list shows the visible columns side by side.</summary>
        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index >= 0 && view != null && e.Index < view.Count)
            {
                Color color = (e.State & DrawItemState.Selected) != 0 ? SystemColors.HighlightText : ForeColor;
                List<int> columns = VisibleColumns();
                bool editArea = (e.State & DrawItemState.ComboBoxEdit) != 0;
                if (editArea || columns.Count == 0)
                    columns = new List<int> { DisplayColumn };
                int width = e.Bounds.Width / columns.Count;
                for (int i = 0; i < columns.Count; i++)
                {
                    var bounds = new Rectangle(e.Bounds.X + i * width, e.Bounds.Y, width, e.Bounds.Height);
                    TextRenderer.DrawText(e.Graphics, CellText(e.Index, columns[i]), e.Font, bounds, color,
                        TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.SingleLine);
                }
            }
            e.DrawFocusRectangle();
        }

        private int DisplayColumn => ColumnOrdinal(DisplayMember);
        private int ValueColumn => ColumnOrdinal(ValueMember);

        private int ColumnOrdinal(string member)
        {
            if (view == null || string.IsNullOrEmpty(member) || !view.Table.Columns.Contains(member))
                return 0;
            return view.Table.Columns[member].Ordinal;
        }

        private List<int> VisibleColumns()
        {
            var columns = new List<int>();
            foreach (UltraGridColumn column in DisplayLayout.Bands[0].Columns)
            {
                if (!column.Hidden)
                    columns.Add(column.Index);
            }
            return columns;
        }

        private string CellText(int row, int column)
        {
            if (view.Table.Columns.Count == 0)
                return "";
            return UltraGridCell.FormatValue(view[row][column], DisplayLayout.Bands[0].Columns[column].Format);
        }

        /// <summary>The first row whose column matches: equal values, or equal text ignoring case.</summary>
        private int Find(int column, object wanted)
        {
            if (wanted == null || view.Table.Columns.Count == 0)
                return -1;
            string wantedText = Convert.ToString(wanted);
            for (int i = 0; i < view.Count; i++)
            {
                object cell = view[i][column];
                if (Equals(cell, wanted) || string.Equals(Convert.ToString(cell), wantedText, StringComparison.OrdinalIgnoreCase))
                    return i;
            }
            return -1;
        }

        private void SelectIndex(int index)
        {
            if (index < Items.Count)
                SelectedIndex = index;
        }

        DataView IGridRowsOwner.View => view;

        UltraGridLayout IGridRowsOwner.Layout => DisplayLayout;

        bool IGridRowsOwner.IsRowSelected(int index) => SelectedIndex == index;

        void IGridRowsOwner.SetRowSelected(int index, bool selected)
        {
            if (selected)
                SelectIndex(index);
            else if (SelectedIndex == index)
                SelectIndex(-1);
        }

        /// <summary>
        /// Returns a new Appearance on every call, so anything set on a cell's Appearance is lost,
        /// whereas a cell in the library keeps its appearance.
        /// </summary>
        Appearance IGridRowsOwner.GetCellAppearance(int row, int column) => new Appearance();

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }

    public class CheckedListSettings
    {
        public string CheckStateMember { get; set; }
    }
}
