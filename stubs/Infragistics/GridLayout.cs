// Stand-in for Infragistics UltraWinGrid (commercial, not available here): the layout model shared
// by UltraGrid and UltraCombo (DisplayLayout and InitializeLayoutEventArgs.Layout), written from this
// program's calls. Bands(0).Columns(n).Hidden/Style, ColHeadersVisible, AutoFitStyle and the
// Override's CellClickAction are applied by the controls; the rest are plain settings.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGridLayout
    {
        public UltraGridLayout()
        {
            Bands = new BandsCollection();
        }

        public Appearance Appearance { get; set; }
        public AutoFitStyle AutoFitStyle { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean CaptionVisible { get; set; }
        public int MaxColScrollRegions { get; set; }
        public int MaxRowScrollRegions { get; set; }
        public ScrollBounds ScrollBounds { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public TabNavigation TabNavigation { get; set; }
        public ViewStyle ViewStyle { get; set; }
        public ViewStyleBand ViewStyleBand { get; set; }
        public GroupByBox GroupByBox { get; } = new GroupByBox();
        public UltraGridOverride Override { get; } = new UltraGridOverride();
        public BandsCollection Bands { get; }
    }

    public class GroupByBox
    {
        public Appearance Appearance { get; set; }
        public Appearance BandLabelAppearance { get; set; }
        public Appearance PromptAppearance { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
    }

    public class UltraGridOverride
    {
        public Appearance ActiveCellAppearance { get; set; }
        public Appearance ActiveRowAppearance { get; set; }
        public Appearance CardAreaAppearance { get; set; }
        public Appearance CellAppearance { get; set; }
        public Appearance GroupByRowAppearance { get; set; }
        public Appearance HeaderAppearance { get; set; }
        public Appearance RowAppearance { get; set; }
        public Appearance RowSelectorAppearance { get; set; }
        public Appearance SelectedRowAppearance { get; set; }
        public Appearance TemplateAddRowAppearance { get; set; }
        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public DefaultableBoolean RowSelectors { get; set; }
        public UIElementBorderStyle BorderStyleCell { get; set; }
        public UIElementBorderStyle BorderStyleRow { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public int CellPadding { get; set; }
        public ColumnAutoSizeMode ColumnAutoSizeMode { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public HeaderStyle HeaderStyle { get; set; }
        public SelectType SelectTypeCell { get; set; }
        public SelectType SelectTypeCol { get; set; }
        public SelectType SelectTypeRow { get; set; }
    }

    /// <summary>Always holds one band: the bound table.</summary>
    public class BandsCollection
    {
        private readonly List<UltraGridBand> bands = new List<UltraGridBand> { new UltraGridBand() };

        public UltraGridBand this[int index] => bands[index];
        public int Count => bands.Count;

        /// <summary>Rebuilds band 0's columns from a table's columns, in table order.</summary>
        internal void Reset(DataTable table)
        {
            bands[0] = new UltraGridBand();
            if (table == null)
                return;
            foreach (DataColumn column in table.Columns)
                bands[0].Columns.Add(new UltraGridColumn(column.ColumnName, column.Ordinal));
        }
    }

    public class UltraGridBand
    {
        public bool ColHeadersVisible { get; set; } = true;
        public ColumnsCollection Columns { get; } = new ColumnsCollection();
    }

    public class ColumnsCollection : IEnumerable<UltraGridColumn>
    {
        private readonly List<UltraGridColumn> columns = new List<UltraGridColumn>();

        public UltraGridColumn this[int index] => columns[index];
        public int Count => columns.Count;

        internal void Add(UltraGridColumn column) => columns.Add(column);

        internal UltraGridColumn Find(string key) =>
            columns.Find(c => string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase));

        public IEnumerator<UltraGridColumn> GetEnumerator() => columns.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class UltraGridColumn
    {
        internal UltraGridColumn(string key, int index)
        {
            Key = key;
            Index = index;
        }

        public string Key { get; }
        public int Index { get; }
        public bool Hidden { get; set; }
        public ColumnStyle Style { get; set; }

        /// <summary>The .NET format string for the column's style, or null.</summary>
        internal string Format
        {
            get
            {
                switch (Style)
                {
                    case ColumnStyle.Currency: return "C";
                    case ColumnStyle.Date: return "d";
                    default: return null;
                }
            }
        }
    }

    public class InitializeLayoutEventArgs : EventArgs
    {
        public InitializeLayoutEventArgs(UltraGridLayout layout)
        {
            Layout = layout;
        }

        public UltraGridLayout Layout { get; }
    }

    public delegate void InitializeLayoutEventHandler(object sender, InitializeLayoutEventArgs e);

    public class AfterSelectChangeEventArgs : EventArgs
    {
    }

    public delegate void AfterSelectChangeEventHandler(object sender, AfterSelectChangeEventArgs e);

    public enum AllowAddNew { No, Yes }
    /// <summary>0 means "not set": columns keep their own widths.</summary>
    public enum AutoFitStyle { ResizeAllColumns = 1 }
    public enum CellClickAction { EditAndSelectText, RowSelect }
    public enum ColumnAutoSizeMode { AllRowsInBand }
    /// <summary>0 means "not set": the value's own formatting.</summary>
    public enum ColumnStyle { Currency = 1, Date = 2 }
    public enum HeaderClickAction { SortMulti, SortSingle }
    public enum ScrollBounds { ScrollToFill, ScrollToLastItem }
    public enum ScrollStyle { Deferred, Immediate }
    public enum SelectType { None, Single }
    public enum TabNavigation { NextControl }
    public enum UltraComboStyle { DropDownList }
    public enum ViewStyle { SingleBand }
    public enum ViewStyleBand { Horizontal, OutlookGroupBy }
}
