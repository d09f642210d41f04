// Stand-in for LiveCharts.WinForms of LiveCharts v0 (not served for net48): CartesianChart and PieChart keep the
// series and axes they are given and draw them plainly with GDI+ (lines, columns, rows, pie slices, a legend),
// without animation, zoom or tooltips.
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using LiveCharts.Wpf;

namespace LiveCharts.WinForms
{
    public class AxesCollection : List<Axis> { }

    public abstract class ChartControl : UserControl
    {
        private SeriesCollection series = new SeriesCollection();

        protected ChartControl()
        {
            DoubleBuffered = true;
            BackColor = Color.White;
            ResizeRedraw = true;
        }

        public SeriesCollection Series
        {
            get => series;
            set
            {
                if (series != null) series.CollectionChanged -= OnSeriesChanged;
                series = value;
                if (series != null) series.CollectionChanged += OnSeriesChanged;
                Invalidate();
            }
        }

        public LegendLocation LegendLocation { get; set; }
        public DefaultTooltip DataTooltip { get; set; }
        public ZoomingOptions Zoom { get; set; }

        public event DataClickHandler DataClick;
        public event DataHoverHandler DataHover;
        public event UpdaterTickHandler UpdaterTick;

        private void OnSeriesChanged(object sender, NotifyCollectionChangedEventArgs e) => Invalidate();

        protected static readonly Color[] Palette =
            { Color.DodgerBlue, Color.IndianRed, Color.SeaGreen, Color.Orange, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.HotPink };

        protected static Color ColorOf(Series s, int index) =>
            s?.Fill?.DrawColor is Color c && c.A > 0 ? c : Palette[index % Palette.Length];

        protected static double[] ValuesOf(ISeriesView s) =>
            s?.Values == null ? new double[0] : s.Values.Cast<object>().Select(ChartValueReader.ValueOf).ToArray();

        /// <summary>Draws the legend (series titles with their colours) and returns the room left for the plot.</summary>
        protected Rectangle DrawLegend(Graphics g, IList<(string Title, Color Color)> items)
        {
            var area = new Rectangle(ClientRectangle.X + 40, ClientRectangle.Y + 10, ClientRectangle.Width - 60, ClientRectangle.Height - 40);
            if (LegendLocation == LegendLocation.None || items.Count == 0) return area;
            bool side = LegendLocation == LegendLocation.Right || LegendLocation == LegendLocation.Left;
            int legendWidth = side ? 120 : area.Width;
            int x = LegendLocation == LegendLocation.Right ? area.Right - legendWidth : area.Left;
            int y = LegendLocation == LegendLocation.Bottom ? area.Bottom - 16 : area.Top;
            foreach (var (title, color) in items)
            {
                using (var b = new SolidBrush(color)) g.FillRectangle(b, x, y + 3, 10, 10);
                g.DrawString(title ?? "", Font, Brushes.Black, x + 14, y);
                if (side) y += 18; else x += 14 + (int)g.MeasureString(title ?? "", Font).Width + 12;
            }
            if (LegendLocation == LegendLocation.Right) area.Width -= legendWidth + 10;
            else if (LegendLocation == LegendLocation.Left) { area.X += legendWidth + 10; area.Width -= legendWidth + 10; }
            else if (LegendLocation == LegendLocation.Bottom) area.Height -= 24;
            else { area.Y += 24; area.Height -= 24; }
            return area;
        }
    }

    public class CartesianChart : ChartControl
    {
        public AxesCollection AxisX { get; set; } = new AxesCollection();
        public AxesCollection AxisY { get; set; } = new AxesCollection();

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            var list = (Series ?? new SeriesCollection()).ToList();
            var plot = DrawLegend(g, list.Select((s, i) => (s.Title, ColorOf(s as Series, i))).ToList());
            var values = list.Select(ValuesOf).ToList();
            bool horizontal = list.Any(s => s is RowSeries || s is StackedRowSeries);
            bool stacked = list.Any(s => s is StackedColumnSeries || s is StackedRowSeries);
            bool percent = list.Any(s => s is StackedColumnSeries sc && sc.StackMode == StackMode.Percentage || s is StackedRowSeries sr && sr.StackMode == StackMode.Percentage);
            int count = values.Count == 0 ? 0 : values.Max(v => v.Length);
            if (count == 0) return;
            var totals = Enumerable.Range(0, count).Select(i => values.Sum(v => i < v.Length ? v[i] : 0)).ToArray();
            double max = stacked ? (percent ? 1 : totals.Max()) : values.SelectMany(v => v).DefaultIfEmpty(0).Max();
            double min = stacked ? 0 : Math.Min(0, values.SelectMany(v => v).DefaultIfEmpty(0).Min());
            if (max <= min) max = min + 1;
            var labels = (horizontal ? AxisY : AxisX).FirstOrDefault(a => a.Labels != null)?.Labels;
            var valueAxis = (horizontal ? AxisX : AxisY).FirstOrDefault();
            g.DrawRectangle(Pens.Gray, plot);
            g.DrawString(valueAxis?.LabelFormatter?.Invoke(max) ?? max.ToString("0.##"), Font, Brushes.DimGray, plot.Left - 38, plot.Top);
            double slot = (horizontal ? plot.Height : plot.Width) / (double)count;
            Func<double, float> scale = v => (float)((v - min) / (max - min) * (horizontal ? plot.Width : plot.Height));
            for (int i = 0; i < count; i++)
            {
                string label = labels != null && i < labels.Count ? labels[i] : (i + 1).ToString();
                if (horizontal) g.DrawString(label, Font, Brushes.DimGray, 2, plot.Top + (float)(slot * i));
                else g.DrawString(label, Font, Brushes.DimGray, plot.Left + (float)(slot * i), plot.Bottom + 2);
            }
            var bars = list.Where(s => !(s is LineSeries)).ToList();
            double stackBase;
            for (int i = 0; i < count; i++)
            {
                stackBase = 0;
                for (int k = 0; k < list.Count; k++)
                {
                    if (list[k] is LineSeries || i >= values[k].Length) continue;
                    double v = percent && totals[i] != 0 ? values[k][i] / totals[i] : values[k][i];
                    int b = bars.IndexOf(list[k]);
                    float width = (float)(stacked ? slot * 0.7 : slot * 0.8 / bars.Count);
                    float offset = (float)(slot * i + slot * 0.1 + (stacked ? 0 : width * b));
                    float from = scale(stacked ? stackBase : Math.Max(min, 0)), to = scale(stacked ? stackBase + v : v);
                    var rect = horizontal
                        ? new RectangleF(plot.Left + Math.Min(from, to), plot.Top + offset, Math.Abs(to - from), width)
                        : new RectangleF(plot.Left + offset, plot.Bottom - Math.Max(from, to), width, Math.Abs(to - from));
                    using (var brush = new SolidBrush(ColorOf(list[k] as Series, k))) g.FillRectangle(brush, rect);
                    if ((list[k] as Series)?.DataLabels == true)
                        g.DrawString(LabelOf(list[k] as Series, i, values[k][i]), Font, Brushes.Black, rect.X, rect.Y);
                    if (stacked) stackBase += v;
                }
            }
            for (int k = 0; k < list.Count; k++)
            {
                if (!(list[k] is LineSeries line) || values[k].Length == 0) continue;
                var points = values[k].Select((v, i) => new PointF(plot.Left + (float)(slot * (i + 0.5)), plot.Bottom - scale(v))).ToArray();
                using (var pen = new Pen(ColorOf(line, k), (float)Math.Max(1, line.StrokeThickness)))
                    if (points.Length > 1) g.DrawLines(pen, points);
                using (var brush = new SolidBrush(ColorOf(line, k)))
                    for (int i = 0; i < points.Length; i++)
                    {
                        if (line.PointGeometry != null || points.Length == 1) g.FillRectangle(brush, points[i].X - 3, points[i].Y - 3, 6, 6);
                        if (line.DataLabels) g.DrawString(LabelOf(line, i, values[k][i]), Font, Brushes.Black, points[i].X, points[i].Y - 14);
                    }
            }
        }

        private static string LabelOf(Series s, int index, double value) =>
            s?.LabelPoint?.Invoke(new ChartPoint { X = index, Y = value }) ?? value.ToString("0.##");
    }

    public class PieChart : ChartControl
    {
        public double InnerRadius { get; set; }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            var list = (Series ?? new SeriesCollection()).ToList();
            var plot = DrawLegend(g, list.Select((s, i) => (s.Title, ColorOf(s as Series, i))).ToList());
            var sums = list.Select(s => ValuesOf(s).Sum()).ToArray();
            double total = sums.Sum();
            int size = Math.Min(plot.Width, plot.Height);
            if (total <= 0 || size <= 0) return;
            var circle = new Rectangle(plot.Left + (plot.Width - size) / 2, plot.Top + (plot.Height - size) / 2, size, size);
            float start = -90;
            for (int k = 0; k < list.Count; k++)
            {
                float sweep = (float)(sums[k] / total * 360);
                using (var brush = new SolidBrush(ColorOf(list[k] as Series, k))) g.FillPie(brush, circle, start, sweep);
                if ((list[k] as Series)?.DataLabels == true)
                {
                    double mid = (start + sweep / 2) * Math.PI / 180;
                    var text = (list[k] as Series).LabelPoint?.Invoke(new ChartPoint { X = k, Y = sums[k], Participation = sums[k] / total }) ?? sums[k].ToString("0.##");
                    g.DrawString(text, Font, Brushes.Black, circle.Left + size / 2 + (float)(Math.Cos(mid) * size / 3), circle.Top + size / 2 + (float)(Math.Sin(mid) * size / 3));
                }
                start += sweep;
            }
            if (InnerRadius > 0)
            {
                int r = (int)Math.Min(InnerRadius, size / 2.0 - 10);
                using (var back = new SolidBrush(BackColor)) g.FillEllipse(back, circle.Left + size / 2 - r, circle.Top + size / 2 - r, 2 * r, 2 * r);
            }
        }
    }
}
