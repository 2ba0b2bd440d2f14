/*
 * Defines a range track bar editor whose skin painter draws ticks with captions every
 * DisplayFrequency ticks, coloured lines for special values and, if asked, the values at both
 * thumbs. The repository item creates the control and holds its settings. The view info hands out
 * the custom painter and keeps the tick and special-value positions worked out during drawing.
 * DrawPoints lays out and draws the ticks, then the special values placed between ticks, then the
 * thumb values. Every caption goes through OnDrawingTick, which sets TickDisplayText before
 * raising DrawingTick; if the text is null after the handler, the caption is skipped.
 */
using System;
using System.Collections.Generic;
using DevExpress.XtraEditors.ViewInfo;
using DevExpress.Skins;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors.Drawing;
using DevExpress.XtraEditors.Repository;
using System.Drawing;
using DevExpress.Utils;
using System.ComponentModel;

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// Represents a class that allows users to select a range of values within a specified range.
    /// </summary>
    public class CustomRangeTrackBar : RangeTrackBarControl
    {
        /// <summary>
        /// Runs once for the type before its first use; the registration method it calls has an
        /// empty body in this code.
        /// </summary>
        static CustomRangeTrackBar()
        {
            RepositoryItemCustomRangeTrackBar.RegisterCustomRangeTrackBar();
        }
        /// <summary>
        /// Initializes a new instance of the CustomRangeTrackBar class.
        /// </summary>
        public CustomRangeTrackBar()
        {
        }
        /// <summary>
        /// Gets the name of the editor registered in the Editors Repository corresponding to this RangeTrackBarControl.
        /// </summary>
        public override string EditorTypeName
        {
            // Matches RepositoryItemCustomRangeTrackBar.EditorTypeName, so the control and its
            // repository item name the same editor.
            get { return "CustomRangeTrackBar"; }
        }
        /// <summary>
        /// Content serialization makes the designer write out the item's settings, not a reference
        /// to it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemCustomRangeTrackBar Properties
        {
            // The `as` cast gives null if the base properties are some other repository item type.
            get { return base.Properties as RepositoryItemCustomRangeTrackBar; }
        }

    }
}
namespace DevExpress.XtraEditors.ViewInfo
{
    /// <summary>
    /// Represents the CustomRangeTrackBarControl info.
    /// </summary>
    public class CustomRangeTrackBarViewInfo : RangeTrackBarViewInfo
    {
        /// <summary>
        /// Tick index mapped to the top and bottom points of its line; DrawPoints builds it anew on
        /// each paint.
        /// </summary>
        Dictionary<int, KeyValuePair<Point, Point>> pointList;
        /// <summary>
        /// Special value mapped to the top point of its line and its colour; it is filled after the
        /// ticks are drawn.
        /// </summary>
        Dictionary<double, KeyValuePair<Point, Color>> sPointList;
        public CustomRangeTrackBarViewInfo(RepositoryItem item)
            : base(item)
        {
        }
        public RepositoryItemCustomRangeTrackBar RepositoryItem
        {
            // Null when Item is not a RepositoryItemCustomRangeTrackBar.
            get { return Item as RepositoryItemCustomRangeTrackBar; }
        }
        public Dictionary<int, KeyValuePair<Point, Point>> PointList
        {
            get { return this.pointList; }
            set { this.pointList = value; }
        }

        public Dictionary<double, KeyValuePair<Point, Color>> SPointList
        {
            get { return this.sPointList; }
            set { this.sPointList = value; }
        }
        /// <summary>
        /// Return <see cref="TrackBarObjectPainter"/> object.
        /// </summary>
        public override TrackBarObjectPainter GetTrackPainter()
        {
            // Creates a new painter on each call, with the active look-and-feel as the skin
            // provider.
            return new SkinCustomRangeTrackBarObjectPainter(LookAndFeel.ActiveLookAndFeel);
        }
    }

}
namespace DevExpress.XtraEditors.Repository
{
    /// <summary>
    /// The settings of CustomRangeTrackBar, as its painter reads them: a caption and a full line
    /// every DisplayFrequency ticks, special values drawn as coloured lines, the range's ends shown
    /// when ShowValue is set. Before each caption is drawn, TickDisplayText holds the value and
    /// DrawingTick lets a handler change or clear it.
    /// </summary>
    public class RepositoryItemCustomRangeTrackBar : RepositoryItemRangeTrackBar
    {
        public static void RegisterCustomRangeTrackBar() { }
        public override string EditorTypeName { get { return "CustomRangeTrackBar"; } }
        protected override BaseEdit CreateEditorCore() { return new CustomRangeTrackBar(); }
        /// <summary>
        /// Must not be zero, since DrawPoints takes i % DisplayFrequency; with 5, ticks 0, 5, 10
        /// and so on get a full line and a caption.
        /// </summary>
        public int DisplayFrequency { get; set; } = 1;
        public Color FrequencyColor { get; set; } = Color.Black;
        public Color ValueColor { get; set; } = Color.Blue;
        public bool ShowValue { get; set; }
        /// <summary>
        /// Null means no special-value lines are drawn.
        /// </summary>
        public Dictionary<double, Color> SpecialValues { get; set; }
        /// <summary>
        /// Overwritten by OnDrawingTick before each caption, so a value set here outside a
        /// DrawingTick handler is not kept.
        /// </summary>
        public string TickDisplayText { get; set; }
        public event EventHandler<DrawingTickEventArgs> DrawingTick;
        public virtual void OnDrawingTick(DrawingTickEventArgs e)
        {
            // A negative TickCount marks the key-value form of the args, so the key is shown;
            // otherwise the tick's value is used, e.g. Minimum 0, TickFrequency 10, tick 3 gives
            // "30". The handler runs afterwards and can replace or null the text.
            TickDisplayText = e.TickCount < 0 ? e.KeyValue.Key.ToString() : (Minimum + e.TickCount * TickFrequency).ToString();
            if (DrawingTick != null) DrawingTick(this, e);
        }
    }

    /// <summary>
    /// Carries either a tick index or a special value with its colour, depending on the constructor
    /// used.
    /// </summary>
    public class DrawingTickEventArgs : EventArgs
    {
        TrackBarObjectInfoArgs trackBarObject;
        int tickCount;
        KeyValuePair<double, Color> kv;
        public DrawingTickEventArgs(TrackBarObjectInfoArgs _trackBarObject, int _tickCount)
        {
            this.trackBarObject = _trackBarObject;
            this.tickCount = _tickCount;
        }

        public DrawingTickEventArgs(TrackBarObjectInfoArgs _trackBarObject, KeyValuePair<double, Color> _kv)
        {
            this.trackBarObject = _trackBarObject;
            // -1 tells OnDrawingTick to show KeyValue.Key rather than a value worked out from the
            // tick index.
            this.tickCount=-1;
            this.kv = _kv;
        }

        public TrackBarObjectInfoArgs TrackBarObject
        {
            get { return this.trackBarObject; }
        }

        public int TickCount
        {
            get { return this.tickCount; }
        }

        public KeyValuePair<double, Color> KeyValue
        {
            get { return this.kv; }
        }
    }

}
namespace DevExpress.XtraEditors.Drawing
{
    /// <summary>
    /// Range Trackbar Painter
    /// </summary>
    public class SkinCustomRangeTrackBarObjectPainter : SkinRangeTrackBarObjectPainter
    {
        public SkinCustomRangeTrackBarObjectPainter(DevExpress.Skins.ISkinProvider provider)
            : base(provider) { }

        /// <summary>
        /// Works in three passes: ticks left to right stepping by PointsDelta, then SpecialValues
        /// placed between ticks through PointList, then the thumb values. Pass two needs PointList
        /// from pass one.
        /// </summary>
        public override void DrawPoints(TrackBarObjectInfoArgs e, bool bMirror)
        {
            Point p1 = Point.Empty;
            Point p2 = Point.Empty;
            // Every line starts at the top of PointsRect; only X and the bottom Y change.
            p1.Y = e.ViewInfo.PointsRect.Y;
            float deltaX;


            int i;
            deltaX = 0;
            CustomRangeTrackBarViewInfo _vInfo = (CustomRangeTrackBarViewInfo)e.ViewInfo;
            // New dictionaries on each paint, so positions from an earlier size or range are not
            // kept.
            _vInfo.PointList = new Dictionary<int, KeyValuePair<Point, Point>>();
            _vInfo.SPointList = new Dictionary<double, KeyValuePair<Point, Color>>();
            RepositoryItemCustomRangeTrackBar item = (RepositoryItemCustomRangeTrackBar)e.ViewInfo.Item;
            deltaX = 0;
            for (i = 0; i < e.ViewInfo.TickCount; i++)
            {
                p1.X = (int)(e.ViewInfo.PointsRect.X + deltaX + 0.01f);		// This fixes an error after resizing the PointRect to a small size
                p2.X = p1.X;
                // End ticks are full height and inner ticks three quarters of it, at least 1
                // pixel; height 8 gives 6.
                if (i == 0 || i == e.ViewInfo.TickCount - 1)
                {
                    p2.Y = p1.Y + e.ViewInfo.PointsRect.Height;
                }
                else
                {
                    p2.Y = p1.Y + Math.Max(e.ViewInfo.PointsRect.Height * 3 / 4, 1);			//min is 1
                }
                // Stored before p2.Y may be stretched below, so inner ticks keep their short end
                // in PointList.
                _vInfo.PointList.Add(i, new KeyValuePair<Point, Point>(p1, p2));

                // Full-height line in FrequencyColor, drawn straight to the graphics without
                // RotateAndMirror.
                if (i % item.DisplayFrequency == 0)
                {
                    //draw important lines
                    p2.Y = p1.Y + e.ViewInfo.PointsRect.Height;
                    e.Paint.DrawLine(e.Graphics, new Pen(item.FrequencyColor), p1, p2);
                    //if has sPoint.
                    bool canDraw = true;
                    foreach (KeyValuePair<double, KeyValuePair<Point, Color>> _kv in _vInfo.SPointList)
                    {
                        // The caption is left out if a special-value line is within 28 pixels on
                        // either side of the tick.
                        if (_kv.Value.Key.X + 28 > p1.X & _kv.Value.Key.X - 28 < p1.X)
                        {
                            canDraw = false;
                            break;
                        }
                    }
                    if (canDraw)
                    {
                        DrawTickText(e, p1, i);
                    }
                }
                else
                {
                    // Other ticks go through the base line drawing after being rotated and
                    // mirrored about MirrorPoint.Y.
                    DrawLine(e, e.ViewInfo.TrackBarHelper.RotateAndMirror(p1, e.ViewInfo.MirrorPoint.Y, bMirror),
                        e.ViewInfo.TrackBarHelper.RotateAndMirror(p2, e.ViewInfo.MirrorPoint.Y, bMirror));
                }

                deltaX += e.ViewInfo.PointsDelta;
            }
            if (item.SpecialValues != null)
            {
                foreach (KeyValuePair<double, Color> kv in item.SpecialValues)
                {
                    // A special value maps to tick index (value - Minimum) / TickFrequency, floored.
                    // Example: value 25 with Minimum 0 and TickFrequency 10 gives index 2. That index
                    // must exist in PointList or the lookup throws KeyNotFoundException.
                    double xd = (kv.Key - item.Minimum) / item.TickFrequency;
                    int x = (int)(Math.Floor(xd));
                    // Interpolates between tick x and tick x + 1 by the fractional part; xd 2.5
                    // with ticks at 40 and 60 gives 40 + 20 × 0.5 = 50.
                    p1.X = (int)(_vInfo.PointList[x].Key.X + (xd > x ? _vInfo.PointList[x + 1].Key.X - _vInfo.PointList[x].Key.X : 0) * (xd - x));
                    p2.X = p1.X;
                    p2.Y = p1.Y + e.ViewInfo.PointsRect.Height;
                    // The coloured line runs from y 12 down to 12 pixels above the control's
                    // bottom, and its caption starts at y 2, so neither depends on PointsRect.
                    Point p11 = new Point(p1.X, 12);
                    Point p12 = new Point(p1.X, 2);
                    Point p22 = new Point(p2.X, ((BaseControlViewInfo)e.ViewInfo).Bounds.Height - 12);
                    e.Paint.DrawLine(e.Graphics, new Pen(kv.Value), p11, p22);
                    SPDrawTickText(e, p12, kv);
                    _vInfo.SPointList.Add(kv.Key, new KeyValuePair<Point, Color>(p1, kv.Value));
                }
            }
            // The minimum value's caption is placed 22 pixels left of the minimum thumb, and the
            // maximum value's caption starts 6 pixels right of the maximum thumb. Each thumb also
            // gets a short line from y 22 to 30.
            if (item.ShowValue)
            {
                TrackBarRange trange = _vInfo.Value;
                Point p11 = new Point(0, 11);
                double xd = Convert.ToDouble(trange.Minimum) / item.TickFrequency;
                int x = (int)(Math.Floor(xd));
                p11.X = _vInfo.MinThumbPos.X;
                SPDrawTickText(e, new Point(p11.X - 22, 11), new KeyValuePair<double, Color>(trange.Minimum, item.ValueColor));
                e.Paint.DrawLine(e.Graphics, new Pen(item.ValueColor), new Point(p11.X, 22), new Point(p11.X, 30));

                xd = Convert.ToDouble(trange.Maximum) / item.TickFrequency;
                x = (int)(Math.Floor(xd));
                p11.X = _vInfo.MaxThumbPos.X;
                SPDrawTickText(e, new Point(p11.X + 6, 11), new KeyValuePair<double, Color>(trange.Maximum, item.ValueColor), false);
                e.Paint.DrawLine(e.Graphics, new Pen(item.ValueColor), new Point(p11.X, 22), new Point(p11.X, 30));
            }

        }

        /// <summary>
        /// Raises OnDrawingTick for the tick, then draws TickDisplayText below PointsRect in the
        /// control's fore colour, centred in a box PointsDelta wide around the tick.
        /// </summary>
        private static void DrawTickText(TrackBarObjectInfoArgs e, Point p, int tickCount)
        {
            CustomRangeTrackBarViewInfo _vInfo = e.ViewInfo as CustomRangeTrackBarViewInfo;
            _vInfo.RepositoryItem.OnDrawingTick
                (new DrawingTickEventArgs(e, tickCount));
            if (_vInfo.RepositoryItem.TickDisplayText == null)
                return;
            // Space left below PointsRect; under 10 pixels, no caption fits and none is drawn.
            int deltaY = e.Bounds.Y + e.Bounds.Height - (e.ViewInfo.PointsRect.Y + e.ViewInfo.PointsRect.Height);
            if (deltaY < 10)
                return;
            Rectangle textRect = new Rectangle();
            textRect.Y = e.ViewInfo.PointsRect.Y + e.ViewInfo.PointsRect.Height + 3;
            textRect.Height = deltaY - 3;
            // Font size is the free height less 3, capped at 7; with 20 pixels free, the size is 7
            // and the box is 17 pixels high.
            Font f = new Font(e.Appearance.Font.FontFamily, Math.Min(deltaY - 3, 7), FontStyle.Regular);
            StringFormat stringFormat = e.Appearance.GetStringFormat();
            stringFormat.Alignment = StringAlignment.Center;
            textRect.X = (int)(p.X - e.ViewInfo.PointsDelta / 2);
            textRect.Width = (int)e.ViewInfo.PointsDelta;
            SizeF siz = e.Graphics.MeasureString(_vInfo.RepositoryItem.TickDisplayText, f);
            // If the text is wider than the box, the width is scaled by the ratio while X stays,
            // e.g. 30 pixels of text in a 20-pixel box gives a width of 30, so the box grows only
            // to the right.
            double sizdub = (((double)(siz.Width)) / ((double)(textRect.Width)));
            if (sizdub <= 1)
                e.Paint.DrawString(e.Cache, _vInfo.RepositoryItem.TickDisplayText, f, e.Cache.GetSolidBrush(e.Appearance.ForeColor), textRect, stringFormat);
            else
            {
                int ssb = (int)(Math.Round(sizdub));
                textRect.Width = (int)(((double)(textRect.Width)) * sizdub);

                e.Paint.DrawString(e.Cache, _vInfo.RepositoryItem.TickDisplayText, f, e.Cache.GetSolidBrush(e.Appearance.ForeColor), textRect, stringFormat);
            }
        }

        /// <summary>
        /// Same layout as DrawTickText, but the box top is p.Y and the brush uses the pair's
        /// colour; when vary is false, the box starts at p.X instead of being centred on it.
        /// </summary>
        private static void SPDrawTickText(TrackBarObjectInfoArgs e, Point p, KeyValuePair<double, Color> kv, bool vary = true)
        {
            CustomRangeTrackBarViewInfo _vInfo = e.ViewInfo as CustomRangeTrackBarViewInfo;
            _vInfo.RepositoryItem.OnDrawingTick
                (new DrawingTickEventArgs(e, kv));
            if (_vInfo.RepositoryItem.TickDisplayText == null)
                return;
            int deltaY = e.Bounds.Y + e.Bounds.Height - (e.ViewInfo.PointsRect.Y + e.ViewInfo.PointsRect.Height);
            if (deltaY < 10)
                return;
            String VText = _vInfo.RepositoryItem.TickDisplayText;
            Rectangle textRect = new Rectangle();
            textRect.Y = p.Y;
            textRect.Height = deltaY - 3;
            Font f = new Font(e.Appearance.Font.FontFamily, Math.Min(deltaY - 3, 7), FontStyle.Regular);
            StringFormat stringFormat = e.Appearance.GetStringFormat();
            stringFormat.Alignment = StringAlignment.Center;
            if (vary)
            {
                textRect.X = (int)(p.X - e.ViewInfo.PointsDelta / 2);
            }
            else
            {
                textRect.X = p.X;
            }
            textRect.Width = (int)e.ViewInfo.PointsDelta;
            SizeF siz = e.Graphics.MeasureString(VText, f);
            double sizdub = (((double)(siz.Width)) / ((double)(textRect.Width)));
            if (sizdub <= 1)
                e.Paint.DrawString(e.Cache, VText, f, e.Cache.GetSolidBrush(kv.Value), textRect, stringFormat);
            else
            {
                int ssb = (int)(Math.Round(sizdub));
                textRect.Width = (int)(((double)(textRect.Width)) * sizdub);

                e.Paint.DrawString(e.Cache, VText, f, e.Cache.GetSolidBrush(kv.Value), textRect, stringFormat);
            }

        }
    }
};
