/*
 * Builds LiveCharts WinForms charts from a ChartColumnOptions description and hosts them in tab
 * pages. AddTabControl docks a tab control into a parent. AddTabPage creates a page and hands the
 * options to AddPieChart for Pie or Doughnut and to AddChart for every other type. Each builder
 * fills a fresh series collection, axes and tooltip according to the chart type, hooks the same
 * console-logging event handlers, and enables X zooming when GradientBrushZooming is set. Axis
 * label formatters capture the options object itself, so later changes to its formatter strings
 * reach charts already built. The remaining static methods fill charts with fixed sample data.
 */
using LiveCharts;
using LiveCharts.Events;
using LiveCharts.Helpers;
using LiveCharts.WinForms;
using LiveCharts.Wpf;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Controls.Primitives;
using System.Windows.Forms;
using System.Windows.Media;
using UserControl = System.Windows.Controls.UserControl;
using CartesianChart = LiveCharts.WinForms.CartesianChart;
using PieChart = LiveCharts.WinForms.PieChart;

namespace DORVOLIO.Winforms.Extensions
{
    /// <summary>
    /// Static helpers: two extension methods work on WinForms control collections and tab controls,
    /// and the rest take the chart as an ordinary parameter.
    /// </summary>
    public static class ChartsExtensions
    {
        /// <summary>
        /// Adds the given tab control to the collection and returns it. When none is given it
        /// creates one that fills its parent, with a GUID-suffixed name so that repeated calls
        /// never produce the same name.
        /// </summary>
        public static System.Windows.Forms.TabControl AddTabControl(this System.Windows.Forms.Control.ControlCollection controlParent, System.Windows.Forms.TabControl tabControlTemp = null)
        {
            if (tabControlTemp is null)
            {
                tabControlTemp = new System.Windows.Forms.TabControl()
                {
                    Name = $"tabControl_{Guid.NewGuid()}",
                    Dock = DockStyle.Fill,
                };
            }
            controlParent.Add(tabControlTemp);
            // In WinForms docking, the front-most control is docked last, so Fill takes only the
            // area left over by other docked siblings.
            tabControlTemp.BringToFront();
            return tabControlTemp;
        }
        /// <summary>
        /// Returns a tuple in which exactly one of Chart and PieChart is non-null, depending on
        /// options.ChartType. The chart is attached to the page before the page joins the tab
        /// control.
        /// </summary>
        public static (TabPage TabPage, CartesianChart Chart, PieChart PieChart) AddTabPage(this System.Windows.Forms.TabControl tabControl1, ChartColumnOptions options, TabPage tabPageTemp = null, string title = null)
        {
            // The count is read before the page is added. With two existing pages, a new page is
            // named tabPage3 and titled Page3 unless a title is given.
            var tabPageCount = tabControl1.Controls.Count + 1;
            if (tabPageTemp is null)
            {
                tabPageTemp = new TabPage()
                {
                    Name = $"tabPage{tabPageCount}",
                    Padding = new System.Windows.Forms.Padding(3),
                    Text = title is not null ? title : $"Page{tabPageCount}",
                    UseVisualStyleBackColor = true,
                };
            }
            CartesianChart cartesianChart1 = null;
            PieChart pie = null;
            // Only Pie and Doughnut go to the pie builder. Every other value goes to the cartesian
            // builder, including the types it has no case for.
            if (options.ChartType is ChartType.Pie or ChartType.Doughnut)
            {
                pie = AddPieChart(options);
                tabPageTemp.Controls.Add(pie);
            }
            else
            {
                cartesianChart1 = AddChart(options);
                tabPageTemp.Controls.Add(cartesianChart1);
            }
            tabControl1.Controls.Add(tabPageTemp);
            return (tabPageTemp, cartesianChart1, pie);
        }
        /// <summary>
        /// Describes the data and axes for one chart. Nothing here is validated, so callers must
        /// fill whatever the chosen ChartType reads.
        /// </summary>
        public class ChartColumnOptions
        {
            /// <summary>
            /// Each entry becomes one series, with the key as its title and the value as its
            /// points. Series follow dictionary enumeration order, and the line case uses that same
            /// order to pair series with AxisY_Labels and Foregrounds by index.
            /// </summary>
            public Dictionary<string, IChartValues> ColumnsValues { get; set; }
            public string AxisX_Title { get; set; }
            public IList<string> AxisX_Labels { get; set; }
            public string AxisX_Formatter { get; set; }
            public string AxisY_Title { get; set; }
            /// <summary>
            /// The meaning depends on the type. For Row and StackedRow these are category labels on
            /// the Y axis. For Line, each entry titles one series' own Y axis, so there must be at
            /// least as many entries as ColumnsValues.
            /// </summary>
            public IList<string> AxisY_Labels { get; set; }
            /// <summary>
            /// Added as-is as the first X axis of a line chart; the other cases do not read it.
            /// </summary>
            public Axis AxisX { get; set; }
            /// <summary>
            /// Most cases use this as a numeric format string: "N2" turns 1234.5 into 1,234.50 in
            /// English cultures. StackedColumn instead appends it after the value as a suffix, and
            /// Row and StackedRow apply it to the X axis, which carries the values there.
            /// </summary>
            public string AxisY_Formatter { get; set; }
            /// <summary>
            /// Line is both the default and the branch AddChart falls into for unhandled types.
            /// </summary>
            public ChartType ChartType { get; set; } = ChartType.Line;
            /// <summary>
            /// 渐变刷子缩放,渐蓝色,仅支持ChartType.Line,type生效
            /// </summary>
            public bool GradientBrushZooming { get; set; }
            /// <summary>
            /// 显示数据标签
            /// </summary>
            public bool DataLabels { get; set; }
            /// <summary>
            /// 多轴 (2023 年 12 月添加：这个属性可以在某些情况下很有用，因为极端系列可能会极大地限制其他系列的可视性。
            /// 但更好的解决方案是为每个系列使用各自的轴。
            /// ,ychar,可尝试使用AxisY_Labels来添加指定轴
            /// </summary>
            public bool MultipleAxes { get; set; }
            /// <summary>
            /// Per-series Y-axis colours, matched by index, read only by line charts that have
            /// AxisY_Labels. Series beyond the list's length fall back to DodgerBlue.
            /// </summary>
            public List<System.Windows.Media.Brush> Foregrounds { get; set; } = new List<System.Windows.Media.Brush>() { System.Windows.Media.Brushes.DodgerBlue, System.Windows.Media.Brushes.IndianRed, System.Windows.Media.Brushes.DarkOliveGreen, System.Windows.Media.Brushes.RoyalBlue, System.Windows.Media.Brushes.FloralWhite, System.Windows.Media.Brushes.LavenderBlush, System.Windows.Media.Brushes.HotPink };

        }
        /// <summary>
        /// Returns a new vertical brush on each call, running from opaque blue at the top (0,0) to
        /// transparent at the bottom (0,1). Used as the area fill under a line, it fades toward the
        /// baseline.
        /// </summary>
        public static LinearGradientBrush GradientBrush()
        {
            //渐变线颜色
            var gradientBrush = new LinearGradientBrush
            {
                StartPoint = new Point(0, 0),
                EndPoint = new Point(0, 1)
            };
            gradientBrush.GradientStops.Add(new GradientStop(Color.FromRgb(33, 148, 241), 0));
            gradientBrush.GradientStops.Add(new GradientStop(Colors.Transparent, 1));
            return gradientBrush;
        }
        /// <summary>
        /// 关闭缩放
        /// </summary>
        /// <param name="cartesianChart1"></param>
        public static void ClearZoom(CartesianChart cartesianChart1)
        {
            // Setting both limits to NaN returns each axis to automatic ranging, which undoes a
            // zoom or pan. Only the first X and Y axes are reset, and each collection must contain
            // at least one axis.
            cartesianChart1.AxisX[0].MinValue = double.NaN;
            cartesianChart1.AxisX[0].MaxValue = double.NaN;
            cartesianChart1.AxisY[0].MinValue = double.NaN;
            cartesianChart1.AxisY[0].MaxValue = double.NaN;
        }
        /// <summary>
        /// Works on a new chart or the given one. The series collection is replaced, but axes are
        /// only appended and the handlers are subscribed again, so a reused chart keeps its earlier
        /// axes and gains another subscription to each handler.
        /// </summary>
        public static CartesianChart AddChart(ChartColumnOptions options, CartesianChart cartesianChart1 = null)
        {
            if (cartesianChart1 is null)
            {
                cartesianChart1 = new CartesianChart() { Dock = DockStyle.Fill, Name = $"cartesianChart_{Guid.NewGuid()}", LegendLocation = LegendLocation.Right, };
            }
            cartesianChart1.Series = new SeriesCollection();
            // The shared-X tooltip is the starting choice. Column, Row and StackedRow replace it;
            // the other cases keep it.
            var defaultTooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedXValues };
            switch (options.ChartType)
            {
                case ChartType.Column:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new ColumnSeries { Values = item.Value, DataLabels = options.DataLabels, Title = item.Key });
                    }

                    cartesianChart1.AxisX.Add(new Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels
                    });

                    cartesianChart1.AxisY.Add(new Axis()
                    {
                        Title = options.AxisY_Title,
                        LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                    });

                    // Column charts swap in a different tooltip selection mode; the instance
                    // created above is discarded.
                    defaultTooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedYInSeries };
                    break;
                case ChartType.StackedColumn:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(
                        new StackedColumnSeries()
                        {
                            Title = item.Key,
                            Values = item.Value,
                            DataLabels = options.DataLabels,
                            StackMode = StackMode.Values
                        });
                    }
                    cartesianChart1.AxisX.Add(new Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels,
                        Separator = DefaultAxes.CleanSeparator,
                    });

                    // Here the formatter is concatenated as a unit: with "kg", 8 renders as "8
                    // kg". A null formatter leaves a trailing space.
                    cartesianChart1.AxisY.Add(new Axis { Title = options.AxisY_Title, LabelFormatter = value => (value.ToString() + " " + options.AxisY_Formatter) });
                    break;
                case ChartType.Row:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new RowSeries
                        {
                            Title = item.Key,
                            Values = item.Value,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });
                    }
                    // For rows the categories sit on Y, so the Y title and labels go there and X
                    // becomes the value axis.
                    cartesianChart1.AxisY.Add(new Axis
                    {
                        Title = options.AxisY_Title,
                        Labels = options.AxisY_Labels
                    });
                    // The value axis is untitled and takes the Y formatter, because it carries the
                    // values.
                    cartesianChart1.AxisX.Add(new Axis()
                    {
                        LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                    });
                    defaultTooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedYValues };
                    break;
                case ChartType.StackedRow:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new StackedRowSeries()
                        {
                            Title = item.Key,
                            Values = item.Value,
                            StackMode = StackMode.Percentage,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });
                    }
                    cartesianChart1.AxisY.Add(new Axis
                    {
                        Title = options.AxisY_Title,
                        Labels = options.AxisY_Labels
                    });
                    cartesianChart1.AxisX.Add(new Axis()
                    {
                        LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                    });
                    defaultTooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedYValues };
                    break;

                case ChartType.Line:
                default:
                    // The loop is indexed because i also selects the Y-axis title, its colour, its
                    // side and the ScalesYAt target. Skip(i).First() walks the dictionary from the
                    // start on each pass, in the same order a foreach would use.
                    for (var i = 0; i < options.ColumnsValues.Count; i++)
                    {
                        var values = options.ColumnsValues.Skip(i).First();
                        var lineSeries = new LineSeries
                        {
                            Values = values.Value,
                            Title = values.Key,
                            DataLabels = options.DataLabels
                        };

                        // ScalesYAt = i binds series i to AxisY[i]. This lines up because, when
                        // AxisY_Labels is set, the block below adds exactly one Y axis per series
                        // in the same order.
                        if (options.MultipleAxes && options.AxisY_Labels is not null)
                            lineSeries.ScalesYAt = i;
                        //设定渐蓝色
                        if (options.GradientBrushZooming)
                        {
                            // A gradient fill, thin stroke and no point markers suit dense data
                            // that will be zoomed along X.
                            lineSeries.Fill = GradientBrush();
                            lineSeries.StrokeThickness = 1;
                            lineSeries.PointGeometry = null;
                        }
                        cartesianChart1.Series.Add(lineSeries);



                        if (options.AxisY_Labels is not null)
                        {
                            var axY = new Axis
                            {
                                Foreground = options.Foregrounds.Count > i ? options.Foregrounds[i] : System.Windows.Media.Brushes.DodgerBlue,
                                Title = options.AxisY_Labels[i],
                                Position = i >= options.ColumnsValues.Count / 2 ? AxisPosition.RightTop : AxisPosition.LeftBottom,
                            };
                            // Range changes are only written to the console.
                            axY.RangeChanged += AxOnRangeChanged;
                            if (!(options.AxisY_Formatter is null))
                                axY.LabelFormatter = val => val.ToString(options.AxisY_Formatter);
                            cartesianChart1.AxisY.Add(axY);
                        }
                        // This runs inside the loop, so the supplied AxisX is added only on the
                        // first pass.
                        if (i == 0 && !(options.AxisX is null))
                            cartesianChart1.AxisX.Add(options.AxisX);
                    }
                    // Without per-series axes, a titled Y axis is added only when a formatter is
                    // given; otherwise the chart keeps its default Y axis.
                    if (options.AxisY_Labels is null && !(options.AxisY_Formatter is null))
                    {
                        cartesianChart1.AxisY.Add(new Axis { Title = options.AxisY_Title, LabelFormatter = val => val.ToString(options.AxisY_Formatter) });
                    }
                    // This labelled axis is added after any supplied AxisX, so the supplied one
                    // stays at index 0.
                    if (!(options.AxisX_Labels is null))
                    {
                        cartesianChart1.AxisX.Add(new Axis { Title = options.AxisX_Title, Labels = options.AxisX_Labels });
                    }
                    break;
            }

            // Assigned after the switch, so the tooltip chosen by whichever case ran is the one
            // applied.
            cartesianChart1.DataTooltip = defaultTooltip;

            // All three handlers only write to the console.
            cartesianChart1.DataClick += ChartOnDataClick;
            cartesianChart1.DataHover += Chart_OnDataHover;
            cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
            //渐变缩放
            if (options.GradientBrushZooming)
                cartesianChart1.Zoom = ZoomingOptions.X;
            return cartesianChart1;
        }
        /// <summary>
        /// Follows the same pattern as AddChart for pie charts; the parameter named cartesianChart1
        /// is a PieChart. Only Pie and Doughnut add series, so any other type leaves the collection
        /// empty.
        /// </summary>
        public static PieChart AddPieChart(ChartColumnOptions options, PieChart cartesianChart1 = null)
        {
            if (cartesianChart1 is null)
            {
                cartesianChart1 = new PieChart() { Dock = DockStyle.Fill, Name = $"pieChart_{Guid.NewGuid()}", LegendLocation = LegendLocation.Right, };
            }
            // pushOut is zeroed after the first series, so only the first slice is pulled out from
            // the centre, by 15.
            var pushOut = 15;
            cartesianChart1.Series = new SeriesCollection();
            var defaultTooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedXValues };
            switch (options.ChartType)
            {
                case ChartType.Pie:
                    foreach (var item in options.ColumnsValues)
                    {
                        // Every slice is labelled through the static labelPoint field, which
                        // prints the value and its share of the total.
                        cartesianChart1.Series.Add(new PieSeries
                        {
                            Title = item.Key,
                            Values = item.Value,
                            DataLabels = true,
                            LabelPoint = labelPoint,
                            PushOut = pushOut,
                        });
                        pushOut = 0;
                    }

                    // The legend moves below the chart, replacing the Right set at creation.
                    cartesianChart1.LegendLocation = LegendLocation.Bottom;
                    break;
                case ChartType.Doughnut:
                    // A non-zero inner radius cuts out the centre, turning the pie into a
                    // doughnut.
                    cartesianChart1.InnerRadius = 100;
                    cartesianChart1.LegendLocation = LegendLocation.Right;
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new PieSeries
                        {
                            Title = item.Key,
                            Values = item.Value,
                            DataLabels = true,
                            LabelPoint = labelPoint,
                            PushOut = pushOut,
                        });
                        pushOut = 0;
                    }
                    // This Bottom setting replaces the Right assigned at the start of this case.
                    cartesianChart1.LegendLocation = LegendLocation.Bottom;
                    break;
            }
            cartesianChart1.DataTooltip = defaultTooltip;

            cartesianChart1.DataClick += ChartOnDataClick;
            cartesianChart1.DataHover += Chart_OnDataHover;
            cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
            //渐变缩放
            if (options.GradientBrushZooming)
                cartesianChart1.Zoom = ZoomingOptions.X;
            return cartesianChart1;
        }


        /// <summary>
        /// Only Line, Column, Row, StackedColumn, StackedRow, Pie and Doughnut have their own
        /// handling. AddChart draws the rest as line charts.
        /// </summary>
        public enum ChartType
        {
            Line,
            Column,
            Row,
            StackedColumn,
            StackedRow,
            StackedArea,
            StepLine,
            ScatterPlot,
            Bubbles,
            OpenHighLowClose,
            Pie,
            Doughnut,
            SolidGauge,
            AngularGauge,
            Heat,
            GeoMaps
        }

        /// <summary>
        /// For row series, X holds the value and Y the category index.
        /// </summary>
        private static void ChartOnDataClick(object sender, ChartPoint p)
        {
            Console.WriteLine("[EVENT] You clicked (" + p.X + ", " + p.Y + ")");
        }

        private static void Chart_OnDataHover(object sender, ChartPoint p)
        {
            Console.WriteLine("[EVENT] you hovered over " + p.X + ", " + p.Y);
        }

        private static void ChartOnUpdaterTick(object sender)
        {
            Console.WriteLine("[EVENT] chart was updated");
        }

        private static void AxOnRangeChanged(RangeChangedEventArgs eventArgs)
        {
            Console.WriteLine("[EVENT] axis range changed");
        }

        /// <summary>
        /// A fixed demo of a percentage-stacked row chart with four browser categories. It uses a
        /// new chart when none is given.
        /// </summary>
        public static CartesianChart RowExample(CartesianChart cartesianChartRow = null)
        {
            if (cartesianChartRow is null)
            {
                cartesianChartRow = new CartesianChart() { Dock = DockStyle.Fill, Name = $"cartesianChart_{Guid.NewGuid()}", };
            }
            var chart = cartesianChartRow;
            chart.Series = new SeriesCollection
            {
                new StackedRowSeries()
                {
                    Values = new ChartValues<double> { 4, 5, 6, 8 },
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                },
                new StackedRowSeries()
                {
                    Values = new ChartValues<double> { 2, 5, 6, 7 },
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                },
                new StackedRowSeries()
                {
                    Values = new ChartValues<double> { 6, 2, 7 },
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                }
            };

            // Adding a fourth value gives the third series four points, one for each Y-axis label.
            chart.Series[2].Values.Add(4d);

            chart.AxisY.Add(new Axis
            {
                Title = "Browser",
                Labels = new[] { "Chrome", "Mozilla", "Opera", "IE" }
            });

            chart.AxisX.Add(new Axis()
            {
                LabelFormatter = val => val.ToString("P")
            });
            // SharedYValues groups the tooltip by category row, listing every series on that row.
            var Tooltip = new DefaultTooltip() { SelectionMode = TooltipSelectionMode.SharedYValues };

            chart.DataTooltip = Tooltip;
            return cartesianChartRow;
        }

        //So, the Column example is pretty simple, it shows settings a column chart, 
        //we only need to create the collection and add the corresponding data objects, notice that this chart implements a collection of CartesianSeries
        public static void BasicColumnExample(CartesianChart cartesianChart1)
        {
            // Demo data: the second series starts with three values, and the Add below brings it
            // to four, one per salesperson label.
            cartesianChart1.Series = new SeriesCollection
            {
                new ColumnSeries
                {
                    Title = "2015",
                    Values = new ChartValues<double> {10, 50, 39, 50}
                },
                new ColumnSeries
                {
                    Title = "2016",
                    Values = new ChartValues<double> {11, 56, 42}
                }
            };

            //adding series will update the chart but also creates an animation,
            //you can use this trick  if you need to call chart.Update()
            //only one time 
            cartesianChart1.Series[1]
                .Values.Add((double)48);

            cartesianChart1.AxisX.Add(new Axis
            {
                Title = "Sales Man",
                Labels = new[] { "Maria", "Susan", "Charles", "Frida" }
            });
            cartesianChart1.AxisY.Add(new Axis()
            {
                Title = "Sold Apps",
                LabelFormatter = value => value.ToString("N")
            });
        }

        //The line series is permorfed the same way, just notice that this chart also adds a Geometry to the Y axis in a pretty simple way.
        public static void BasicLineExample(CartesianChart cartesianChart1)
        {
            // Demo of three point styles: the defaults, no markers (null PointGeometry), and
            // 15-size squares. The third series gets a fifth value further down, matching the five
            // month labels.
            cartesianChart1.Series = new SeriesCollection
            {
                new LineSeries
                {
                    Title = "Series 1",
                    Values = new ChartValues<double> {4, 6, 5, 2 ,7}
                },
                new LineSeries
                {
                    Title = "Series 2",
                    Values = new ChartValues<double> {6, 7, 3, 4 ,6},
                    PointGeometry = null
                },
                new LineSeries
                {
                    Title = "Series 2",
                    Values = new ChartValues<double> {5, 2, 8, 3},
                    PointGeometry = DefaultGeometries.Square,
                    PointGeometrySize = 15
                }
            };

            cartesianChart1.AxisX.Add(new Axis
            {
                Title = "Month",
                Labels = new[] { "Jan", "Feb", "Mar", "Apr", "May" }
            });

            cartesianChart1.AxisY.Add(new Axis
            {
                Title = "Sales",
                LabelFormatter = value => value.ToString("C")
            });

            //modifying the series collection will animate and update the chart
            cartesianChart1.Series.Add(new LineSeries
            {
                Values = new ChartValues<double> { 5, 3, 2, 4, 5 },
                LineSmoothness = 0, //0: straight lines, 1: really smooth lines
                PointGeometry = Geometry.Parse("m 25 70.36218 20 -28 -20 22 -8 -6 z"),
                PointGeometrySize = 50,
                PointForeground = System.Windows.Media.Brushes.Gray
            });

            //modifying any series values will also animate and update the chart
            cartesianChart1.Series[2].Values.Add(5d);

            cartesianChart1.LegendLocation = LegendLocation.Right;
        }

        /// <summary>
        /// 这种制作方法不展示
        /// </summary>
        /// <param name="pieChart1"></param>
        public static void PieChartExample(PieChart pieChart1)
        {
            // This local labelPoint hides the static field of the same name and casts Y to double.
            // Maria's 3 out of a total of 15 has Participation 0.2, so it prints 3 and 20.00 with
            // a percent sign.
            System.Func<ChartPoint, string> labelPoint = chartPoint =>
                    string.Format("{0} ({1:P})", (double)chartPoint.Y, chartPoint.Participation);

            // Each person is a separate series holding one value, so each becomes one slice; only
            // Maria's is pushed out.
            pieChart1.Series = new SeriesCollection
            {
                new PieSeries
                {
                    Title = "Maria",
                    Values = new ChartValues<double> { 3 },
                    PushOut = 15,
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Charles",
                    Values = new ChartValues<double> {4 },
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Frida",
                    Values = new ChartValues<double> { 6 },
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Frederic",
                    Values = new ChartValues<double> { 2 },
                    DataLabels = true,
                    LabelPoint = labelPoint
                }
            };
            pieChart1.LegendLocation = LegendLocation.Bottom;
        }

        /// <summary>
        /// The shared slice label used by AddPieChart shows the value, then its share of all
        /// series. A value of 6 in a total of 15 has Participation 0.4 and prints 6 and 40.00 with
        /// a percent sign.
        /// </summary>
        public static System.Func<ChartPoint, string> labelPoint = chartPoint =>
                string.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation);
    }
}
