// Stand-in for the core of LiveCharts v0 (namespaces LiveCharts, LiveCharts.Defaults, LiveCharts.Events,
// LiveCharts.Helpers; not served for net48): value collections, series collection, chart points and the enums the
// chart code sets. Nothing here animates; the WinForms charts draw these values plainly.
using System;
using System.Collections;
using System.Collections.ObjectModel;

namespace LiveCharts
{
    /// <summary>The values of one series.</summary>
    public interface IChartValues : IList { }

    public class ChartValues<T> : ObservableCollection<T>, IChartValues { }

    /// <summary>What a chart needs of a series (the series types are in LiveCharts.Wpf).</summary>
    public interface ISeriesView
    {
        string Title { get; set; }
        IChartValues Values { get; set; }
    }

    public class SeriesCollection : ObservableCollection<ISeriesView> { }

    /// <summary>A drawn point, as handed to labels and events.</summary>
    public class ChartPoint
    {
        public double X { get; set; }
        public double Y { get; set; }
        /// <summary>The point's share of its chart's total (pie charts).</summary>
        public double Participation { get; set; }
    }

    public enum LegendLocation { None, Top, Bottom, Left, Right }

    public enum TooltipSelectionMode { Auto, OnlySender, SharedXValues, SharedYValues, SharedXInSeries, SharedYInSeries }

    public enum ZoomingOptions { None, X, Y, Xy }

    public enum AxisPosition { LeftBottom, RightTop }

    public enum StackMode { Values, Percentage }

    public delegate void DataClickHandler(object chart, ChartPoint chartPoint);

    public delegate void DataHoverHandler(object chart, ChartPoint chartPoint);

    public delegate void UpdaterTickHandler(object sender);

    /// <summary>The Y value of a point of any kind the collections hold.</summary>
    public static class ChartValueReader
    {
        public static double ValueOf(object item)
        {
            switch (item)
            {
                case Defaults.DateTimePoint p: return p.Value;
                case IConvertible c: return c.ToDouble(System.Globalization.CultureInfo.InvariantCulture);
                default: return 0;
            }
        }
    }
}

namespace LiveCharts.Defaults
{
    public class DateTimePoint
    {
        public DateTimePoint() { }

        public DateTimePoint(DateTime dateTime, double value)
        {
            DateTime = dateTime;
            Value = value;
        }

        public DateTime DateTime { get; set; }
        public double Value { get; set; }
    }
}

namespace LiveCharts.Events
{
    public class RangeChangedEventArgs : EventArgs { }

    public delegate void RangeChangedHandler(RangeChangedEventArgs eventArgs);
}

// The chart code imports this namespace and uses nothing of it; a namespace needs a type to exist.
namespace LiveCharts.Helpers
{
    public static class HelpersInfo { }
}
