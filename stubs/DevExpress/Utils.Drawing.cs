// Stand-in for DevExpress.Utils.Drawing and DevExpress.Utils.Paint: element painting arguments and
// painters, drawn with plain System.Drawing and ControlPaint (no skin images).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils.Drawing
{
    public enum ObjectState { Normal = 0, Hot = 1, Pressed = 2, Disabled = 4, Selected = 8 }

    /// <summary>A Graphics with cached brushes.</summary>
    public class GraphicsCache : IDisposable
    {
        readonly Dictionary<Color, SolidBrush> brushes = new Dictionary<Color, SolidBrush>();
        public GraphicsCache(Graphics graphics) { Graphics = graphics; }
        public GraphicsCache(PaintEventArgs e) : this(e.Graphics) { }
        public Graphics Graphics { get; }
        public Brush GetSolidBrush(Color color)
        {
            if (!brushes.TryGetValue(color, out var b)) brushes[color] = b = new SolidBrush(color);
            return b;
        }
        public void Dispose() { foreach (var b in brushes.Values) b.Dispose(); brushes.Clear(); }
    }

    public class ObjectInfoArgs
    {
        public ObjectInfoArgs() { }
        public ObjectInfoArgs(GraphicsCache cache) { Cache = cache; }
        public GraphicsCache Cache { get; set; }
        public Graphics Graphics => Cache?.Graphics;
        public Rectangle Bounds { get; set; }
        public ObjectState State { get; set; }
        public int ImageIndex { get; set; } = -1;
    }

    public class StyleObjectInfoArgs : ObjectInfoArgs
    {
        public StyleObjectInfoArgs() { }
        public StyleObjectInfoArgs(GraphicsCache cache) : base(cache) { }
        public AppearanceObject Appearance { get; set; } = new AppearanceObject();
    }

    /// <summary>Draws a panel, border or button over the bounds of its arguments.</summary>
    public class ObjectPainter
    {
        public enum Kind { Panel, Border, Button }
        readonly Kind kind;
        public ObjectPainter() : this(Kind.Panel) { }
        public ObjectPainter(Kind kind) { this.kind = kind; }

        public virtual void DrawObject(ObjectInfoArgs e)
        {
            var g = e.Graphics;
            if (g == null || e.Bounds.Width <= 0 || e.Bounds.Height <= 0) return;
            var back = (e as StyleObjectInfoArgs)?.Appearance;
            switch (kind)
            {
                case Kind.Panel:
                    g.FillRectangle(e.Cache.GetSolidBrush(back != null && !back.BackColor.IsEmpty ? back.BackColor : SystemColors.Control), e.Bounds);
                    break;
                case Kind.Border:
                    ControlPaint.DrawBorder3D(g, e.Bounds, Border3DStyle.Flat);
                    break;
                default:
                    // Only Pressed changes the look, which it draws as pushed. Hot, Disabled and
                    // Selected all draw as a normal button, unlike the DevExpress painters, which
                    // show hot and disabled states.
                    ControlPaint.DrawButton(g, e.Bounds, (e.State & ObjectState.Pressed) != 0 ? ButtonState.Pushed : ButtonState.Normal);
                    break;
            }
        }
    }
}

namespace DevExpress.Utils.Paint
{
    /// <summary>Plain text and line drawing.</summary>
    public class XPaint
    {
        public static XPaint Graphics { get; } = new XPaint();
        public virtual void DrawLine(System.Drawing.Graphics g, Pen pen, Point p1, Point p2) { g.DrawLine(pen, p1, p2); }
        public virtual void DrawString(DevExpress.Utils.Drawing.GraphicsCache cache, string s, Font font, Brush brush, Rectangle r, StringFormat format)
        {
            cache.Graphics.DrawString(s, font, brush, r, format);
        }
    }
}
