// Stand-in for Infragistics UltraWinTabControl/UltraWinTabs (commercial, not available here): a
// small working replacement on TabControl, written from this program's calls. The designer adds the
// page controls to Controls and then lists UltraTab objects (Key, Text, TabPage) in Tabs.AddRange;
// each visible tab shows its page. Tabs(key)/Tabs(index).Selected = True selects the page and raises
// SelectedTabChanged.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabControl
{
    public class UltraTabControl : TabControl, ISupportInitialize
    {
        private UltraTab reportedTab;
        private bool initializing;

        public UltraTabControl()
        {
            Tabs = new UltraTabsCollection(this);
        }

        public UltraTabsCollection Tabs { get; }
        public UltraTabSharedControlsPage SharedControlsPage { get; set; }
        /// <summary>
        /// ImageSize, Style, TabLayoutStyle, the two orientations, TabsPerRow and ViewStyle are
        /// only stored. The tabs draw as plain TabControl tabs, whereas the library's control lays
        /// out and styles its tabs from these settings.
        /// </summary>
        public Size ImageSize { get; set; }
        public UltraTabControlStyle Style { get; set; }
        public UltraWinTabs.TabLayoutStyle TabLayoutStyle { get; set; }
        public UltraWinTabs.TabOrientation TabOrientation { get; set; }
        public UltraWinTabs.TextOrientation TextOrientation { get; set; }
        public int TabsPerRow { get; set; }
        public ViewStyle ViewStyle { get; set; }

        /// <summary>The tab whose page is showing, or null.</summary>
        public new UltraTab SelectedTab => Tabs.FindByPage(base.SelectedTab);

        public event SelectedTabChangedEventHandler SelectedTabChanged;

        protected virtual void OnSelectedTabChanged(SelectedTabChangedEventArgs e) => SelectedTabChanged?.Invoke(this, e);

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            ReportSelection();
        }

        /// <summary>Page controls are shown through their tabs, never added directly.</summary>
        protected override Control.ControlCollection CreateControlsInstance() => new PageCollection(this);

        internal void ActivateTab(UltraTab tab)
        {
            if (tab.TabPage != null && TabPages.Contains(tab.TabPage))
                base.SelectedTab = tab.TabPage;
            // TabControl may not raise SelectedIndexChanged before its handle exists.
            ReportSelection();
        }

        /// <summary>Shows the pages of the visible tabs, in tab order.</summary>
        internal void SyncPages()
        {
            var wanted = new List<TabPage>();
            foreach (UltraTab tab in Tabs)
            {
                if (tab.Visible && tab.TabPage != null)
                {
                    tab.TabPage.Text = tab.Text;
                    wanted.Add(tab.TabPage);
                }
            }
            var pages = (PageCollection)Controls;
            bool prefix = TabPages.Count <= wanted.Count;
            for (int i = 0; prefix && i < TabPages.Count; i++)
                prefix = TabPages[i] == wanted[i];
            if (!prefix)
                TabPages.Clear();
            for (int i = TabPages.Count; i < wanted.Count; i++)
                pages.AddPage(wanted[i]);
            ReportSelection();
        }

        private void ReportSelection()
        {
            UltraTab tab = SelectedTab;
            if (initializing || tab == reportedTab)
                return;
            reportedTab = tab;
            OnSelectedTabChanged(new SelectedTabChangedEventArgs(tab));
        }

        void ISupportInitialize.BeginInit()
        {
            initializing = true;
        }

        /// <summary>The tab showing once the designer is done is the starting tab, not a change.</summary>
        void ISupportInitialize.EndInit()
        {
            initializing = false;
            reportedTab = SelectedTab;
        }

        private sealed class PageCollection : TabControl.ControlCollection
        {
            public PageCollection(UltraTabControl owner)
                : base(owner)
            {
            }

            public override void Add(Control value)
            {
                if (value is UltraTabPageControl || value is UltraTabSharedControlsPage)
                    return;
                base.Add(value);
            }

            internal void AddPage(TabPage page) => base.Add(page);
        }
    }

    public class UltraTabsCollection : IEnumerable<UltraTab>
    {
        private readonly UltraTabControl owner;
        private readonly List<UltraTab> tabs = new List<UltraTab>();

        internal UltraTabsCollection(UltraTabControl owner)
        {
            this.owner = owner;
        }

        public int Count => tabs.Count;
        public UltraTab this[int index] => tabs[index];

        /// <summary>The tab with this Key (case-insensitive); throws if there is none.</summary>
        public UltraTab this[string key]
        {
            get
            {
                UltraTab tab = tabs.Find(t => string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase));
                if (tab == null)
                    throw new ArgumentException("No tab has the key '" + key + "'.", nameof(key));
                return tab;
            }
        }

        public void AddRange(UltraTab[] range)
        {
            foreach (UltraTab tab in range)
            {
                tab.Owner = owner;
                tabs.Add(tab);
            }
            owner.SyncPages();
        }

        public int IndexOf(UltraTab tab) => tabs.IndexOf(tab);

        internal UltraTab FindByPage(TabPage page) => page == null ? null : tabs.Find(t => t.TabPage == page);

        public IEnumerator<UltraTab> GetEnumerator() => tabs.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class UltraTab
    {
        private string text = "";
        private bool visible = true;

        internal UltraTabControl Owner { get; set; }

        /// <summary>
        /// Appearance and ActiveAppearance are only stored and never drawn; the library's tab takes
        /// its colours from them.
        /// </summary>
        public Infragistics.Win.Appearance Appearance { get; set; }
        public Infragistics.Win.Appearance ActiveAppearance { get; set; }
        public string Key { get; set; }
        public UltraTabPageControl TabPage { get; set; }
        public int Index => Owner?.Tabs.IndexOf(this) ?? -1;

        public string Text
        {
            get => text;
            set
            {
                text = value ?? "";
                if (TabPage != null)
                    TabPage.Text = text;
            }
        }

        public bool Visible
        {
            get => visible;
            set
            {
                visible = value;
                Owner?.SyncPages();
            }
        }

        /// <summary>Setting True shows this tab's page and raises SelectedTabChanged.</summary>
        public bool Selected
        {
            get => Owner != null && Owner.SelectedTab == this;
            set
            {
                if (value)
                    Owner?.ActivateTab(this);
            }
        }
    }

    public class UltraTabPageControl : TabPage
    {
    }

    /// <summary>Holds controls shown on every tab; this program leaves it empty, so it is not shown.</summary>
    public class UltraTabSharedControlsPage : Panel
    {
    }

    public class SelectedTabChangedEventArgs : EventArgs
    {
        public SelectedTabChangedEventArgs(UltraTab tab)
        {
            Tab = tab;
        }

        public UltraTab Tab { get; }
    }

    public delegate void SelectedTabChangedEventHandler(object sender, SelectedTabChangedEventArgs e);

    public enum UltraTabControlStyle { Office2007Ribbon, VisualStudio2005, VisualStudio2005Toolbox, Wizard }
    public enum ViewStyle { Office2003, Standard }
}

namespace Infragistics.Win.UltraWinTabs
{
    public enum TabLayoutStyle { MultiRowAutoSize, MultiRowSizeToFit, MultiRowTabsPerRow, SingleRowButtons, SingleRowFixedWithScrollButtons }
    public enum TabOrientation { TopLeft }
    public enum TextOrientation { Horizontal }
}
