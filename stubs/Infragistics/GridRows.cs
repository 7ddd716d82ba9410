// Stand-in for Infragistics UltraWinGrid (commercial, not available here): rows, cells and the
// selection as seen by this program's code, shared by UltraGrid and UltraCombo. Rows are the bound
// DataView's rows in display order; cells are in table column order.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>What rows and cells need from the control that shows them.</summary>
    internal interface IGridRowsOwner
    {
        DataView View { get; }
        UltraGridLayout Layout { get; }
        bool IsRowSelected(int index);
        void SetRowSelected(int index, bool selected);
        Appearance GetCellAppearance(int row, int column);
    }

    public class RowsCollection
    {
        private readonly IGridRowsOwner owner;

        internal RowsCollection(IGridRowsOwner owner)
        {
            this.owner = owner;
        }

        public int Count => owner.View?.Count ?? 0;

        public UltraGridRow this[int index]
        {
            get
            {
                if (index < 0 || index >= Count)
                    throw new ArgumentOutOfRangeException(nameof(index));
                return new UltraGridRow(owner, index);
            }
        }
    }

    public class UltraGridRow
    {
        private readonly IGridRowsOwner owner;

        internal UltraGridRow(IGridRowsOwner owner, int index)
        {
            this.owner = owner;
            Index = index;
            Cells = new CellsCollection(owner, index);
        }

        public int Index { get; }
        public CellsCollection Cells { get; }

        public bool Selected
        {
            get => owner.IsRowSelected(Index);
            set => owner.SetRowSelected(Index, value);
        }
    }

    public class CellsCollection
    {
        private readonly IGridRowsOwner owner;
        private readonly int row;

        internal CellsCollection(IGridRowsOwner owner, int row)
        {
            this.owner = owner;
            this.row = row;
        }

        public int Count => owner.View.Table.Columns.Count;

        public UltraGridCell this[int index]
        {
            get
            {
                if (index < 0 || index >= Count)
                    throw new ArgumentOutOfRangeException(nameof(index));
                return new UltraGridCell(owner, row, index);
            }
        }
    }

    public class UltraGridCell
    {
        private readonly IGridRowsOwner owner;
        private readonly int row;
        private readonly int column;

        internal UltraGridCell(IGridRowsOwner owner, int row, int column)
        {
            this.owner = owner;
            this.row = row;
            this.column = column;
        }

        public UltraGridColumn Column => owner.Layout.Bands[0].Columns[column];

        /// <summary>The stored value (DBNull for an empty field).</summary>
        public object Value => owner.View[row][column];

        /// <summary>The value as displayed: formatted by the column's Style, "" for null.</summary>
        public string Text => FormatValue(Value, Column.Format);

        /// <summary>Per-cell appearance; BackColor and ForeColor are drawn by UltraGrid.</summary>
        public Appearance Appearance => owner.GetCellAppearance(row, column);

        internal static string FormatValue(object value, string format)
        {
            if (value == null || value == DBNull.Value)
                return "";
            if (format != null && value is IFormattable formattable)
                return formattable.ToString(format, null);
            return Convert.ToString(value);
        }
    }

    public class SelectedObjects
    {
        internal SelectedObjects(SelectedRowsCollection rows)
        {
            Rows = rows;
        }

        public SelectedRowsCollection Rows { get; }
    }

    public class SelectedRowsCollection : IEnumerable<UltraGridRow>
    {
        private readonly List<UltraGridRow> rows;

        internal SelectedRowsCollection(List<UltraGridRow> rows)
        {
            this.rows = rows;
        }

        public int Count => rows.Count;
        public UltraGridRow this[int index] => rows[index];

        public IEnumerator<UltraGridRow> GetEnumerator() => rows.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    internal static class GridSource
    {
        /// <summary>The DataView a data source is shown through, or null if it is not a table.</summary>
        internal static DataView ToView(object source)
        {
            if (source is DataView view)
                return view;
            if (source is DataTable table)
                return table.DefaultView;
            if (source is DataSet set && set.Tables.Count > 0)
                return set.Tables[0].DefaultView;
            return null;
        }
    }
}
