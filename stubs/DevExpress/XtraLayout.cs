// Stand-in for DevExpress.XtraLayout: a LayoutControl (a Panel) that places each item's control at the
// item's designer bounds inside its groups, stretched to the layout control's size, paints captions and
// group frames, hides items that are not visible, and shows only the selected page of a tabbed group.
// Captions, buttons and one-line editors get the room their text needs (the font here is wider than the
// one the layout was designed with); grids and the like give it up. No customization.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }

    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize, AutoSizeInLayoutControl }

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        LayoutVisibility visibility;
        string text;
        internal LayoutGroup Parent;
        public string Name { get; set; }
        // A caption set from a worker is laid out at the next layout: Mono runs a worker's Invoke in place until the
        // form's handle is made (frm_calc_prgs starts its worker from HandleCreated), and a layout off the UI thread breaks.
        public virtual string Text { get => text; set { text = value; if (Owner?.UiThread == System.Threading.Thread.CurrentThread) Owner.PerformLayout(); } }
        public string CustomizationFormText { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        /// <summary>
        /// MinSize and MaxSize are stored but never read here; item sizes come only from the
        /// designed Size and the room that text needs.
        /// </summary>
        public Size MinSize { get; set; }
        public Size MaxSize { get; set; }
        public Size TextSize { get; set; }
        public virtual bool TextVisible { get; set; } = true;
        public Locations TextLocation { get; set; }
        public int TextToControlDistance { get; set; } = 5;
        public TextAlignModeItem TextAlignMode { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        public Utils.Padding Padding { get; set; } = new Utils.Padding(2, 2, 2, 2);
        /// <summary>
        /// Spacing is stored but not applied here, since Inner uses only Padding. In XtraLayout,
        /// spacing is added outside an item's padding.
        /// </summary>
        public Utils.Padding Spacing { get; set; }
        public bool AllowHotTrack { get; set; }
        public Image Image { get; set; }
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public LayoutVisibility Visibility { get => visibility; set { visibility = value; Owner?.PerformLayout(); } }
        public virtual LayoutControl Owner => Parent?.Owner;
        public void BeginInit() { }
        public void EndInit() { Owner?.PerformLayout(); }
        internal bool Shown => visibility != LayoutVisibility.Never && visibility != LayoutVisibility.OnlyInCustomization;

        internal virtual void Arrange(Rectangle r, bool shown, Graphics g)
        {
            if (g == null || !shown || !TextVisible || string.IsNullOrEmpty(Text) && Image == null) return;
            var cap = CaptionBounds(r);
            if (Image != null) { g.DrawImage(Image, cap.X, cap.Y + (cap.Height - Image.Height) / 2); cap.X += Image.Width + 2; cap.Width -= Image.Width + 2; }
            var a = AppearanceItemCaption;
            var h = a.TextOptions.HAlignment == HorzAlignment.Far ? TextFormatFlags.Right : a.TextOptions.HAlignment == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Left;
            TextRenderer.DrawText(g, Text, a.Options.UseFont ? a.Font : Owner.Font, cap, a.Options.UseForeColor ? a.ForeColor : Owner.ForeColor, h | TextFormatFlags.SingleLine | TextFormatFlags.VerticalCenter | TextFormatFlags.NoClipping);
        }

        internal Rectangle Inner(Rectangle r) => new Rectangle(r.X + Padding.Left, r.Y + Padding.Top, r.Width - Padding.Left - Padding.Right, r.Height - Padding.Top - Padding.Bottom);

        // The caption's bounds on screen.
        internal virtual Rectangle CaptionBounds(Rectangle r)
        {
            r = Inner(r);
            return Owner.Map(TextLocation == Locations.Top ? new Rectangle(r.X, r.Y, r.Width, TextSize.Height) : r);
        }

        internal int CaptionNeed => TextRenderer.MeasureText(Text ?? "", AppearanceItemCaption.Options.UseFont ? AppearanceItemCaption.Font : Owner.Font).Width + (Image != null ? Image.Width + 2 : 0);
    }

    public class EmptySpaceItem : LayoutControlItem // the program hands one where a LayoutControlItem is asked (frm_calc_prgs.ChangeText)
    {
        public EmptySpaceItem() { TextVisible = false; }
    }

    /// <summary>
    /// This splitter draws and does nothing. In XtraLayout, a splitter item lets the user drag it
    /// to resize the items beside it.
    /// </summary>
    public class SplitterItem : BaseLayoutItem
    {
        public SplitterItem() { TextVisible = false; }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        Control control;
        bool contentVisible = true;
        public bool ContentVisible { get => contentVisible; set { contentVisible = value; Owner?.PerformLayout(); } }

        public Control Control
        {
            get => control;
            set
            {
                var old = control;
                control = value;
                if (value != null && old != null && value.Parent == null) { value.Bounds = old.Bounds; old.Parent?.Controls.Add(value); }
                if (value != null && value.Parent == null) Owner?.Controls.Add(value);
                Owner?.PerformLayout();
            }
        }

        bool LeftCaption => TextVisible && TextLocation != Locations.Top && TextSize.Width > 0;

        // A caption on the left is as wide as its text needs, at least as designed.
        internal override Rectangle CaptionBounds(Rectangle r)
        {
            if (!LeftCaption) return base.CaptionBounds(r);
            var c = Owner.Map(new Rectangle(Inner(r).Location, new Size(TextSize.Width, Inner(r).Height)));
            c.Width = Math.Max(c.Width, Owner.CaptionWidth(this));
            return c;
        }

        // The room the item needs on screen: a button its text and image; a one-line editor or a label its
        // designed height, a button its text's too.
        internal Size Need(Rectangle r)
        {
            if (control == null) return Size.Empty;
            var text = control is ButtonBase ? control.GetPreferredSize(Size.Empty) + new Size(Padding.Left + Padding.Right, Padding.Top + Padding.Bottom) : Size.Empty;
            bool oneLine = control is ButtonBase || control is Label || control is CheckEdit || control is TextEdit && !(control is MemoEdit);
            return new Size(text.Width, oneLine ? Math.Max(r.Height, text.Height) : 0);
        }

        internal override void Arrange(Rectangle r, bool shown, Graphics g)
        {
            shown &= contentVisible;
            if (g != null) { base.Arrange(r, shown, g); return; }
            if (control == null) return;
            if (Owner.Measured != null) { if (shown) Owner.Measured.Add(Tuple.Create(this, r)); return; }
            control.Visible = shown;
            var c = Inner(r);
            int extra = 0;
            if (TextVisible && TextLocation == Locations.Top) { c.Y += TextSize.Height + TextToControlDistance; c.Height -= TextSize.Height + TextToControlDistance; }
            else if (LeftCaption)
            {
                extra = CaptionBounds(r).Width - Owner.Map(new Rectangle(c.Location, new Size(TextSize.Width, c.Height))).Width;
                c.X += TextSize.Width + TextToControlDistance; c.Width -= TextSize.Width + TextToControlDistance;
            }
            var b = Owner.Map(c);
            control.Bounds = new Rectangle(b.X + extra, b.Y, b.Width - extra, b.Height);
        }
    }

    public class LayoutGroupItemCollection : Collection<BaseLayoutItem>
    {
        readonly LayoutGroup owner;
        internal LayoutGroupItemCollection(LayoutGroup owner) { this.owner = owner; }
        public void AddRange(BaseLayoutItem[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, BaseLayoutItem item) { base.InsertItem(index, item); item.Parent = owner; owner.Owner?.PerformLayout(); }
    }

    public class OptionsItemText
    {
        /// <summary>
        /// No item reads this group-level distance here; each item uses its own
        /// TextToControlDistance. In XtraLayout, the group's setting applies to the items inside
        /// it.
        /// </summary>
        public int TextToControlDistance { get; set; }
    }

    public class LayoutGroup : BaseLayoutItem
    {
        internal LayoutControl RootOwner;
        public LayoutGroup() { Items = new LayoutGroupItemCollection(this); }
        public LayoutGroupItemCollection Items { get; }
        public override LayoutControl Owner => RootOwner ?? base.Owner;
        public bool GroupBordersVisible { get; set; } = true;
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public AppearanceObject AppearanceGroup { get; } = new AppearanceObject();
        /// <summary>
        /// No expand button is drawn here and a group cannot collapse. In XtraLayout, this shows a
        /// button in the group caption that collapses and expands the group.
        /// </summary>
        public bool ExpandButtonVisible { get; set; }
        /// <summary>
        /// The group caption image and its location are stored but never drawn here. Only the
        /// item-level Image is painted, in BaseLayoutItem.Arrange.
        /// </summary>
        public Image CaptionImage { get; set; }
        public GroupElementLocation CaptionImageLocation { get; set; }
        public OptionsItemText OptionsItemText { get; } = new OptionsItemText();

        internal virtual Rectangle Client(Rectangle r)
        {
            int right = 0, bottom = 0;
            foreach (var i in Items) { right = Math.Max(right, i.Location.X + i.Size.Width); bottom = Math.Max(bottom, i.Location.Y + i.Size.Height); }
            int left = Math.Max(0, (Size.Width - right) / 2);
            int top = GroupBordersVisible && !(Parent is TabbedGroup) ? Size.Height - bottom - left : left;
            return new Rectangle(r.X + left, r.Y + Math.Max(0, top), right, bottom);
        }

        internal override void Arrange(Rectangle r, bool shown, Graphics g)
        {
            var c = Client(r);
            if (g != null && shown && GroupBordersVisible && c.X > r.X)
            {
                var m = Owner.Map(r);
                ControlPaint.DrawBorder(g, m, SystemColors.ControlDark, ButtonBorderStyle.Solid);
                if (TextVisible && c.Y - r.Y > 6)
                {
                    var cap = new Rectangle(m.X + 1, m.Y + 1, m.Width - 2, Owner.Map(c).Y - m.Y - 2);
                    g.FillRectangle(SystemBrushes.ControlLight, cap);
                    TextRenderer.DrawText(g, Text, AppearanceGroup.Options.UseFont ? AppearanceGroup.Font : Owner.Font, cap, SystemColors.ControlText, TextFormatFlags.VerticalCenter | TextFormatFlags.SingleLine);
                }
            }
            ArrangeItems(c, shown, g);
        }

        internal virtual void ArrangeItems(Rectangle c, bool shown, Graphics g)
        {
            foreach (var i in Items) i.Arrange(new Rectangle(c.X + i.Location.X, c.Y + i.Location.Y, i.Size.Width, i.Size.Height), shown && i.Shown, g);
        }
    }

    public class LayoutControlGroup : LayoutGroup { }

    public class TabbedGroup : LayoutGroup
    {
        LayoutGroup selected;
        public TabbedGroup() { TextVisible = false; }
        public LayoutGroupItemCollection TabPages => Items;
        public DefaultBoolean ShowTabHeader { get; set; }
        public LayoutGroup SelectedTabPage { get => selected ?? (Items.Count > 0 ? (LayoutGroup)Items[0] : null); set { selected = value; Owner?.PerformLayout(); } }
        public int SelectedTabPageIndex { get => Items.IndexOf(SelectedTabPage); set => SelectedTabPage = (LayoutGroup)Items[value]; }
        int HeaderHeight => ShowTabHeader == DefaultBoolean.False ? 0 : 20;

        internal override Rectangle Client(Rectangle r)
        {
            var p = SelectedTabPage;
            if (p == null) return r;
            int left = Math.Max(0, (Size.Width - p.Size.Width) / 2);
            return new Rectangle(r.X + left, r.Y + Math.Max(HeaderHeight, Size.Height - p.Size.Height - left), p.Size.Width, p.Size.Height);
        }

        internal override void ArrangeItems(Rectangle c, bool shown, Graphics g)
        {
            int x = c.X;
            foreach (LayoutGroup p in Items)
            {
                if (g != null && shown && HeaderHeight > 0)
                {
                    var w = TextRenderer.MeasureText(p.Text ?? "", Owner.Font).Width + 12;
                    var h = Owner.Map(new Rectangle(x, c.Y - HeaderHeight, w, HeaderHeight));
                    Owner.TabHeaders[h] = p;
                    g.FillRectangle(p == SelectedTabPage ? SystemBrushes.Window : SystemBrushes.ControlLight, h);
                    g.DrawRectangle(SystemPens.ControlDark, h);
                    TextRenderer.DrawText(g, p.Text, Owner.Font, h, SystemColors.ControlText);
                    x += w;
                }
                p.ArrangeItems(p.Client(c), shown && p.Shown && p == SelectedTabPage, g);
            }
        }
    }

    public class TabbedControlGroup : TabbedGroup { }

    public class LayoutAppearanceCollection
    {
        public AppearanceObject DisabledLayoutGroupCaption { get; } = new AppearanceObject();
        public AppearanceObject DisabledLayoutItem { get; } = new AppearanceObject();
    }

    public class OptionsCustomizationForm
    {
        public Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; }
    }

    public class LayoutControl : Panel, ISupportInitialize
    {
        LayoutControlGroup root;
        bool arranging;
        double[] cutsX, posX, cutsY, posY;
        Dictionary<int, int> captionWidths = new Dictionary<int, int>();
        internal readonly System.Threading.Thread UiThread = System.Threading.Thread.CurrentThread;
        internal List<Tuple<LayoutControlItem, Rectangle>> Measured;
        internal readonly System.Collections.Generic.Dictionary<Rectangle, LayoutGroup> TabHeaders = new System.Collections.Generic.Dictionary<Rectangle, LayoutGroup>();
        public LayoutAppearanceCollection Appearance { get; } = new LayoutAppearanceCollection();
        public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();
        /// <summary>
        /// There is no customization menu in this stub, so this flag has no effect. In XtraLayout,
        /// it lets a right click at runtime open the layout's customization menu.
        /// </summary>
        public bool AllowCustomizationMenu { get; set; }
        public LayoutControlGroup Root { get => root; set { root = value; if (value != null) value.RootOwner = this; PerformLayout(); } }
        public void BeginUpdate() { SuspendLayout(); }
        public void EndUpdate() { ResumeLayout(true); }
        public void BeginInit() { }
        public void EndInit() { PerformLayout(); }

        Rectangle RootBounds => new Rectangle(root.Location, root.Size);

        // Design coordinates on screen: the design stretches to the control's size, but items that would get
        // less than they need keep what they need and the others share what is left.
        internal Rectangle Map(Rectangle r)
        {
            if (root.Size.Width == 0 || root.Size.Height == 0) return r;
            int x = Along(cutsX, posX, r.X, root.Size.Width, ClientSize.Width), y = Along(cutsY, posY, r.Y, root.Size.Height, ClientSize.Height);
            return new Rectangle(x, y, Along(cutsX, posX, r.Right, root.Size.Width, ClientSize.Width) - x, Along(cutsY, posY, r.Bottom, root.Size.Height, ClientSize.Height) - y);
        }

        static int Along(double[] cuts, double[] pos, int v, int length, int pixels)
        {
            if (cuts == null) return (int)Math.Round(v * (pixels / (double)length));
            int k = 1;
            while (k < cuts.Length - 1 && cuts[k] < v) k++;
            return (int)Math.Round(pos[k - 1] + (v - cuts[k - 1]) * (pos[k] - pos[k - 1]) / (cuts[k] - cuts[k - 1]));
        }

        // Cuts design 0..length at the spans' ends; a span (lo, hi, need) given less than its need at the
        // shared scale gets its need, the other stretches share what is left. Null when nothing needs more.
        static double[][] Axis(IEnumerable<Tuple<int, int, int>> spans, int length, int pixels)
        {
            var rigid = spans.Where(s => s.Item2 > s.Item1 && s.Item3 > 0).ToList();
            var cuts = rigid.SelectMany(s => new double[] { s.Item1, s.Item2 }).Concat(new double[] { 0, length }).Distinct().OrderBy(c => c).ToArray();
            var scale = new double[cuts.Length - 1];
            double free = pixels / (double)length;
            for (int count = -1; ;)
            {
                var need = rigid.Where(s => s.Item3 > (s.Item2 - s.Item1) * free).ToList();
                if (need.Count == count) break;
                count = need.Count;
                for (int k = 0; k < scale.Length; k++)
                    scale[k] = need.Where(s => s.Item1 <= cuts[k] && cuts[k + 1] <= s.Item2).Select(s => s.Item3 / (double)(s.Item2 - s.Item1)).DefaultIfEmpty(0).Max();
                double taken = 0, rest = 0;
                for (int k = 0; k < scale.Length; k++) if (scale[k] > 0) taken += scale[k] * (cuts[k + 1] - cuts[k]); else rest += cuts[k + 1] - cuts[k];
                if (count == 0 || rest == 0 || taken >= pixels) return null;
                free = (pixels - taken) / rest;
            }
            var pos = new double[cuts.Length];
            for (int k = 0; k < scale.Length; k++) pos[k + 1] = pos[k] + (cuts[k + 1] - cuts[k]) * (scale[k] > 0 ? scale[k] : free);
            return new[] { cuts, pos };
        }

        // A left caption's width: captions designed to one width share the widest one's need, an auto-sized
        // one its own, a custom-sized one none.
        internal int CaptionWidth(LayoutControlItem item)
        {
            if (item.TextAlignMode == TextAlignModeItem.CustomSize) return 0;
            if (item.TextAlignMode == TextAlignModeItem.AutoSize) return item.CaptionNeed;
            return captionWidths.TryGetValue(item.TextSize.Width, out var w) ? w : item.CaptionNeed;
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (root == null || arranging) return;
            arranging = true;
            try
            {
                Measured = new List<Tuple<LayoutControlItem, Rectangle>>();
                root.Arrange(RootBounds, root.Shown, null);
                var items = Measured;
                Measured = null;
                captionWidths = items.Select(t => t.Item1).Where(i => i.TextVisible && i.TextLocation != Locations.Top && i.TextAlignMode != TextAlignModeItem.CustomSize)
                    .GroupBy(i => i.TextSize.Width).ToDictionary(g => g.Key, g => g.Max(i => i.CaptionNeed));
                cutsX = cutsY = null;
                if (root.Size.Width > 0 && root.Size.Height > 0)
                {
                    var needs = items.Select(t => Tuple.Create(t.Item2, t.Item1.Need(t.Item2))).ToList();
                    var x = Axis(needs.Select(n => Tuple.Create(n.Item1.Left, n.Item1.Right, n.Item2.Width)), root.Size.Width, ClientSize.Width);
                    var y = Axis(needs.Select(n => Tuple.Create(n.Item1.Top, n.Item1.Bottom, n.Item2.Height)), root.Size.Height, ClientSize.Height);
                    cutsX = x?[0]; posX = x?[1]; cutsY = y?[0]; posY = y?[1];
                }
                root.Arrange(RootBounds, root.Shown, null);
            }
            finally { arranging = false; Measured = null; }
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            TabHeaders.Clear();
            root?.Arrange(RootBounds, root.Shown, e.Graphics);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            foreach (var h in TabHeaders)
                if (h.Key.Contains(e.Location) && h.Value.Parent is TabbedGroup t) t.SelectedTabPage = h.Value;
        }
    }
}
