// Stand-in for Crainiate.ERM4 (diagramming): a Diagram control paints its shapes (an outline, or an
// ellipse, with a text), and an Animation steps frames on a timer, calling OnAnimateElement for
// each element it animates and repainting the diagram after each frame.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Crainiate.ERM4
{
    public class Element
    {
        public bool Visible { get; set; } = true;
        public Color BorderColor { get; set; } = Color.Black;
        internal virtual void Paint(Graphics g) { }
    }

    public class Shape : Element
    {
        public PointF Center { get; set; }
        public SizeF Size { get; set; } = new SizeF(40, 40);
        public float Rotation { get; set; }
        public string Text { get; set; } = "";
        /// <summary>The outline around the centre, turned by Rotation; without one, an ellipse of Size.</summary>
        public PointF[] Outline { get; set; }

        public void Rotate(float degrees) { Rotation = (Rotation + degrees) % 360; }

        internal override void Paint(Graphics g)
        {
            if (!Visible) return;
            using (var pen = new Pen(BorderColor, 2))
            {
                if (Outline == null) g.DrawEllipse(pen, Center.X - Size.Width / 2, Center.Y - Size.Height / 2, Size.Width, Size.Height);
                else
                {
                    var pts = (PointF[])Outline.Clone();
                    using (var m = new Matrix()) { m.Translate(Center.X, Center.Y); m.Rotate(Rotation); m.TransformPoints(pts); }
                    g.DrawPolygon(pen, pts);
                }
            }
            if (Text.Length > 0)
                using (var f = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                    g.DrawString(Text, SystemFonts.DefaultFont, Brushes.Black, new RectangleF(Center.X - Size.Width, Center.Y - Size.Height / 2, Size.Width * 2, Size.Height), f);
        }
    }

    public class Diagram : Control
    {
        public Diagram() { DoubleBuffered = true; BackColor = Color.White; }
        public List<Element> Elements { get; } = new List<Element>();

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias;
            foreach (var el in Elements) el.Paint(e.Graphics);
        }
    }

    public class Animation
    {
        readonly Timer timer = new Timer();
        Diagram diagram;

        public Animation() { timer.Tick += (s, e) => NextFrame(); }
        public int FramesPerSecond { get; set; } = 1;
        public int TotalFrames { get; set; } = 1;
        public int CurrentFrame { get; private set; }
        public List<Element> Elements { get; } = new List<Element>();

        /// <summary>Plays the frames on the diagram from the first, then stops.</summary>
        public void Start(Diagram target)
        {
            diagram = target;
            CurrentFrame = 0;
            timer.Interval = Math.Max(1, 1000 / Math.Max(1, FramesPerSecond));
            NextFrame();
            timer.Start();
        }

        public void Stop() { timer.Stop(); }

        void NextFrame()
        {
            if (CurrentFrame >= TotalFrames) { Stop(); return; }
            CurrentFrame++;
            foreach (var e in Elements) OnAnimateElement(e);
            diagram?.Invalidate();
        }

        protected virtual void OnAnimateElement(Element e) { }
    }
}
