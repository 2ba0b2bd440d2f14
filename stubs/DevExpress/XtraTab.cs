// Stand-in for DevExpress.XtraTab: the tab control and its pages on a WinForms TabControl; a page
// that is not PageVisible is taken out of the TabControl and put back at its place when shown. Left headers
// stand in one column, each as long as its caption, drawn here (Mono wraps them into columns and cuts them);
// when they don't fit, two arrows at the column's foot scroll it.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    /// <summary>
    /// Pages hidden through PageVisible stay in TabPages, in their order, while only the visible
    /// ones are held by the WinForms control, and a hidden page that is selected is kept pending
    /// and selected once it is shown. SelectedPageChanged's arguments give only the new page,
    /// unlike DevExpress, whose TabPageChangedEventArgs also gives PrevPage.
    /// </summary>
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
        /// <summary>
        /// Kept but never drawn in this stub, as is Appearance.Header, unlike DevExpress, which
        /// shows the page's image and header appearance in its header.
        /// </summary>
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
        int first; // the first left header shown
        public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }
        public void BeginInit() { }
        public void EndInit() { }
        public new XtraTabPageCollection TabPages { get; }
        public event TabPageChangedEventHandler SelectedPageChanged;
        public TabHeaderLocation HeaderLocation { get => (TabHeaderLocation)Alignment; set { Alignment = (TabAlignment)value; SetStyle(ControlStyles.UserPaint, Column); } }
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
            Keep();
            RaiseChanged();
        }

        protected override void OnSelectedIndexChanged(EventArgs e) { Keep(); base.OnSelectedIndexChanged(e); RaiseChanged(); }

        bool Column => Alignment == TabAlignment.Left;
        int ColumnWidth => Font.Height + 8;
        int Length(int i) => TextRenderer.MeasureText(base.TabPages[i].Text, Font).Width + 12;
        int Top(int index) { int y = 0; for (int i = 0; i < index; i++) y += Length(i); return y; }
        int Foot => Top(TabCount) > Height ? Height - 2 * ColumnWidth : Height; // where the headers end
        Rectangle Arrow(bool down) => new Rectangle(0, Height - (down ? 1 : 2) * ColumnWidth, ColumnWidth, ColumnWidth);
        bool Shown(Rectangle header) => header.Top >= 0 && header.Bottom <= Foot; // whole, between the arrows and the top
        bool CanScrollDown => TabCount > 0 && GetTabRect(TabCount - 1).Bottom > Foot;

        public override Rectangle DisplayRectangle => Column ? new Rectangle(ColumnWidth + 1, 1, Math.Max(0, Width - ColumnWidth - 2), Math.Max(0, Height - 2)) : base.DisplayRectangle;

        public new Rectangle GetTabRect(int index) => Column ? new Rectangle(0, Top(index) - Top(first), ColumnWidth, Length(index)) : base.GetTabRect(index);

        // The column scrolled to keep the selected header in view, and no room left empty below the last.
        void Keep()
        {
            if (!Column) return;
            first = Math.Max(0, Math.Min(first, SelectedIndex));
            while (first < SelectedIndex && GetTabRect(SelectedIndex).Bottom > Foot) first++;
            while (first > 0 && GetTabRect(TabCount - 1).Bottom + Length(first - 1) <= Foot) first--;
            Invalidate();
        }

        protected override void OnSizeChanged(EventArgs e) { Keep(); base.OnSizeChanged(e); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (!Column) return;
            var g = e.Graphics;
            ControlPaint.DrawBorder(g, Rectangle.Inflate(DisplayRectangle, 1, 1), SystemColors.ControlDark, ButtonBorderStyle.Solid);
            using (var f = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                for (int i = 0; i < TabCount; i++)
                {
                    var r = GetTabRect(i);
                    if (!Shown(r)) continue;
                    g.FillRectangle(i == SelectedIndex ? SystemBrushes.Window : SystemBrushes.Control, r);
                    g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width, r.Height - 1);
                    var t = g.Save();
                    g.TranslateTransform(r.X, r.Bottom);
                    g.RotateTransform(-90);
                    g.DrawString(base.TabPages[i].Text, Font, SystemBrushes.ControlText, new RectangleF(0, 0, r.Height, r.Width), f);
                    g.Restore(t);
                }
            if (Foot == Height) return;
            ControlPaint.DrawScrollButton(g, Arrow(false), ScrollButton.Up, first > 0 ? ButtonState.Normal : ButtonState.Inactive);
            ControlPaint.DrawScrollButton(g, Arrow(true), ScrollButton.Down, CanScrollDown ? ButtonState.Normal : ButtonState.Inactive);
        }

        // A click on a left header selects its page, one on an arrow scrolls the column (Mono's own handler, run by
        // the MouseDown event, would select by its wrapped headers).
        protected override void OnMouseDown(MouseEventArgs e)
        {
            if (!Column) { base.OnMouseDown(e); return; }
            if (Foot < Height && Arrow(false).Contains(e.Location)) first = Math.Max(0, first - 1);
            else if (Foot < Height && Arrow(true).Contains(e.Location)) first += CanScrollDown ? 1 : 0;
            else for (int i = 0; i < TabCount; i++) if (Shown(GetTabRect(i)) && GetTabRect(i).Contains(e.Location)) SelectedIndex = i;
            Invalidate();
        }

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
