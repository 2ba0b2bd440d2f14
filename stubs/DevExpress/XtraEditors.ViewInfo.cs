// Stand-in for DevExpress.XtraEditors.ViewInfo: where an editor's parts lie (its bounds, the bounds
// of each button, a track bar's ticks and thumbs), read from or laid out over the WinForms controls.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Drawing;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors.ViewInfo
{
    public class BaseControlViewInfo
    {
        public Rectangle Bounds { get; set; }
    }

    public class BaseEditViewInfo : BaseControlViewInfo
    {
        public BaseEditViewInfo(RepositoryItem item) { Item = item; }
        public BaseEditViewInfo(BaseEdit editor) : this(editor.Properties) { OwnerEdit = editor; Bounds = new Rectangle(Point.Empty, editor.Size); }
        public BaseEdit OwnerEdit { get; }
        public RepositoryItem Item { get; }
        public UserLookAndFeel LookAndFeel => Item.LookAndFeel;
    }

    public class TextEditViewInfo : BaseEditViewInfo
    {
        public TextEditViewInfo(BaseEdit editor) : base(editor) { }
    }

    public class ButtonEditViewInfo : TextEditViewInfo
    {
        public ButtonEditViewInfo(ButtonEdit editor) : base(editor) { }

        /// <summary>The drawing arguments of a button: its bounds in the editor (null if not shown).</summary>
        public EditorButtonObjectInfoArgs ButtonInfoByButton(EditorButton button)
        {
            var c = ((ButtonEdit)OwnerEdit).ButtonControl(button);
            if (c == null) return null;
            var r = OwnerEdit.RectangleToClient(c.RectangleToScreen(c.ClientRectangle));
            return new EditorButtonObjectInfoArgs(button) { Bounds = r };
        }
    }

    /// <summary>A horizontal track: a line across the middle, tick marks under it, one per
    /// TickFrequency from Minimum to Maximum.</summary>
    public class TrackBarViewInfo : BaseEditViewInfo
    {
        /// <summary>
        /// Orientation is never read: the track is always laid out horizontally with fixed pixel
        /// sizes, while DevExpress track bars can also stand vertically and take their sizes from
        /// the skin.
        /// </summary>
        const int Margin = 10;
        public TrackBarViewInfo(RepositoryItem item) : base(item) { }
        RepositoryItemTrackBar TrackItem => (RepositoryItemTrackBar)Item;
        public TrackBarHelper TrackBarHelper { get; } = new TrackBarHelper();
        public int TrackLineY => Bounds.Y + Bounds.Height / 2;
        public Rectangle TrackRect => new Rectangle(Bounds.X + Margin, TrackLineY - 2, Math.Max(1, Bounds.Width - 2 * Margin), 4);
        public Rectangle PointsRect => new Rectangle(TrackRect.X, TrackLineY + 6, TrackRect.Width, 6);
        public Point MirrorPoint => new Point(Bounds.X, TrackLineY);
        public int TickCount => Math.Max(2, (TrackItem.Maximum - TrackItem.Minimum) / Math.Max(1, TrackItem.TickFrequency) + 1);
        public float PointsDelta => (float)PointsRect.Width / (TickCount - 1);

        public int PosOf(int value)
        {
            var span = Math.Max(1, TrackItem.Maximum - TrackItem.Minimum);
            return TrackRect.X + (int)((long)(value - TrackItem.Minimum) * TrackRect.Width / span);
        }

        public int ValueAt(int x)
        {
            var span = TrackItem.Maximum - TrackItem.Minimum;
            var v = TrackItem.Minimum + (int)Math.Round((double)(x - TrackRect.X) * span / TrackRect.Width);
            return Math.Max(TrackItem.Minimum, Math.Min(TrackItem.Maximum, v));
        }

        public virtual TrackBarObjectPainter GetTrackPainter() => new TrackBarObjectPainter();
    }

    public class RangeTrackBarViewInfo : TrackBarViewInfo
    {
        public RangeTrackBarViewInfo(RepositoryItem item) : base(item) { }
        public TrackBarRange Value { get; set; }
        public Point MinThumbPos => new Point(PosOf(Value.Minimum), TrackLineY);
        public Point MaxThumbPos => new Point(PosOf(Value.Maximum), TrackLineY);
        public override TrackBarObjectPainter GetTrackPainter() => new SkinRangeTrackBarObjectPainter(LookAndFeel.ActiveLookAndFeel);
    }
}
