// Stand-in for DevExpress.XtraBars.Ribbon (ribbon form, ribbon control, pages, page groups, application
// menu, status bar, galleries): the ribbon shows its pages as tabs, each page group as a captioned box
// holding a tool strip of its item links (collapsed into a drop-down button when the page is too narrow);
// the status bar is a StatusStrip of its links.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars.Ribbon
{
    [Flags] public enum RibbonItemStyles { Default = 0, Large = 1, SmallWithText = 2, SmallWithoutText = 4, All = 7 }
    public enum RibbonQuickAccessToolbarLocation { Default, Above, Below, Hidden }

    public class RibbonForm : XtraForm
    {
        // The main window keeps its designed size (its ribbon and panes are docked in it): Mono's wider
        // stand-in font would scale it past the screen; the controls in it are scaled as usual.
        protected override void ScaleControl(SizeF factor, BoundsSpecified specified) { base.ScaleControl(new SizeF(1, 1), specified); }
    }

    public class RibbonPageGroup : Component
    {
        bool visible = true;
        internal RibbonPage Page;
        // The group lays itself out again when its links or an item's visibility change.
        public RibbonPageGroup()
        {
            ItemLinks.Changed += (s, e) =>
            {
                foreach (var l in ItemLinks) { l.Item.VisibilityChanged -= Relayout; l.Item.VisibilityChanged += Relayout; }
                Page?.Build();
            };
        }
        void Relayout(object sender, EventArgs e) => Page?.Build();
        public string Name { get; set; }
        public string Text { get; set; }
        /// <summary>
        /// This is ignored, because Build collapses any group that does not fit. DevExpress keeps a
        /// group whose AllowMinimize is false at full size.
        /// </summary>
        public bool AllowMinimize { get; set; }
        public bool AllowTextClipping { get; set; }
        /// <summary>
        /// This is only stored and no caption button is drawn. DevExpress shows a small button in
        /// the group caption when it is set.
        /// </summary>
        public bool ShowCaptionButton { get; set; }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public bool Visible { get => visible; set { visible = value; Page?.Build(); } }
    }

    public class RibbonPageGroupCollection : Collection<RibbonPageGroup>
    {
        readonly RibbonPage page;
        internal RibbonPageGroupCollection(RibbonPage page) { this.page = page; }
        public void AddRange(RibbonPageGroup[] groups) { foreach (var g in groups) Add(g); }
        protected override void InsertItem(int index, RibbonPageGroup item) { base.InsertItem(index, item); item.Page = page; page.Build(); }
    }

    public class RibbonPage : Component
    {
        TabPage tab;
        int builtWidth;
        public RibbonPage() { Groups = new RibbonPageGroupCollection(this); }
        public string Name { get; set; }
        public string Text { get; set; }
        public RibbonPageGroupCollection Groups { get; }

        internal TabPage Tab
        {
            get => tab;
            set { tab = value; tab.SizeChanged += (s, e) => { if (tab.ClientSize.Width != builtWidth) Build(); }; }
        }

        // A page too narrow for its groups shows them, from the last one back, each as one drop-down
        // button of its caption that opens the group's items, as the ribbon collapses groups.
        internal void Build()
        {
            if (Tab == null) return;
            Tab.Text = Text;
            builtWidth = Tab.ClientSize.Width;
            Tab.SuspendLayout();
            for (int i = Tab.Controls.Count - 1; i >= 0; i--) Tab.Controls[i].Dispose();
            var full = Groups.Where(g => g.Visible).Select(g => MakeBox(g, false)).ToList();
            var boxes = full.ToList();
            for (int i = boxes.Count - 1; i >= 0 && builtWidth > 0 && boxes.Sum(b => b.Width) > builtWidth; i--)
                boxes[i] = MakeBox((RibbonPageGroup)full[i].Tag, true);
            // A group collapsed before a wider one to its left was collapsed too opens again if it now fits.
            for (int i = 0; i < boxes.Count; i++)
                if (boxes[i] != full[i] && boxes.Sum(b => b.Width) - boxes[i].Width + full[i].Width <= builtWidth) { boxes[i].Dispose(); boxes[i] = full[i]; }
            foreach (var box in full.Except(boxes)) box.Dispose();
            // Groups that still don't fit scroll, as the ribbon scrolls a page too narrow for its groups.
            Tab.AutoScroll = builtWidth > 0 && boxes.Sum(b => b.Width) > builtWidth;
            Tab.AutoScrollMinSize = new Size(Tab.AutoScroll ? boxes.Sum(b => b.Width) : 0, 0);
            foreach (var box in boxes) { Tab.Controls.Add(box); box.BringToFront(); }
            Tab.ResumeLayout();
        }

        GroupBox MakeBox(RibbonPageGroup g, bool collapsed)
        {
            var strip = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden, CanOverflow = false, Font = Tab.Font };
            if (collapsed)
            {
                var button = new ToolStripDropDownButton(g.Text) { Name = g.Name, TextImageRelation = TextImageRelation.ImageAboveText };
                BarItem.Fill(button.DropDownItems, g.ItemLinks);
                strip.Items.Add(button);
            }
            else BarItem.Fill(strip.Items, g.ItemLinks);
            var box = new GroupBox { Text = g.Text, Name = g.Name, Tag = g, Dock = DockStyle.Left, Width = Math.Max(strip.PreferredSize.Width, TextRenderer.MeasureText(g.Text ?? "", Tab.Font).Width) + 12 };
            box.Controls.Add(strip);
            return box;
        }
    }

    public class RibbonPageCollection : Collection<RibbonPage>
    {
        public void AddRange(RibbonPage[] pages) { foreach (var p in pages) Add(p); }
    }

    public class RibbonControl : Control, ISupportInitialize
    {
        readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };
        readonly ToolStrip header = new ToolStrip { Dock = DockStyle.Top, GripStyle = ToolStripGripStyle.Hidden };
        bool built;

        public RibbonControl()
        {
            Items = new BarItems(null);
            Dock = DockStyle.Top;
            Controls.Add(tabs);
            Controls.Add(header);
            Items.Add(ExpandCollapseItem);
        }

        public BarItems Items { get; }
        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public BarItemLinkCollection PageHeaderItemLinks { get; } = new BarItemLinkCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        /// <summary>
        /// The item is never shown, so the ribbon can't be minimized here. DevExpress uses this
        /// item as the button that minimizes and restores the ribbon.
        /// </summary>
        public BarButtonItem ExpandCollapseItem { get; } = new BarButtonItem { Visibility = BarItemVisibility.Never };
        public PopupMenu ApplicationButtonDropDownControl { get; set; }
        public string ApplicationButtonText { get; set; }
        public Image ApplicationIcon { get; set; }
        public bool AutoSizeItems { get; set; }
        public int MaxItemId { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
        /// <summary>
        /// This is only stored and no quick access toolbar is shown. DevExpress places one above or
        /// below the ribbon according to this value.
        /// </summary>
        public RibbonQuickAccessToolbarLocation ToolbarLocation { get; set; }
        public bool TransparentEditors { get; set; }

        public RibbonPage SelectedPage
        {
            get { foreach (var p in Pages) if (p.Tab != null && p.Tab == tabs.SelectedTab) return p; return null; }
            set { ForceInitialize(); if (value?.Tab != null) tabs.SelectedTab = value.Tab; }
        }

        public void BeginInit() { }
        public void EndInit() { }

        public void ForceInitialize()
        {
            if (built) return;
            built = true;
            BarItem.Fill(header.Items, PageHeaderItemLinks);
            if (ApplicationButtonDropDownControl != null)
            {
                // The application button: its icon and its text, "Menu" when it has none, in colour so that it is seen.
                var app = new ToolStripDropDownButton(string.IsNullOrEmpty(ApplicationButtonText) ? "Menu" : ApplicationButtonText, ApplicationIcon)
                    { Name = "ApplicationButton", ShowDropDownArrow = false, ImageScaling = ToolStripItemImageScaling.None, BackColor = SystemColors.Highlight, ForeColor = SystemColors.HighlightText };
                app.DropDownItems.Add(new ToolStripSeparator());
                app.DropDownOpening += (s, e) => ApplicationButtonDropDownControl.FillMenu(app.DropDownItems);
                header.Items.Insert(0, app);
            }
            foreach (var p in Pages)
            {
                p.Tab = new TabPage(p.Text ?? "") { Name = p.Name };
                tabs.TabPages.Add(p.Tab);
                p.Build();
            }
            StatusBar?.ShowLinks();
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); ForceInitialize(); }
    }

    public class ApplicationMenu : PopupMenu
    {
        public ApplicationMenu(IContainer container) : base(container) { }
        public MenuDrawMode MenuDrawMode { get; set; }
    }

    public class RibbonStatusBar : StatusStrip
    {
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public RibbonControl Ribbon { get; set; }
        internal void ShowLinks() { BarItem.Fill(Items, ItemLinks); }
        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); if (Items.Count == 0) ShowLinks(); }
    }

    public class GalleryItem
    {
        public string Caption { get; set; }
        public string Description { get; set; }
        public string Hint { get; set; }
        public Image Image { get; set; }
        public Image HoverImage { get; set; }
        public object Tag { get; set; }
        internal GalleryItem Copy() => (GalleryItem)MemberwiseClone();
    }

    public class GalleryItemCollection : Collection<GalleryItem> { }

    public class GalleryItemGroup
    {
        public string Caption { get; set; }
        public bool Visible { get; set; } = true;
        public GalleryItemCollection Items { get; } = new GalleryItemCollection();
    }

    public class GalleryItemGroupCollection : Collection<GalleryItemGroup>
    {
        public void AddRange(GalleryItemGroup[] groups) { foreach (var g in groups) Add(g); }
    }

    public class GalleryItemClickEventArgs : EventArgs
    {
        public GalleryItemClickEventArgs(GalleryItem item) { Item = item; }
        public GalleryItem Item { get; }
    }

    public delegate void GalleryItemClickEventHandler(object sender, GalleryItemClickEventArgs e);

    public class BaseGallery
    {
        public GalleryItemGroupCollection Groups { get; } = new GalleryItemGroupCollection();
        public bool AllowFilter { get; set; }
        public bool AllowHoverImages { get; set; }
        public bool ShowGroupCaption { get; set; }
        public bool ShowItemText { get; set; }
        public int ColumnCount { get; set; }
        public Size ImageSize { get; set; }

        public void CreateFrom(BaseGallery gallery)
        {
            Groups.Clear();
            foreach (var g in gallery.Groups)
            {
                var c = new GalleryItemGroup { Caption = g.Caption, Visible = g.Visible };
                foreach (var i in g.Items) c.Items.Add(i.Copy());
                Groups.Add(c);
            }
        }
    }

    public class InRibbonGallery : BaseGallery
    {
        public bool DrawImageBackground { get; set; }
        public bool FixedHoverImageSize { get; set; }
        public int RowCount { get; set; }
    }

    public class InplaceGalleryEventArgs : EventArgs
    {
        public BaseGallery PopupGallery { get; } = new BaseGallery();
    }

    public delegate void InplaceGalleryEventHandler(object sender, InplaceGalleryEventArgs e);
}

namespace DevExpress.XtraBars
{
    public class RibbonGalleryBarItem : BarItem
    {
        public InRibbonGallery Gallery { get; } = new InRibbonGallery();
        public new event GalleryItemClickEventHandler ItemClick;
        public event InplaceGalleryEventHandler GalleryInitDropDownGallery;

        /// <summary>
        /// The gallery appears only as a drop-down button. Its list of menu items is rebuilt on
        /// each opening, one item per visible gallery item, with its image and caption. DevExpress
        /// shows the items inside the ribbon in rows and columns, so RowCount, ColumnCount,
        /// ImageSize and hover images go unused here.
        /// </summary>
        protected override ToolStripItem CreateView()
        {
            var v = new ToolStripDropDownButton { TextImageRelation = TextImageRelation.ImageAboveText };
            v.DropDownItems.Add(new ToolStripSeparator());
            v.DropDownOpening += (s, e) =>
            {
                BaseGallery gallery = Gallery;
                if (GalleryInitDropDownGallery != null) { var a = new InplaceGalleryEventArgs(); GalleryInitDropDownGallery(this, a); gallery = a.PopupGallery; }
                v.DropDownItems.Clear();
                foreach (var g in gallery.Groups)
                {
                    if (!g.Visible) continue;
                    if (gallery.ShowGroupCaption) v.DropDownItems.Add(new ToolStripLabel(g.Caption));
                    foreach (var i in g.Items)
                    {
                        var item = i;
                        v.DropDownItems.Add(new ToolStripMenuItem(i.Caption, i.Image, (o, a) => ItemClick?.Invoke(this, new GalleryItemClickEventArgs(item))) { ToolTipText = i.Hint ?? i.Description });
                    }
                }
            };
            return v;
        }
    }
}
