// Stand-in for the Infragistics WinForms tab control (namespace Infragistics.Win.UltraWinTabControl)
// over the plain TabControl: each UltraTab (key, text) shows its UltraTabPageControl as a tab page, in
// the order of Tabs; SelectedTabChanging can cancel a change. The shared-controls page is kept off the
// tabs. Written from the program's callers.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabControl
{
    public class UltraTabPageControl : TabPage
    {
        internal UltraTab Tab { get; set; }
    }

    public class UltraTabSharedControlsPage : TabPage { }

    public class UltraTab
    {
        string text;
        UltraTabPageControl page;
        public string Key { get; set; } = "";
        public string Text { get { return text; } set { text = value; if (page != null) page.Text = value; } }
        public UltraTabPageControl TabPage
        {
            get { return page; }
            set { page = value; page.Tab = this; page.Text = text; }
        }
    }

    public class UltraTabsCollection : Collection<UltraTab>
    {
        readonly UltraTabControl owner;
        internal UltraTabsCollection(UltraTabControl owner) { this.owner = owner; }
        public UltraTab this[string key] { get { return this.First(t => t.Key == key); } }
        public void AddRange(UltraTab[] tabs) { foreach (var tab in tabs) Add(tab); }
        protected override void InsertItem(int index, UltraTab item) { base.InsertItem(index, item); owner.ShowTabs(); }
    }

    public class SelectedTabChangingEventArgs : CancelEventArgs
    {
        public SelectedTabChangingEventArgs(UltraTab tab) { Tab = tab; }
        public UltraTab Tab { get; }
    }

    public class UltraTabControl : TabControl, ISupportInitialize
    {
        UltraTabSharedControlsPage sharedControlsPage;
        public UltraTabControl() { Tabs = new UltraTabsCollection(this); }
        public UltraTabsCollection Tabs { get; }
        public event EventHandler<SelectedTabChangingEventArgs> SelectedTabChanging;

        public UltraTabSharedControlsPage SharedControlsPage
        {
            get { return sharedControlsPage; }
            set { sharedControlsPage = value; TabPages.Remove(value); }
        }

        /// <summary>Shows the tabs' pages as the tab pages, in the order of Tabs.</summary>
        internal void ShowTabs()
        {
            var pages = Tabs.Where(t => t.TabPage != null).Select(t => (TabPage)t.TabPage).ToArray();
            if (TabPages.Cast<TabPage>().SequenceEqual(pages)) return;
            TabPages.Clear();
            TabPages.AddRange(pages);
        }

        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            base.OnSelecting(e);
            var page = e.TabPage as UltraTabPageControl;
            if (e.Cancel || page?.Tab == null) return;
            var args = new SelectedTabChangingEventArgs(page.Tab);
            SelectedTabChanging?.Invoke(this, args);
            e.Cancel = args.Cancel;
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
