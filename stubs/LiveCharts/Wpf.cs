// Stand-in for LiveCharts.Wpf of LiveCharts v0 (not served for net48): axes, separators, tooltip and the series
// types, holding what the chart code sets on them. The WinForms charts read them to draw.
using System;
using System.Collections.Generic;
using System.Windows.Media;
using LiveCharts.Events;

namespace LiveCharts.Wpf
{
    public class Separator
    {
        public double Step { get; set; } = double.NaN;
    }

    public static class DefaultAxes
    {
        public static Separator CleanSeparator => new Separator();
    }

    public static class DefaultGeometries
    {
        public static Geometry Square => Geometry.Parse("M 0 0 H 1 V 1 H 0 Z");
    }

    public class Axis
    {
        public string Title { get; set; }
        public IList<string> Labels { get; set; }
        public Func<double, string> LabelFormatter { get; set; }
        public double MinValue { get; set; } = double.NaN;
        public double MaxValue { get; set; } = double.NaN;
        public Separator Separator { get; set; }
        public Brush Foreground { get; set; }
        public AxisPosition Position { get; set; }

        public event RangeChangedHandler RangeChanged;
    }

    public class DefaultTooltip
    {
        public TooltipSelectionMode SelectionMode { get; set; }
    }

    public abstract class Series : ISeriesView
    {
        public string Title { get; set; }
        public IChartValues Values { get; set; }
        public bool DataLabels { get; set; }
        public Func<ChartPoint, string> LabelPoint { get; set; }
        public Brush Fill { get; set; }
        public double StrokeThickness { get; set; } = 2;
        public int ScalesYAt { get; set; }
    }

    public class LineSeries : Series
    {
        public Geometry PointGeometry { get; set; }
        public double PointGeometrySize { get; set; } = 8;
        public Brush PointForeground { get; set; }
        public double LineSmoothness { get; set; } = 0.7;
    }

    public class ColumnSeries : Series { }

    public class RowSeries : Series { }

    public class StackedColumnSeries : Series
    {
        public StackMode StackMode { get; set; }
    }

    public class StackedRowSeries : Series
    {
        public StackMode StackMode { get; set; }
    }

    public class PieSeries : Series
    {
        public double PushOut { get; set; }
    }
}
