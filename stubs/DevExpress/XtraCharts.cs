// Stand-in for DevExpress.XtraCharts: ChartControl on ZedGraph's ZedGraphControl (Mono's own
// DataVisualization Chart throws NotImplementedException). Series, points, diagram axes, labels and
// legend keep their settings and are handed to the graph pane each time it is painted:
// CustomDrawSeriesPoint runs for each point (its LabelText is written beside the point) and
// CustomDrawAxisLabel for each axis label (its Text replaces the label).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using ZedGraph;

namespace DevExpress.XtraCharts
{
    public enum AxisAlignment { Near, Far, Zero }
    public enum LegendAlignmentHorizontal { Left, LeftOutside, Center, Right, RightOutside }
    public enum LegendAlignmentVertical { Top, TopOutside, Center, Bottom, BottomOutside }
    public enum NumericFormat { Default, General, Scientific, Percent, Currency, FixedPoint, Number }
    public enum ResolveOverlappingMode { None, Default, HideOverlapped, JustifyAroundPoint, JustifyAllAroundPoint }

    /// <summary>Chart parts the designer brackets with BeginInit/EndInit.</summary>
    public class ChartElement : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ChartControl : ZedGraphControl, ISupportInitialize
    {
        static readonly Color[] palette = { Color.OliveDrab, Color.SteelBlue, Color.DarkOrange, Color.Sienna, Color.Teal };

        public ChartControl()
        {
            GraphPane.IsFontsScaled = false;
            GraphPane.Title.IsVisible = GraphPane.XAxis.Title.IsVisible = GraphPane.YAxis.Title.IsVisible = false;
            GraphPane.XAxis.ScaleFormatEvent += AxisLabel;
            GraphPane.YAxis.ScaleFormatEvent += AxisLabel;
        }

        // ZedGraphControl makes its window before the chart has a parent, and Mono leaves such a window
        // out of the parent's when the chart was hidden meanwhile (a layout item on a page not shown):
        // shown, it is made again within its parent.
        bool parked;
        protected override void OnHandleCreated(EventArgs e)
        {
            parked = Parent == null || !Parent.IsHandleCreated;
            base.OnHandleCreated(e);
        }

        protected override void OnVisibleChanged(EventArgs e)
        {
            base.OnVisibleChanged(e);
            if (parked && Visible && Parent != null && Parent.IsHandleCreated) RecreateHandle();
        }

        public SeriesCollection Series { get; } = new SeriesCollection();
        public Series[] SeriesSerializable
        {
            set
            {
                Series.AddRange(value);
                foreach (var s in value) s.Points.Changed += (o, e) => Invalidate();
            }
        }
        public Series SeriesTemplate { get; } = new Series();
        public Diagram Diagram { get; set; } = new XYDiagram();
        public Legend Legend { get; } = new Legend();
        public CrosshairOptions CrosshairOptions { get; } = new CrosshairOptions();
        public string AppearanceName { get; set; }
        public string AppearanceNameSerializable { get; set; }
        /// <summary>
        /// PaletteName and PaletteBaseColorNumber are stored but never read; each series takes its
        /// color from the fixed palette above, in series order, whereas DevExpress picks colors
        /// from the named palette.
        /// </summary>
        public string PaletteName { get; set; }
        public int PaletteBaseColorNumber { get; set; }
        public object DataAdapter { get; set; }
        /// <summary>
        /// DataAdapter and DataSource are only stored, so no series is filled from data, unlike
        /// DevExpress, which binds series to its DataSource.
        /// </summary>
        public object DataSource { get; set; }

        public event EventHandler<CustomDrawSeriesPointEventArgs> CustomDrawSeriesPoint;
        public event EventHandler<CustomDrawAxisLabelEventArgs> CustomDrawAxisLabel;

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        protected override void OnPaint(PaintEventArgs e)
        {
            Apply();
            base.OnPaint(e);
        }

        // Builds the pane from the series: one line a series of a line view (bars for a series with no
        // view, the chart's default kind), a point with no value breaks the line,
        // and each point's label is the text CustomDrawSeriesPoint leaves.
        void Apply()
        {
            var g = GraphPane;
            g.CurveList.Clear();
            g.GraphObjList.Clear();
            if (Diagram is XYDiagram d)
            {
                d.AxisX.ApplyTo(g.XAxis);
                d.AxisY.ApplyTo(g.YAxis);
            }
            // Only the vertical alignment is read, giving the legend a place at the top or the
            // right; the horizontal alignment and indents have no effect here, unlike DevExpress.
            g.Legend.Position = Legend.AlignmentVertical <= LegendAlignmentVertical.TopOutside ? LegendPos.Top : LegendPos.Right;
            for (int c = 0; c < Series.Count; c++)
            {
                var s = Series[c];
                var color = palette[c % palette.Length];
                var l = s.Label as PointSeriesLabel;
                var f = l?.Font ?? Font;
                var points = new PointPairList();
                for (int i = 0; i < s.Points.Count; i++)
                {
                    // A qualitative argument (a name) stands at its place in the series.
                    var p = s.Points[i];
                    // A text argument is placed at its index plus one within its own series, and
                    // the axis then shows those numbers unless CustomDrawAxisLabel replaces them;
                    // DevExpress lays qualitative arguments out by name across all series and
                    // labels the axis with them.
                    double x = p.Argument is string || p.Argument == null ? i + 1 : Convert.ToDouble(p.Argument, CultureInfo.CurrentCulture);
                    double y = p.Values.Length > 0 ? p.Values[0] : PointPairBase.Missing;
                    points.Add(x, y);
                    if (p.Values.Length == 0) continue;
                    // The label starts as the first value in the current culture's default format;
                    // PointOptions and its numeric formats are not applied, unlike DevExpress.
                    var e = new CustomDrawSeriesPointEventArgs(p, y.ToString(CultureInfo.CurrentCulture));
                    CustomDrawSeriesPoint?.Invoke(this, e);
                    if (string.IsNullOrEmpty(e.LabelText)) continue;
                    var t = new TextObj(e.LabelText, x, y);
                    t.FontSpec = new FontSpec(f.Name, f.Size, l == null || l.TextColor.IsEmpty ? color : l.TextColor, f.Bold, f.Italic, f.Underline);
                    t.FontSpec.Border.IsVisible = t.FontSpec.Fill.IsVisible = false;
                    t.Location.AlignV = AlignV.Bottom;
                    g.GraphObjList.Add(t);
                }
                if (s.View == null) g.AddBar(s.Name, points, color);
                else g.AddCurve(s.Name, points, color, SymbolType.Circle);
            }
            g.AxisChange();
        }

        string AxisLabel(GraphPane pane, ZedGraph.Axis axis, double value, int index)
        {
            // AxisValue is always the numeric scale value in this stub, also for qualitative
            // arguments, where DevExpress passes the argument itself.
            var e = new CustomDrawAxisLabelEventArgs(new AxisLabelItem { AxisValue = value, Text = value.ToString(CultureInfo.CurrentCulture) });
            CustomDrawAxisLabel?.Invoke(this, e);
            return e.Item.Text;
        }
    }

    public class SeriesCollection : List<Series> { }

    public class Series : ChartElement
    {
        public string Name { get; set; }
        public SeriesPointCollection Points { get; } = new SeriesPointCollection();
        public SeriesLabelBase Label { get; set; }
        public SeriesViewBase View { get; set; }
    }

    /// <summary>A point: an argument (the X value) and its values; a point with no value breaks the line.</summary>
    public class SeriesPoint
    {
        public SeriesPoint(object argument, params double[] values)
        {
            Argument = argument;
            Values = values;
        }
        public object Argument { get; }
        public double[] Values { get; }
        public object Tag { get; set; }
    }

    /// <summary>The points of a series; the chart is drawn again when they change.</summary>
    public class SeriesPointCollection : System.Collections.ObjectModel.Collection<SeriesPoint>
    {
        internal event EventHandler Changed;
        protected override void InsertItem(int index, SeriesPoint item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        /// <summary>
        /// Removing or replacing a point raises no Changed here, so the chart is not repainted for
        /// it, while DevExpress redraws on any change to the points.
        /// </summary>
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class SeriesLabelBase : ChartElement { }

    public class PointSeriesLabel : SeriesLabelBase
    {
        public Font Font { get; set; }
        public Color TextColor { get; set; }
        public bool LineVisible { get; set; }
        public ResolveOverlappingMode ResolveOverlappingMode { get; set; }
        public PointOptions PointOptions { get; set; } = new PointOptions();
    }

    public class PointOptions
    {
        public NumericOptions ArgumentNumericOptions { get; } = new NumericOptions();
        public NumericOptions ValueNumericOptions { get; } = new NumericOptions();
    }

    public class NumericOptions
    {
        public NumericFormat Format { get; set; }
    }

    public class SeriesViewBase : ChartElement { }
    public class LineSeriesView : SeriesViewBase { }

    public class Diagram : ChartElement { }

    public class XYDiagram2D : Diagram
    {
        public int PaneDistance { get; set; }
    }

    public class XYDiagram : XYDiagram2D
    {
        public AxisX AxisX { get; } = new AxisX();
        public AxisY AxisY { get; } = new AxisY();
    }

    public class Axis
    {
        public AxisAlignment Alignment { get; set; }
        public AxisLabel Label { get; } = new AxisLabel();
        public AxisRange Range { get; } = new AxisRange();
        public NumericOptions NumericOptions { get; } = new NumericOptions();
        public string VisibleInPanesSerializable { get; set; }

        internal void ApplyTo(ZedGraph.Axis a)
        {
            a.Scale.IsVisible = Label.Visible;
            if (Label.Font != null)
            {
                a.Scale.FontSpec.Family = Label.Font.Name;
                a.Scale.FontSpec.Size = Label.Font.Size;
            }
            double min = Range.Auto ? double.NaN : Range.Value(Range.MinValueSerializable, Range.MinValueInternal);
            double max = Range.Auto ? double.NaN : Range.Value(Range.MaxValueSerializable, double.NaN);
            a.Scale.MinAuto = double.IsNaN(min);
            a.Scale.MaxAuto = double.IsNaN(max);
            if (!a.Scale.MinAuto) a.Scale.Min = min;
            if (!a.Scale.MaxAuto) a.Scale.Max = max;
        }
    }

    public class AxisX : Axis { }
    public class AxisY : Axis { }

    public class AxisLabel
    {
        public Font Font { get; set; }
        public bool Visible { get; set; } = true;
        public bool Staggered { get; set; }
        public string EndText { get; set; }
    }

    public class ScrollingRange
    {
        public bool Auto { get; set; } = true;
        public string MinValueSerializable { get; set; }
        public string MaxValueSerializable { get; set; }
        public double MinValueInternal { get; set; } = double.NaN;
        public bool SideMarginsEnabled { get; set; } = true;

        // A bound written as text that isn't a number (a qualitative argument) leaves that end automatic.
        internal double Value(string text, double otherwise) =>
            double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out var v) ? v : otherwise;
    }

    public class AxisRange : ScrollingRange
    {
        public bool AlwaysShowZeroLevel { get; set; } = true;
        public ScrollingRange ScrollingRange { get; } = new ScrollingRange();
    }

    public class RectangleIndents
    {
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }

    public class Legend
    {
        public LegendAlignmentHorizontal AlignmentHorizontal { get; set; } = LegendAlignmentHorizontal.RightOutside;
        public LegendAlignmentVertical AlignmentVertical { get; set; }
        public int HorizontalIndent { get; set; }
        public int VerticalIndent { get; set; }
        public int TextOffset { get; set; }
        public RectangleIndents Padding { get; } = new RectangleIndents();
    }

    public class CrosshairOptions
    {
        public Color ArgumentLineColor { get; set; }
        public Color ValueLineColor { get; set; }
    }

    public class CustomAxisLabel { }
    public class ScaleBreak { }

    public class AxisLabelItem
    {
        public object AxisValue { get; set; }
        public string Text { get; set; }
    }

    public class CustomDrawAxisLabelEventArgs : EventArgs
    {
        public CustomDrawAxisLabelEventArgs(AxisLabelItem item) { Item = item; }
        public AxisLabelItem Item { get; }
    }

    public class CustomDrawSeriesPointEventArgs : EventArgs
    {
        public CustomDrawSeriesPointEventArgs(SeriesPoint point, string labelText)
        {
            SeriesPoint = point;
            LabelText = labelText;
        }
        public SeriesPoint SeriesPoint { get; }
        public string LabelText { get; set; }
    }
}
