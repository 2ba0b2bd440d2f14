// Stand-in for DevExpress.XtraBars (bar manager, bars, items and links, popup menus) and its Docking,
// Alerter and Helpers parts, on WinForms tool strips: each link of an item becomes a ToolStripItem that
// follows the item's caption, glyph, Enabled and Visibility and raises the item's ItemClick.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarButtonStyle { Default, Check, DropDown, CheckDropDown }
    public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
    public enum BarItemLinkAlignment { Default, Left, Right }
    public enum BarStaticItemSize { None, Content, Spring }
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    public enum MenuDrawMode { Default, SmallImagesText, LargeImagesText, LargeImagesTextDescription }

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class BarItemAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
    }

    public class BarItem : Component
    {
        string caption;
        Image glyph, largeGlyph;
        bool enabled = true;
        BarItemVisibility visibility;
        readonly List<ToolStripItem> views = new List<ToolStripItem>();
        public event ItemClickEventHandler ItemClick;
        internal event EventHandler VisibilityChanged;
        public string Name { get; set; }
        public int Id { get; set; }
        public object Tag { get; set; }
        public BarManager Manager { get; set; }
        /// <summary>
        /// These are only stored, so neither appearance reaches the tool strip items. DevExpress
        /// paints normal and disabled links with them.
        /// </summary>
        public BarItemAppearances ItemAppearance { get; } = new BarItemAppearances();
        public Ribbon.RibbonItemStyles RibbonStyle { get; set; }
        /// <summary>
        /// PaintStyle and Alignment are only stored, so every link shows caption and glyph together
        /// in link order. DevExpress uses PaintStyle to choose caption, glyph or both, and
        /// Alignment to put a link at the right end of a bar.
        /// </summary>
        public BarItemPaintStyle PaintStyle { get; set; }
        public BarItemLinkAlignment Alignment { get; set; }
        public int Width { get; set; }
        public string Caption { get => caption; set { caption = value; Update(); } }
        public Image Glyph { get => glyph; set { glyph = value; Update(); } }
        public Image LargeGlyph { get => largeGlyph; set { largeGlyph = value; Update(); } }
        public bool Enabled { get => enabled; set { enabled = value; Update(); } }
        public BarItemVisibility Visibility { get => visibility; set { visibility = value; Update(); VisibilityChanged?.Invoke(this, EventArgs.Empty); } }

        internal virtual void PerformClick() { if (enabled) ItemClick?.Invoke(this, new ItemClickEventArgs(this)); }

        protected virtual ToolStripItem CreateView()
        {
            var v = new ToolStripMenuItem { TextImageRelation = TextImageRelation.ImageAboveText };
            v.Click += (s, e) => PerformClick();
            return v;
        }

        internal virtual void AddViews(ToolStripItemCollection target)
        {
            var v = CreateView();
            views.Add(v);
            Show(v);
            target.Add(v);
        }

        protected void Update()
        {
            views.RemoveAll(v => v.IsDisposed);
            foreach (var v in views) Show(v);
        }

        protected virtual void Show(ToolStripItem v)
        {
            if (!(v is ToolStripControlHost)) { v.Text = caption; v.Image = (RibbonStyle & Ribbon.RibbonItemStyles.Large) != 0 ? largeGlyph ?? glyph : glyph ?? largeGlyph; v.ImageScaling = ToolStripItemImageScaling.None; }
            v.Enabled = enabled;
            v.Visible = visibility != BarItemVisibility.Never && visibility != BarItemVisibility.OnlyInCustomizing;
        }

        internal static void Fill(ToolStripItemCollection target, IEnumerable<BarItemLink> links)
        {
            for (int i = target.Count - 1; i >= 0; i--) target[i].Dispose();
            foreach (var l in links)
            {
                if (l.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
                l.Item.AddViews(target);
            }
        }
    }

    public class BarBaseButtonItem : BarItem { }

    public class BarButtonItem : BarBaseButtonItem
    {
        public BarButtonItem() { }
        public BarButtonItem(BarManager manager, string caption) { Manager = manager; Caption = caption; manager?.Items.Add(this); }
        public BarButtonStyle ButtonStyle { get; set; }
        public PopupMenu DropDownControl { get; set; }
        public bool ActAsDropDown { get; set; }

        // One that acts as a drop-down is a menu item whose list opens with the mouse, in a collapsed group's
        // menu too; another is a split button whose button part clicks the item, and whose list opens in a
        // menu as the mouse comes on it, as a submenu's does (a click there closed the menu).
        protected override ToolStripItem CreateView()
        {
            // Only the DropDown style with a DropDownControl gets a drop-down view. The Check and
            // CheckDropDown styles give a plain clickable item that keeps no pressed state,
            // whereas DevExpress keeps such a button down after a click.
            if (ButtonStyle != BarButtonStyle.DropDown || DropDownControl == null) return base.CreateView();
            ToolStripDropDownItem v = ActAsDropDown ? new ToolStripMenuItem() : (ToolStripDropDownItem)new ToolStripSplitButton();
            v.TextImageRelation = TextImageRelation.ImageAboveText;
            v.DropDownItems.Add(new ToolStripSeparator());
            v.DropDownOpening += (s, e) => DropDownControl.FillMenu(v.DropDownItems);
            if (v is ToolStripSplitButton split)
            {
                split.ButtonClick += (s, e) => PerformClick();
                split.MouseEnter += (s, e) => { if (split.Owner is ToolStripDropDown) split.ShowDropDown(); };
            }
            return v;
        }
    }

    public class BarCheckItem : BarBaseButtonItem
    {
        bool isChecked;
        public event ItemClickEventHandler CheckedChanged;
        public bool Checked { get => isChecked; set { if (isChecked == value) return; isChecked = value; Update(); CheckedChanged?.Invoke(this, new ItemClickEventArgs(this)); } }
        internal override void PerformClick() { if (Enabled) Checked = !Checked; base.PerformClick(); }
        protected override void Show(ToolStripItem v) { base.Show(v); ((ToolStripMenuItem)v).Checked = isChecked; }
    }

    public class BarStaticItem : BarItem
    {
        public StringAlignment TextAlignment { get; set; }
        /// <summary>
        /// This is only stored, so Spring does not stretch the label over the free width of the bar
        /// as it does in DevExpress.
        /// </summary>
        public BarStaticItemSize AutoSize { get; set; }
        protected override ToolStripItem CreateView() => new ToolStripLabel();
    }

    public class BarEditItem : BarItem
    {
        object editValue;
        public event EventHandler EditValueChanged;
        public RepositoryItem Edit { get; set; }

        public object EditValue
        {
            get => editValue;
            set
            {
                if (Equals(editValue, value)) return;
                editValue = value;
                Update();
                EditValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        internal override void AddViews(ToolStripItemCollection target)
        {
            if (!string.IsNullOrEmpty(Caption)) target.Add(new ToolStripLabel(Caption));
            base.AddViews(target);
        }

        protected override ToolStripItem CreateView()
        {
            var ed = Edit?.CreateEditor() ?? new TextEdit();
            ed.Width = Width > 0 ? Width : 100;
            ed.EditValue = editValue;
            ed.EditValueChanged += (s, e) => EditValue = ed.EditValue;
            var v = new EditHost(ed);
            GC.SuppressFinalize(v);
            return v;
        }

        protected override void Show(ToolStripItem v)
        {
            base.Show(v);
            ((BaseEdit)((ToolStripControlHost)v).Control).EditValue = editValue;
        }
    }

    /// <summary>Hosts an editor in a tool strip. Mono's drop-down sees a key before the control in it
    /// does: while the editor has the focus, Enter is the editor's, not a click on the item.</summary>
    sealed class EditHost : ToolStripControlHost
    {
        internal EditHost(Control c) : base(c) { }
        protected override bool ProcessDialogKey(Keys keyData) => !Control.ContainsFocus && base.ProcessDialogKey(keyData);
    }

    public abstract class BarLinksHolder : BarItem
    {
        protected BarLinksHolder() { LinksPersistInfo = new LinksInfo(ItemLinks); }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public LinksInfo LinksPersistInfo { get; }
    }

    public class BarCustomContainerItem : BarLinksHolder
    {
        public event EventHandler Popup;

        protected override ToolStripItem CreateView()
        {
            var v = new ToolStripMenuItem { TextImageRelation = TextImageRelation.ImageAboveText };
            v.DropDownItems.Add(new ToolStripSeparator());
            v.DropDownOpening += (s, e) =>
            {
                Popup?.Invoke(this, EventArgs.Empty);
                Fill(v.DropDownItems, ItemLinks);
            };
            return v;
        }
    }

    public class BarSubItem : BarCustomContainerItem { }

    public class BarItemLink
    {
        internal BarItemLink(BarItem item) { Item = item; }
        public BarItem Item { get; }
        public bool BeginGroup { get; set; }
    }

    public class BarItemLinkCollection : Collection<BarItemLink>
    {
        internal event EventHandler Changed;
        public BarItemLink Add(BarItem item) { var l = new BarItemLink(item); Add(l); return l; }
        public BarItemLink Add(BarItem item, bool beginGroup) { var l = Add(item); l.BeginGroup = beginGroup; return l; }
        public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, BarItemLink item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        public bool BeginGroup { get; }
    }

    public class LinksInfo
    {
        readonly BarItemLinkCollection links;
        internal LinksInfo(BarItemLinkCollection links) { this.links = links; }
        public void AddRange(LinkPersistInfo[] infos) { foreach (var i in infos) links.Add(i.Item, i.BeginGroup); }
    }

    public class BarItems : Collection<BarItem>
    {
        readonly BarManager manager;
        internal BarItems(BarManager manager) { this.manager = manager; }
        public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
        public BarCheckItem CreateCheckItem(string caption, bool check) { var i = new BarCheckItem { Caption = caption, Checked = check }; Add(i); return i; }
        protected override void InsertItem(int index, BarItem item) { base.InsertItem(index, item); if (manager != null) item.Manager = manager; }
    }

    public class BarOptions
    {
        public bool MultiLine { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public class Bar
    {
        public Bar() { LinksPersistInfo = new LinksInfo(ItemLinks); }
        public string BarName { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public BarOptions OptionsBar { get; } = new BarOptions();
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public LinksInfo LinksPersistInfo { get; }
    }

    public class Bars : Collection<Bar>
    {
        public void AddRange(Bar[] bars) { foreach (var b in bars) Add(b); }
    }

    public class BarDockControl : Control
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// The control is always zero-sized, because bars go straight onto the form as tool strips.
        /// In DevExpress these controls size themselves to hold the bars docked on their side.
        /// </summary>
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified) => base.SetBoundsCore(x, y, 0, 0, specified);
    }

    public class BarDockControls : Collection<BarDockControl> { }

    public class BarManager : Component, ISupportInitialize
    {
        Control form;
        public BarManager() { Items = new BarItems(this); }
        public BarManager(IContainer container) : this() { container?.Add(this); }
        public BarItems Items { get; }
        public Bars Bars { get; } = new Bars();
        public BarDockControls DockControls { get; } = new BarDockControls();
        public Bar MainMenu { get; set; }
        public int MaxItemId { get; set; }
        public Control Form { get => form; set { form = value; if (value != null) value.HandleCreated += (s, e) => ShowBars(); } }
        public void ForceLinkCreate() { }
        public void BeginInit() { }
        public void EndInit() { }

        void ShowBars()
        {
            foreach (var b in Bars)
            {
                var strip = b == MainMenu ? new MenuStrip() : new ToolStrip();
                // Only the dock side is read. None and Standalone also dock at the top, and
                // DockRow, DockCol and OptionsBar are unused. DevExpress orders bars by row and
                // column and can float them.
                strip.Dock = b.DockStyle == BarDockStyle.Bottom ? DockStyle.Bottom : b.DockStyle == BarDockStyle.Left ? DockStyle.Left : b.DockStyle == BarDockStyle.Right ? DockStyle.Right : DockStyle.Top;
                BarItem.Fill(strip.Items, b.ItemLinks);
                form.Controls.Add(strip);
            }
        }
    }

    public class PopupMenu : Component, IDXDropDownControl, ISupportInitialize
    {
        public PopupMenu() { LinksPersistInfo = new LinksInfo(ItemLinks); }
        public PopupMenu(IContainer container) : this() { container?.Add(this); }
        public PopupMenu(BarManager manager) : this() { Manager = manager; }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
        public Ribbon.RibbonControl Ribbon { get; set; }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public LinksInfo LinksPersistInfo { get; }
        public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
        public void BeginInit() { }
        public void EndInit() { }

        internal void FillMenu(ToolStripItemCollection target) { BarItem.Fill(target, ItemLinks); }

        ContextMenuStrip CreateMenu() { var m = new ContextMenuStrip(); FillMenu(m.Items); return m; }
        public void ShowPopup(Point screenPoint) { CreateMenu().Show(screenPoint); }
        public void Show(Control control, Point location) { CreateMenu().Show(control, location); }
    }
}

namespace DevExpress.XtraBars.Docking
{
    /// <summary>
    /// This holds no panels and docks nothing, unlike the DevExpress dock manager, which hosts and
    /// arranges dock panels.
    /// </summary>
    public class DockManager : Component, ISupportInitialize
    {
        public DockManager(IContainer container) { container?.Add(this); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Alerter
{
    public class AlertControl : Component
    {
        public AlertControl(IContainer container) { container?.Add(this); }

        public void Show(Form owner, string caption, string text)
        {
            var f = new Form { Text = caption, FormBorderStyle = FormBorderStyle.FixedToolWindow, ShowInTaskbar = false, TopMost = true, StartPosition = FormStartPosition.Manual, Size = new Size(320, 140) };
            f.Controls.Add(new Label { Text = text, Dock = DockStyle.Fill, Padding = new System.Windows.Forms.Padding(6) });
            var area = Screen.FromControl(owner ?? (Control)f).WorkingArea;
            f.Location = new Point(area.Right - f.Width, area.Bottom - f.Height);
            var t = new Timer { Interval = 6000 };
            t.Tick += (s, e) => { t.Dispose(); f.Close(); };
            t.Start();
            f.Show(owner);
        }
    }
}

namespace DevExpress.XtraBars.Helpers
{
    public static class SkinHelper
    {
        public static void InitSkinPopupMenu(BarLinksHolder holder)
        {
            foreach (var s in DevExpress.Skins.SkinManager.Default.Skins)
            {
                var i = new BarButtonItem { Caption = s.SkinName };
                i.ItemClick += (o, e) => DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(e.Item.Caption);
                holder.ItemLinks.Add(i);
            }
        }
    }
}
