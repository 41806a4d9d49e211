// Stand-in for DevExpress.XtraCharts.ChartControl (no registry serves it): a control that draws its visible
// series simply with GDI+ (a pie, or side-by-side bars, stacked bars and lines over a value axis), raises
// ObjectSelected for a clicked point and, while the pointer rests on a point, CustomDrawCrosshair before it
// shows the point's crosshair label.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraCharts.Printing;

namespace DevExpress.XtraCharts
{
    public class ChartControl : Control, ISupportInitialize
    {
        /// <summary>
        /// A fixed palette colors every series and point, and PaletteName is stored but never read,
        /// whereas DevExpress takes the colors from the named palette.
        /// </summary>
        static readonly Color[] Palette = { Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Chocolate, Color.CadetBlue, Color.OliveDrab };

        // What was drawn where, for clicks and the crosshair.
        readonly List<Tuple<GraphicsPath, Series, SeriesPoint>> hits = new List<Tuple<GraphicsPath, Series, SeriesPoint>>();
        Tuple<GraphicsPath, Series, SeriesPoint> hovered;
        Point pointer;

        public ChartControl()
        {
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.SupportsTransparentBackColor, true);
            Series = new SeriesCollection(this);
        }

        public SeriesCollection Series { get; }
        /// <summary>
        /// SeriesTemplate is never used, so no series are generated from bound data as DevExpress
        /// does with it, and only the series in Series are drawn.
        /// </summary>
        public SeriesBase SeriesTemplate { get; } = new SeriesBase();
        public Diagram Diagram { get; set; }
        public Legend Legend { get; } = new Legend();
        public EmptyChartText EmptyChartText { get; } = new EmptyChartText();
        public SmallChartText SmallChartText { get; } = new SmallChartText();
        /// <summary>
        /// Padding, BorderOptions, OptionsPrint, AnimationStartMode, AppearanceNameSerializable,
        /// SelectionMode, SeriesSelectionMode and SeriesSorting are only stored and change neither
        /// drawing nor behavior, unlike DevExpress.
        /// </summary>
        public new RectangleIndents Padding { get; } = new RectangleIndents();
        public RectangularBorder BorderOptions { get; } = new RectangularBorder();
        public ChartOptionsPrint OptionsPrint { get; } = new ChartOptionsPrint();
        public ChartAnimationMode AnimationStartMode { get; set; }
        public string AppearanceNameSerializable { get; set; }
        public string PaletteName { get; set; }
        public ElementSelectionMode SelectionMode { get; set; }
        public SeriesSelectionMode SeriesSelectionMode { get; set; }
        public SortingMode SeriesSorting { get; set; }

        // The designer clears the bindings with Nothing; the control keeps its own collection.
        public new ControlBindingsCollection DataBindings { get { return base.DataBindings; } set { } }

        public Series[] SeriesSerializable
        {
            get { return Series.ToArray(); }
            set { Series.Clear(); Series.AddRange(value); }
        }

        public event HotTrackEventHandler ObjectSelected;
        public event CustomDrawCrosshairEventHandler CustomDrawCrosshair;

        /// <summary>
        /// RefreshData only repaints here, where DevExpress reloads the series points from their
        /// data source.
        /// </summary>
        public void RefreshData() { Invalidate(); }

        /// <summary>
        /// BeginInit and EndInit are empty here, so nothing is deferred while the designer sets
        /// properties, unlike DevExpress controls.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            var hit = hits.FirstOrDefault(h => h.Item1.IsVisible(e.Location));
            ObjectSelected?.Invoke(this, hit == null ? new HotTrackEventArgs(this, null) : new HotTrackEventArgs(hit.Item2, hit.Item3));
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            pointer = e.Location;
            var hit = hits.FirstOrDefault(h => h.Item1.IsVisible(e.Location));
            if (hit == null && hovered == null) return;
            hovered = hit;
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            foreach (var hit in hits) hit.Item1.Dispose();
            hits.Clear();
            var drawn = Series.Where(s => s.Visible).Select(s => Tuple.Create(s, s.DrawnPoints())).Where(d => d.Item2.Count > 0).ToList();
            Rectangle area = Rectangle.Inflate(ClientRectangle, -8, -8);
            // A chart too small to draw shows EmptyChartText in this stub. DevExpress shows
            // SmallChartText in that case, and this stub never displays SmallChartText.
            if (drawn.Count == 0 || area.Width < 20 || area.Height < 20)
            {
                TextRenderer.DrawText(g, EmptyChartText.Text, EmptyChartText.Font ?? Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak);
                return;
            }
            bool pie = drawn[0].Item1.View is PieSeriesView;
            var legend = pie ? drawn[0].Item2.Select((p, i) => Tuple.Create(p.Argument, Palette[i % Palette.Length]))
                             : drawn.Where(d => d.Item1.ShowInLegend).Select(d => Tuple.Create(d.Item1.Name, Palette[Series.IndexOf(d.Item1) % Palette.Length]));
            if (Legend.Visibility != DefaultBoolean.False) area = DrawLegend(g, area, legend.ToList());
            if (pie) DrawPie(g, area, drawn[0].Item1, drawn[0].Item2);
            else DrawXY(g, area, drawn);
            if (hovered != null) DrawCrosshair(g);
        }

        Rectangle DrawLegend(Graphics g, Rectangle area, List<Tuple<string, Color>> entries)
        {
            int width = Math.Min(area.Width / 3, 160), y = area.Top;
            foreach (var entry in entries)
            {
                using (var brush = new SolidBrush(entry.Item2)) g.FillRectangle(brush, area.Right - 12, y + 3, 10, 10);
                TextRenderer.DrawText(g, entry.Item1, Legend.Font ?? Font, new Rectangle(area.Right - width, y, width - 16, 16), ForeColor, TextFormatFlags.Right | TextFormatFlags.EndEllipsis);
                y += 18;
            }
            return new Rectangle(area.Left, area.Top, area.Width - width - 8, area.Height);
        }

        void DrawPie(Graphics g, Rectangle area, Series series, List<SeriesPoint> points)
        {
            int size = Math.Min(area.Width, area.Height);
            var circle = new Rectangle(area.Left + (area.Width - size) / 2, area.Top + (area.Height - size) / 2, size, size);
            double total = points.Sum(p => Math.Max(0, p.Values[0]));
            float start = -90;
            for (int i = 0; i < points.Count; i++)
            {
                float sweep = total <= 0 ? 0 : (float)(Math.Max(0, points[i].Values[0]) / total * 360);
                if (sweep <= 0) continue;
                var path = new GraphicsPath();
                path.AddPie(circle, start, sweep);
                using (var brush = new SolidBrush(Palette[i % Palette.Length])) g.FillPath(brush, path);
                double middle = (start + sweep / 2) * Math.PI / 180;
                var at = new PointF(circle.Left + size / 2f + (float)(Math.Cos(middle) * size / 3), circle.Top + size / 2f + (float)(Math.Sin(middle) * size / 3));
                using (var format = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                    g.DrawString((points[i].Values[0] / total).ToString("P0"), Font, Brushes.White, at, format);
                hits.Add(Tuple.Create(path, series, points[i]));
                start += sweep;
            }
        }

        void DrawXY(Graphics g, Rectangle area, List<Tuple<Series, List<SeriesPoint>>> drawn)
        {
            var diagram = Diagram as XYDiagram;
            List<string> arguments = drawn.SelectMany(d => d.Item2.Select(p => p.Argument)).Distinct().ToList();
            if (diagram != null && diagram.AxisX.Reverse) arguments.Reverse();
            bool stacked = drawn.All(d => d.Item1.View is StackedBarSeriesView);
            IEnumerable<double> values = stacked
                ? arguments.Select(a => drawn.Sum(d => d.Item2.Where(p => p.Argument == a).Sum(p => p.Values[0])))
                : drawn.SelectMany(d => d.Item2.Select(p => p.Values[0]));
            var lines = diagram == null ? new List<ConstantLine>() : diagram.AxisY.ConstantLines.Where(l => l.Visible).ToList();
            values = values.Concat(lines.Select(l => Convert.ToDouble(l.AxisValue))).Where(v => !double.IsNaN(v)).Concat(new[] { 0.0 }).ToList();
            double min = values.Min(), max = values.Max();
            if (max <= min) max = min + 1;
            var plot = Rectangle.FromLTRB(area.Left + 60, area.Top + 4, area.Right - 4, area.Bottom - 22);
            Func<double, float> toY = v => (float)(plot.Bottom - (v - min) / (max - min) * plot.Height);
            for (int i = 0; i <= 4; i++)
            {
                double v = min + (max - min) * i / 4;
                g.DrawLine(Pens.Gainsboro, plot.Left, toY(v), plot.Right, toY(v));
                TextRenderer.DrawText(g, v.ToString("N0"), Font, new Rectangle(area.Left, (int)toY(v) - 8, 56, 16), ForeColor, TextFormatFlags.Right);
            }
            float slot = (float)plot.Width / arguments.Count;
            for (int i = 0; i < arguments.Count; i++)
                TextRenderer.DrawText(g, arguments[i], Font, new Rectangle((int)(plot.Left + i * slot), plot.Bottom + 2, (int)slot, 18), ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.EndEllipsis);
            var bars = drawn.Where(d => !(d.Item1.View is LineSeriesView)).ToList();
            var stackTops = arguments.ToDictionary(a => a, a => 0.0);
            foreach (var d in drawn)
            {
                Series series = d.Item1;
                Color color = Palette[Series.IndexOf(series) % Palette.Length];
                var linePoints = new List<PointF>();
                foreach (SeriesPoint point in d.Item2)
                {
                    int index = arguments.IndexOf(point.Argument);
                    double value = point.Values[0];
                    if (series.View != null && series.View.ColorEach) color = Palette[index % Palette.Length];
                    RectangleF box;
                    if (series.View is LineSeriesView)
                    {
                        var at = new PointF(plot.Left + (index + 0.5f) * slot, toY(value));
                        linePoints.Add(at);
                        box = new RectangleF(at.X - 4, at.Y - 4, 8, 8);
                    }
                    else
                    {
                        double from = stacked ? stackTops[point.Argument] : 0, to = from + value;
                        if (stacked) stackTops[point.Argument] = to;
                        float width = stacked ? slot * 0.6f : slot * 0.8f / Math.Max(1, bars.Count);
                        float left = plot.Left + index * slot + (stacked ? slot * 0.2f : slot * 0.1f + bars.IndexOf(d) * width);
                        box = RectangleF.FromLTRB(left, Math.Min(toY(from), toY(to)), left + width, Math.Max(toY(from), toY(to)));
                    }
                    using (var brush = new SolidBrush(color)) g.FillRectangle(brush, box);
                    if (series.LabelsVisibility == DefaultBoolean.True)
                        TextRenderer.DrawText(g, value.ToString("N0"), Font, new Point((int)box.Left, (int)box.Top - 16), ForeColor);
                    var path = new GraphicsPath();
                    path.AddRectangle(box);
                    hits.Add(Tuple.Create(path, series, point));
                }
                if (linePoints.Count > 1) using (var pen = new Pen(color, 2)) g.DrawLines(pen, linePoints.ToArray());
            }
            g.DrawLine(Pens.Gray, plot.Left, toY(0), plot.Right, toY(0));
            foreach (ConstantLine line in lines)
            {
                float at = toY(Convert.ToDouble(line.AxisValue));
                using (var pen = new Pen(Color.DarkRed) { DashStyle = DashStyle.Dash }) g.DrawLine(pen, plot.Left, at, plot.Right, at);
                TextRenderer.DrawText(g, line.Name, Font, new Point(plot.Left + 4, (int)at - 16), Color.DarkRed);
            }
        }

        // The hovered point's label: its argument as the header and the series' crosshair pattern (default: value).
        void DrawCrosshair(Graphics g)
        {
            Series series = hovered.Item2;
            SeriesPoint point = hovered.Item3;
            var args = new CustomDrawCrosshairEventArgs();
            var group = new CrosshairElementGroup();
            group.HeaderElement.Text = point.Argument;
            var element = new CrosshairElement();
            // Only the {A} and {V} placeholders, each with an optional format after a colon, are
            // replaced. Others such as {S} stay as literal text, while DevExpress fills in the
            // series name and further values.
            string pattern = series.CrosshairLabelPattern == "" ? "{V}" : series.CrosshairLabelPattern;
            element.LabelElement.Text = Regex.Replace(pattern, @"\{([AV])(?::([^}]*))?\}", m => m.Groups[1].Value == "A" ? point.Argument : point.Values[0].ToString(m.Groups[2].Value));
            group.CrosshairElements.Add(element);
            args.CrosshairElementGroups.Add(group);
            CustomDrawCrosshair?.Invoke(this, args);
            Font headerFont = group.HeaderElement.Font ?? Font, labelFont = element.LabelElement.Font ?? Font;
            Size header = TextRenderer.MeasureText(group.HeaderElement.Text, headerFont), label = TextRenderer.MeasureText(element.LabelElement.Text, labelFont);
            var box = new Rectangle(pointer.X + 12, pointer.Y + 12, Math.Max(header.Width, label.Width) + 8, header.Height + label.Height + 8);
            g.FillRectangle(Brushes.LightYellow, box);
            g.DrawRectangle(Pens.Gray, box);
            TextRenderer.DrawText(g, group.HeaderElement.Text, headerFont, new Point(box.Left + 4, box.Top + 4), Color.Black);
            TextRenderer.DrawText(g, element.LabelElement.Text, labelFont, new Point(box.Left + 4, box.Top + 4 + header.Height), Color.Black);
        }
    }
}
