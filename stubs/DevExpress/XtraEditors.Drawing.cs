// Stand-in for DevExpress.XtraEditors.Drawing: drawing arguments and painters of editor parts
// (editor buttons, track bars), drawn with System.Drawing and ControlPaint.
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Skins;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.Utils.Paint;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.ViewInfo;

namespace DevExpress.XtraEditors.Drawing
{
    public class EditorButtonObjectInfoArgs : StyleObjectInfoArgs
    {
        public EditorButtonObjectInfoArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }

    public class TrackBarObjectInfoArgs : StyleObjectInfoArgs
    {
        public TrackBarObjectInfoArgs(GraphicsCache cache, TrackBarViewInfo viewInfo, AppearanceObject appearance) : base(cache)
        {
            ViewInfo = viewInfo;
            if (appearance != null) Appearance = appearance;
        }
        public TrackBarViewInfo ViewInfo { get; }
        public XPaint Paint => XPaint.Graphics;
    }

    public class TrackBarHelper
    {
        /// <summary>The point, or its mirror image across the line at mirrorY.</summary>
        public Point RotateAndMirror(Point p, int mirrorY, bool mirror) => mirror ? new Point(p.X, 2 * mirrorY - p.Y) : p;
    }

    /// <summary>Draws the track line, the tick marks (DrawPoints) and the thumb.</summary>
    public class TrackBarObjectPainter : ObjectPainter
    {
        public override void DrawObject(ObjectInfoArgs e)
        {
            var a = (TrackBarObjectInfoArgs)e;
            ControlPaint.DrawBorder3D(a.Graphics, a.ViewInfo.TrackRect, Border3DStyle.Sunken);
            DrawPoints(a, false);
            DrawThumbs(a);
        }

        public virtual void DrawPoints(TrackBarObjectInfoArgs e, bool bMirror)
        {
            var r = e.ViewInfo.PointsRect;
            for (int i = 0; i < e.ViewInfo.TickCount; i++)
            {
                var x = (int)(r.X + i * e.ViewInfo.PointsDelta);
                DrawLine(e, new Point(x, r.Y), new Point(x, r.Bottom));
            }
        }

        public void DrawLine(TrackBarObjectInfoArgs e, Point p1, Point p2)
        {
            e.Paint.DrawLine(e.Graphics, SystemPens.ControlDark, p1, p2);
        }

        /// <summary>
        /// This draws nothing in the base painter, so a plain track bar shows no thumb in this
        /// stub, while the library's painter draws one.
        /// </summary>
        protected virtual void DrawThumbs(TrackBarObjectInfoArgs e) { }

        protected static void DrawThumb(TrackBarObjectInfoArgs e, Point at)
        {
            var r = new Rectangle(at.X - 5, at.Y - 9, 10, 18);
            e.Graphics.FillRectangle(SystemBrushes.Control, r);
            ControlPaint.DrawBorder3D(e.Graphics, r, Border3DStyle.Raised);
        }
    }

    public class RangeTrackBarObjectPainter : TrackBarObjectPainter
    {
        protected override void DrawThumbs(TrackBarObjectInfoArgs e)
        {
            if (!(e.ViewInfo is RangeTrackBarViewInfo vi)) return;
            e.Graphics.FillRectangle(SystemBrushes.Highlight, Rectangle.FromLTRB(vi.MinThumbPos.X, vi.TrackRect.Y, vi.MaxThumbPos.X, vi.TrackRect.Bottom));
            DrawThumb(e, vi.MinThumbPos);
            DrawThumb(e, vi.MaxThumbPos);
        }
    }

    /// <summary>The range track painter of a skin (skins are not painted: the plain one).</summary>
    public class SkinRangeTrackBarObjectPainter : RangeTrackBarObjectPainter
    {
        public SkinRangeTrackBarObjectPainter(ISkinProvider provider) { Provider = provider; }
        public ISkinProvider Provider { get; }
    }
}
