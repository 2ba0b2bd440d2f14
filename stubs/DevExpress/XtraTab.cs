// Stand-in for DevExpress.XtraTab: the tab control and its pages on a WinForms TabControl; a page
// that is not PageVisible is taken out of the TabControl and put back at its place when shown.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum TabHeaderLocation { Top, Bottom, Left, Right }

    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
    }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage page) { Page = page; }
        public XtraTabPage Page { get; }
    }

    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public class XtraTabPage : TabPage
    {
        bool pageVisible = true;
        internal XtraTabControl Owner;
        public PageAppearance Appearance { get; } = new PageAppearance();
        public Image Image { get; set; }
        public bool PageVisible { get => pageVisible; set { pageVisible = value; Owner?.ShowPages(); } }
    }

    public class XtraTabPageCollection : Collection<XtraTabPage>
    {
        readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
        public void AddRange(XtraTabPage[] pages) { foreach (var p in pages) Add(p); }
        protected override void InsertItem(int index, XtraTabPage item) { base.InsertItem(index, item); item.Owner = owner; owner.ShowPages(); }
    }

    public class XtraTabControl : TabControl, System.ComponentModel.ISupportInitialize
    {
        XtraTabPage prev, pending;
        public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }
        public void BeginInit() { }
        public void EndInit() { }
        public new XtraTabPageCollection TabPages { get; }
        public event TabPageChangedEventHandler SelectedPageChanged;
        public TabHeaderLocation HeaderLocation { get => (TabHeaderLocation)Alignment; set => Alignment = (TabAlignment)value; }
        public XtraTabPage SelectedTabPage
        {
            get => SelectedTab as XtraTabPage;
            set { if (base.TabPages.Contains(value)) { SelectedTab = value; RaiseChanged(); } else pending = value; }
        }
        public int SelectedTabPageIndex { get => TabPages.IndexOf(SelectedTabPage); set => SelectedTabPage = TabPages[value]; }

        internal void ShowPages()
        {
            int i = 0;
            foreach (var p in TabPages)
            {
                if (!p.PageVisible) { base.TabPages.Remove(p); continue; }
                if (!base.TabPages.Contains(p)) base.TabPages.Insert(i, p);
                i++;
            }
            if (pending != null && base.TabPages.Contains(pending)) { prev = pending; SelectedTab = pending; pending = null; }
            RaiseChanged();
        }

        protected override void OnSelectedIndexChanged(EventArgs e) { base.OnSelectedIndexChanged(e); RaiseChanged(); }

        void RaiseChanged()
        {
            var page = SelectedTabPage;
            if (page == prev) return;
            var old = prev;
            prev = page;
            if (old != null) SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(page));
        }
    }
}
