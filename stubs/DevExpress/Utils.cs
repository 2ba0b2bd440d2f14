// Stand-in for DevExpress.Utils (appearance, formats, tooltips, image collections, menus): the
// types the program names, written from its calls, on plain System.Windows.Forms and System.Drawing.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum DefaultBoolean { True, False, Default }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum Locations { Default, Top, Bottom, Left, Right }
    public enum EditorShowMode { Default, MouseDown, MouseUp, Click, MouseDownFocused }
    public enum GroupElementLocation { Default, BeforeText, AfterText }
    public enum ToolTipIconType { None, Application, Asterisk, Error, Exclamation, Hand, Information, Question, Warning, WindLogo }

    /// <summary>How a value is shown: a .NET format string applied by type.</summary>
    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";
        public IFormatProvider Format { get; set; }

        /// <summary>The value as text: through Format (a custom formatter) and FormatString.</summary>
        public virtual string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            if (FormatType == FormatType.None) return Convert.ToString(value);
            var fs = FormatString ?? "";
            return string.Format(Format, fs.Contains("{") ? fs : fs.Length == 0 ? "{0}" : "{0:" + fs + "}", value);
        }
    }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseTextOptions { get; set; }
        public bool UseImage { get; set; }
    }

    public class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
    }

    /// <summary>Colours, font and text options of a painted element.</summary>
    public class AppearanceObject
    {
        Font font;
        Color foreColor, backColor;
        public event EventHandler Changed;
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
        public Font Font { get => font ?? Control.DefaultFont; set { font = value; Options.UseFont = value != null; OnChanged(); } }
        public Color ForeColor { get => foreColor; set { foreColor = value; Options.UseForeColor = !value.IsEmpty; OnChanged(); } }
        public Color BackColor { get => backColor; set { backColor = value; Options.UseBackColor = !value.IsEmpty; OnChanged(); } }
        /// <summary>
        /// This is only stored and nothing here paints a gradient. DevExpress uses this direction
        /// to blend BackColor into BackColor2, which this stub lacks.
        /// </summary>
        public LinearGradientMode GradientMode { get; set; }
        public Image Image { get; set; }

        protected void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public StringFormat GetStringFormat()
        {
            var sf = new StringFormat();
            sf.Alignment = TextOptions.HAlignment == HorzAlignment.Center ? StringAlignment.Center
                : TextOptions.HAlignment == HorzAlignment.Far ? StringAlignment.Far : StringAlignment.Near;
            // Text is always centred vertically, and Default and Near both give near alignment.
            // DevExpress TextOptions also carry vertical alignment, word wrap and trimming, which
            // this stub neither has nor applies.
            sf.LineAlignment = StringAlignment.Center;
            return sf;
        }

        /// <summary>Puts the colours and font that were set on a WinForms control.</summary>
        public void ApplyTo(Control c)
        {
            if (Options.UseFont && font != null) c.Font = font;
            if (Options.UseForeColor && !foreColor.IsEmpty) c.ForeColor = foreColor;
            if (Options.UseBackColor && !backColor.IsEmpty) c.BackColor = backColor;
        }
    }

    public class SerializableAppearanceObject : AppearanceObject { }

    public class ToolTipItem
    {
        public string Text { get; set; }
        public int LeftIndent { get; set; }
        public Image Image { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class ToolTipTitleItem : ToolTipItem { }

    public class ToolTipItemCollection : List<ToolTipItem> { }

    public class SuperToolTip
    {
        public ToolTipItemCollection Items { get; } = new ToolTipItemCollection();
        public bool FixedTooltipWidth { get; set; }
        /// <summary>
        /// FixedTooltipWidth and MaxWidth are only stored, since the tooltip is reduced to plain
        /// text. DevExpress wraps the tooltip to fit this width.
        /// </summary>
        public int MaxWidth { get; set; }

        /// <summary>The tooltip as plain text: title lines, then the others.</summary>
        public override string ToString()
        {
            var parts = new List<string>();
            foreach (var i in Items) if (!string.IsNullOrEmpty(i.Text)) parts.Add(i.Text);
            return string.Join(Environment.NewLine, parts);
        }
    }

    public class KeyShortcut
    {
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
    }

    /// <summary>Images held by an ImageCollection (an ImageList underneath).</summary>
    public class Images
    {
        readonly ImageList list;
        internal Images(ImageList list) { this.list = list; }
        public int Count => list.Images.Count;
        public Image this[int index] => index >= 0 && index < list.Images.Count ? list.Images[index] : null;
        public void Add(Image image) { list.Images.Add(image); }
        public void SetKeyName(int index, string name) { if (index < list.Images.Count) list.Images.SetKeyName(index, name); }
    }

    /// <summary>Image data of an ImageCollection as designers store it.</summary>
    [Serializable]
    public class ImageCollectionStreamer
    {
        public ImageCollectionStreamer(IEnumerable<Image> images) { Images = new List<Image>(images); }
        public List<Image> Images { get; }
    }

    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { Images = new Images(ImageList); }
        public ImageCollection(IContainer container) : this() { container?.Add(this); }
        public ImageList ImageList { get; } = new ImageList { ColorDepth = ColorDepth.Depth32Bit };
        public Images Images { get; }
        public ImageCollectionStreamer ImageStream
        {
            get { var l = new List<Image>(); for (int i = 0; i < Images.Count; i++) l.Add(Images[i]); return new ImageCollectionStreamer(l); }
            set { if (value != null) foreach (var i in value.Images) Images.Add(i); }
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>
    /// There is no Handled property, unlike the DevExpress class, so a handler cannot mark the
    /// event as handled.
    /// </summary>
    public class DXMouseEventArgs : MouseEventArgs
    {
        public DXMouseEventArgs(MouseButtons buttons, int clicks, int x, int y, int delta) : base(buttons, clicks, x, y, delta) { }
        /// <summary>The mouse arguments of an event, or the mouse position over the control.</summary>
        public static DXMouseEventArgs GetMouseArgs(Control control, EventArgs e)
        {
            if (e is DXMouseEventArgs dx) return dx;
            if (e is MouseEventArgs m) return new DXMouseEventArgs(m.Button, m.Clicks, m.X, m.Y, m.Delta);
            var p = control.PointToClient(Control.MousePosition);
            return new DXMouseEventArgs(Control.MouseButtons, 0, p.X, p.Y, 0);
        }
    }
}

namespace DevExpress.Utils.Menu
{
    /// <summary>A menu command; shown through a ToolStripMenuItem.</summary>
    public class DXMenuItem
    {
        public DXMenuItem() { }
        public DXMenuItem(string caption) { Caption = caption; }
        public DXMenuItem(string caption, EventHandler click) : this(caption) { if (click != null) Click += click; }
        public string Caption { get; set; }
        public Image Image { get; set; }
        public object Tag { get; set; }
        public bool BeginGroup { get; set; }
        public bool Enabled { get; set; } = true;
        public event EventHandler Click;
        public void PerformClick() { Click?.Invoke(this, EventArgs.Empty); }

        public virtual ToolStripItem CreateToolStripItem()
        {
            var t = new ToolStripMenuItem(Caption, Image) { Enabled = Enabled, Tag = this };
            t.Click += (s, e) => PerformClick();
            return t;
        }
    }

    public class DXMenuItemCollection : List<DXMenuItem> { }

    public class DXSubMenuItem : DXMenuItem
    {
        public DXSubMenuItem() { }
        public DXSubMenuItem(string caption) : base(caption) { }
        public DXMenuItemCollection Items { get; } = new DXMenuItemCollection();

        public override ToolStripItem CreateToolStripItem()
        {
            var t = (ToolStripMenuItem)base.CreateToolStripItem();
            foreach (var i in Items) AddTo(t.DropDownItems, i);
            return t;
        }

        internal static void AddTo(ToolStripItemCollection target, DXMenuItem item)
        {
            if (item.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
            target.Add(item.CreateToolStripItem());
        }
    }

    /// <summary>A popup menu: its items shown in a ContextMenuStrip.</summary>
    public class DXPopupMenu : DXSubMenuItem
    {
        public DXPopupMenu() { }
        public DXPopupMenu(string caption) : base(caption) { }

        public ContextMenuStrip CreateContextMenu()
        {
            var m = new ContextMenuStrip();
            foreach (var i in Items) AddTo(m.Items, i);
            return m;
        }

        public void ShowPopup(Control control, Point location)
        {
            CreateContextMenu().Show(control, location);
        }
    }
}

namespace DevExpress.Utils.Controls
{
    public enum ExpandButtonMode { Normal, Inverted }
}
