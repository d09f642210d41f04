/*
 * Builds LiveCharts charts inside Windows Forms tab pages from a single options object.
 * AddTabControl creates or attaches a tab control, and AddTabPage then picks AddPieChart for pie
 * and doughnut types or AddChart for everything else, placing the chart on a new or supplied page.
 * Both chart builders replace the chart's series, add axes, set a tooltip, attach the shared
 * console-logging event handlers and, when GradientBrushZooming is set, enable horizontal zoom.
 * ClearZoom resets the first X and Y axis limits. The remaining static methods fill a given chart
 * with fixed sample data.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Documents;
using System.Windows.Input;
using System.Windows.Media;
using System.Windows.Shapes;
using LiveCharts;
using LiveCharts.Wpf;

using System.Windows.Forms;
using LiveCharts.WinForms;
using CartesianChart = LiveCharts.WinForms.CartesianChart;
using PieChart = LiveCharts.WinForms.PieChart;

namespace DORVOLIO.Winforms
{
    public static class ChartsExtensions
    {

        /// <summary>
        /// Adds the given tab control, or a new fill-docked one with a unique name, to the parent
        /// collection and returns it so callers can chain AddTabPage.
        /// </summary>
        public static TabControl AddTabControl(this System.Windows.Forms.Control.ControlCollection controlParent, TabControl? tabControlTemp = null)
        {
            if (tabControlTemp is null)
            {
                tabControlTemp = new TabControl
                {
                    Name = $"tabControl_{Guid.NewGuid()}",
                    Dock = DockStyle.Fill
                };
            }
            controlParent.Add(tabControlTemp);
            // WinForms docks controls in reverse z-order, so bringing the fill control to the
            // front makes it take only the space left by docked siblings instead of sitting under
            // them.
            tabControlTemp.BringToFront();
            return tabControlTemp;
        }

        /// <summary>
        /// Returns the page and whichever chart was built; exactly one of the two chart slots is
        /// non-null, chosen by options.ChartType.
        /// </summary>
        public static (TabPage tabPage, CartesianChart? chartControl, PieChart? pieChart) AddTabPage(this TabControl tabControl1, ChartsExtensions.ChartColumnOptions options, TabPage? tabPageTemp = null, string? title = null)
        {
            // The number comes from the current page count, e.g. with two pages already present a
            // new page is named tabPage3 and titled Page3 unless a title is given; it is not used
            // when a page is passed in.
            var tabPageNumber = tabControl1.Controls.Count + 1;
            if (tabPageTemp is null)
            {
 

                tabPageTemp = new TabPage
                {

                    Name = $"tabPage{tabPageNumber}",
                    Padding = new Padding(3),
                    Text = title ?? $"Page{tabPageNumber}",
                    UseVisualStyleBackColor = true
                };
                
            }
            CartesianChart? cartesianChart1 = null;
            PieChart? cartesianChart2 = null;
            // Only these two types go to the pie builder; every other value, including the gauge
            // and map types, is built as a cartesian chart.
            if (options.ChartType == ChartType.Pie || options.ChartType == ChartType.Doughnut)
            {
                cartesianChart2 = AddPieChart(options);
                tabPageTemp.Controls.Add(cartesianChart2);
            }
            else
            {
                cartesianChart1 = AddChart(options);
                tabPageTemp.Controls.Add(cartesianChart1);
            }
            // The page is added to the tab control after its chart, so it appears last among the
            // tabs.
            tabControl1.Controls.Add(tabPageTemp);
            return (tabPageTemp, cartesianChart1, cartesianChart2);
        }
        /// <summary>
        /// Vertical gradient from opaque blue at the top (offset 0) to transparent at the bottom
        /// (offset 1), used as the area fill under line series when GradientBrushZooming is on.
        /// </summary>
        public static LinearGradientBrush GradientBrush()
        {
            var brush = new LinearGradientBrush
            {
                StartPoint = new Point(0, 0),
                EndPoint = new Point(0, 1)
            };
            brush.GradientStops.Add(new GradientStop(Color.FromRgb(33, 148, 241), 0));
            brush.GradientStops.Add(new GradientStop(Colors.Transparent, 1));
            return brush;
        }

      

        /// <summary>
        /// Setting limits to NaN lets LiveCharts compute them from the data again, undoing any zoom
        /// or pan; only the first X and the first Y axis are reset, and both must exist.
        /// </summary>
        public static void ClearZoom(CartesianChart cartesianChart1)
        {
            cartesianChart1.AxisX[0].MinValue = double.NaN;
            cartesianChart1.AxisX[0].MaxValue = double.NaN;
            cartesianChart1.AxisY[0].MinValue = double.NaN;
            cartesianChart1.AxisY[0].MaxValue = double.NaN;
        }

        // Define a nested class to encapsulate chart options
        public class ChartColumnOptions
        {
            /// <summary>
            /// Each key becomes a series title and each value becomes that series' points.
            /// Enumeration order decides series, axis and color order.
            /// </summary>
            public Dictionary<string, IChartValues> ColumnsValues { get; set; }
            /// <summary>
            /// Title and category labels for the X axis in Column, StackedColumn and Line modes.
            /// </summary>
            public string AxisX_Title { get; set; }
            /// <summary>
            /// In Line mode these labels are used only when not null, in which case a labelled X
            /// axis is appended.
            /// </summary>
            public IList<string> AxisX_Labels { get; set; }
            public string AxisX_Formatter { get; set; }
            public string AxisY_Title { get; set; }
            /// <summary>
            /// In Line mode each entry titles the Y axis of the series at the same index, so it
            /// needs at least as many entries as ColumnsValues or indexing throws; in Row modes it
            /// holds the category labels.
            /// </summary>
            public IList<string> AxisY_Labels { get; set; }
            /// <summary>
            /// A caller-built X axis that Line mode adds once, on the first series; if AxisX_Labels
            /// is also set the chart ends up with two X axes.
            /// </summary>
            public Axis AxisX { get; set; }
            /// <summary>
            /// Used as a .NET numeric format string by most branches, but StackedColumn appends it
            /// as literal text after the value instead.
            /// </summary>
            public string AxisY_Formatter { get; set; }
            /// <summary>
            /// In Line mode this gives each line the gradient fill, a 1-pixel stroke and no point
            /// markers; both builders also turn on X-only zoom for it.
            /// </summary>
            public Boolean GradientBrushZooming { get; set; }
            public Boolean DataLabels { get; set; }
            /// <summary>
            /// Has an effect only in Line mode and only together with AxisY_Labels, binding series
            /// i to Y axis i.
            /// </summary>
            public Boolean MultipleAxes { get; set; } = false;
            public ChartType ChartType { get; set; } = ChartType.Line;

            /// <summary>
            /// Line mode colours Y axis i with entry i; from the eighth series on, index 7 and up,
            /// it falls back to DodgerBlue.
            /// </summary>
            public List<Brush> Foregrounds { get; set; } = new List<Brush>()
            {
                Brushes.DodgerBlue,
                Brushes.IndianRed,
                Brushes.DarkOliveGreen,
                Brushes.RoyalBlue,
                Brushes.FloralWhite,
                Brushes.LavenderBlush,
                Brushes.HotPink,
            };

        }
        // Define an enumeration for chart types
        public enum ChartType
        {
            /// <summary>
            /// Only Line, Column, Row, StackedColumn, StackedRow, Pie and Doughnut have dedicated
            /// branches; any other value is drawn as lines by AddChart's default branch and gets no
            /// series from AddPieChart.
            /// </summary>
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
        // Method to add a chart based on the provided options
        public static CartesianChart AddChart(ChartColumnOptions options, CartesianChart cartesianChart1 = null)
     
        {
            // When no chart is passed a new fill-docked one is made with a unique name and a
            // right-hand legend.
            if (true == (cartesianChart1 is null))
            {
                cartesianChart1 = new CartesianChart
                {
                    Dock = DockStyle.Fill,
                    Name = $"cartesianChart_{Guid.NewGuid()}",
                    LegendLocation = LegendLocation.Right
                };
            }

            // Series are replaced outright, but the axes below are appended to whatever axes the
            // chart already holds.
            cartesianChart1.Series = new SeriesCollection();
            // SharedXValues is the default, showing all series at the hovered X position; the
            // Column and Row branches replace it.
            DefaultTooltip defaultTooltip = new DefaultTooltip
            {
                SelectionMode = LiveCharts.TooltipSelectionMode.SharedXValues
            };

            switch (options.ChartType)
            {


                case ChartType.Column:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new ColumnSeries
                        {
                            Values = item.Value,
                            DataLabels = options.DataLabels,
                            Title = item.Key
                        });
                    }
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels
                    });
                    // The Y axis turns each value into text with AxisY_Formatter as the format
                    // string, e.g. "N2" shows 1234.5 as 1,234.50 in an English culture.
                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                    });

                    // Column tooltips show only the hovered column rather than every series at
                    // that category.
                    defaultTooltip = new DefaultTooltip
                    {
                        SelectionMode = LiveCharts.TooltipSelectionMode.OnlySender
                    };
                break;
                case ChartType.StackedColumn:
                    foreach (var item in options.ColumnsValues)
                    {
                        // StackMode.Values stacks the raw values, so the height of each column is
                        // the sum of all series at that index.
                        cartesianChart1.Series.Add(new StackedColumnSeries
                        {
                            Title = item.Key,
                            Values =   item.Value,
                            DataLabels = options.DataLabels,
                            StackMode = StackMode.Values
                        });
                    }
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels,
                        Separator = DefaultAxes.CleanSeparator
                    });
        
                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        LabelFormatter = value => value.ToString() + " " + options.AxisY_Formatter
                    });
                    break;
                case ChartType.Row:

                    foreach (var item in options.ColumnsValues)
                    {
                        // Rows run horizontally, so the value is on X and the categories on Y; the
                        // point label prints the X value.
                        cartesianChart1.Series.Add(new RowSeries
                        {
                            Title = item.Key,
                            Values =   item.Value,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });
                    }
                    // Categories go on the Y axis here, which is why AxisY_Labels is used as
                    // labels and not as per-series titles.
                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        Labels = options.AxisY_Labels
                    });
                    // The value axis is X, yet it still takes AxisY_Formatter as its format
                    // string.
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        LabelFormatter = val => val.ToString((options.AxisY_Formatter))
                    });

                    // SharedYValues groups the tooltip by the hovered row, matching the categories
                    // being on Y.
                    defaultTooltip = new DefaultTooltip
                    {
                        SelectionMode = LiveCharts.TooltipSelectionMode.SharedYValues
                    };
                    break;
                case ChartType.StackedRow:
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new StackedRowSeries
                        {
                            Title = item.Key,
                            Values =   item.Value,
                            StackMode = StackMode.Percentage,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });
                    }
                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        Labels = options.AxisY_Labels
                    });
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        LabelFormatter = val => val.ToString((options.AxisY_Formatter))
                    });
                    defaultTooltip = new DefaultTooltip
                    {
                        SelectionMode = LiveCharts.TooltipSelectionMode.SharedYValues
                    };
                break;
                
                case ChartType.Line:
                // Line is also the catch-all, so unsupported chart types land here.
                default:
                    for (var i = 0; i < options.ColumnsValues.Count; i++)
                    {
                        // Fetches the i-th entry in the dictionary's enumeration order; the index
                        // is needed to pair series, Y axes, colours and axis positions.
                        var item = options.ColumnsValues.Skip(i).First();
                       
                        LineSeries line =  new LineSeries
                        {
                            Values =   item.Value,
                            Title = item.Key,
                            DataLabels = options.DataLabels
                        };
                        if (options.MultipleAxes && options.AxisY_Labels != null)
                            line.ScalesYAt = i;
                        if (options.GradientBrushZooming)
                        {
                            line.Fill = GradientBrush();
                            line.StrokeThickness = 1;
                            // A null geometry hides the point markers, leaving only the stroke and
                            // gradient.
                            line.PointGeometry = null;
                        }
                            
                        cartesianChart1.Series.Add(line);

                        // With labels, each series gets its own Y axis even when MultipleAxes is
                        // false; in that case all lines still scale at axis 0.
                        if (options.AxisY_Labels != null)
                        {
                            var axY = new LiveCharts.Wpf.Axis
                            {
                                Foreground = options.Foregrounds.Count > i ? options.Foregrounds[i] : Brushes.DodgerBlue,
                                Title = options.AxisY_Labels[i],
                                Position = (i < (options.ColumnsValues.Count / 2) ? AxisPosition.LeftBottom : AxisPosition.RightTop)
                            };
                            axY.RangeChanged += AxOnRangeChanged;
                            // Without a formatter the axis keeps its default label text.
                            if (options.AxisY_Formatter != null) 
                                axY.LabelFormatter = val => val.ToString(options.AxisY_Formatter);
                            cartesianChart1.AxisY.Add(axY);
                        }
                        if (options.AxisX != null && i == 0)
                            cartesianChart1.AxisX.Add(options.AxisX);

                    }
                    // Without per-series labels a single shared Y axis is added, and only when a
                    // formatter is given; otherwise no Y axis is added here.
                    if (options.AxisY_Labels == null && options.AxisY_Formatter != null)
                    {
                        cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                        {
                            Title = options.AxisY_Title,
                            LabelFormatter = val => val.ToString((options.AxisY_Formatter))
                        });
                    }
                    if (options.AxisX_Labels != null)
                    {
                        cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                        {

                            Title = options.AxisX_Title,

                            Labels = options.AxisX_Labels,

                        });
                    }
                break;
            }

          

            cartesianChart1.DataTooltip = defaultTooltip;
      

            // The handlers are subscribed on every call, so building into the same chart again
            // adds another subscription and each event is logged once per call.
            cartesianChart1.DataClick += ChartOnDataClick;
            cartesianChart1.DataHover += Chart_OnDataHover;
            cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
            if (options.GradientBrushZooming)
                cartesianChart1.Zoom = ZoomingOptions.X;

            return cartesianChart1;
        }

      
        // Method to add a pie chart based on the provided options
        public static PieChart AddPieChart(ChartColumnOptions options, PieChart cartesianChart1 = null)
        {
            if (true == (cartesianChart1 is null))
            {
                cartesianChart1 = new PieChart
                {
                    Dock = DockStyle.Fill,
                    Name = $"pieChart_{Guid.NewGuid()}",
                    LegendLocation = LegendLocation.Right
                };
            }


            // Only the first slice is pushed out by 15 pixels; the loop sets this to 0 after the
            // first series is added.
            int pushOut = 15;
            cartesianChart1.Series = new SeriesCollection();

            DefaultTooltip defaultTooltip = new DefaultTooltip
            {
                SelectionMode = LiveCharts.TooltipSelectionMode.SharedXValues
            };
            switch (options.ChartType)
            {
                case ChartType.Pie:
                
                    // Each dictionary entry becomes one slice; its value collection should
                    // normally hold a single number, which sets the slice's share of the whole.
                    foreach (var item in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new PieSeries
                        {
                            Title = item.Key,
                            Values = item.Value,
                            DataLabels = true,
                            LabelPoint = labelPoint,
                            PushOut = pushOut
                        });
                        pushOut = 0;
                    }

                    cartesianChart1.LegendLocation = LegendLocation.Bottom;
                    break;
                case ChartType.Doughnut:

                    // A non-zero inner radius hollows the centre, turning the pie into a doughnut;
                    // 100 is in pixels.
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
                            PushOut = pushOut
                        });
                        pushOut = 0;
                    }

                    cartesianChart1.LegendLocation = LegendLocation.Bottom;
                    break;

            }

            // A pie chart has no X axis, so this tooltip is shared across the slices.
            cartesianChart1.DataTooltip = defaultTooltip;
            cartesianChart1.DataClick += ChartOnDataClick;
            cartesianChart1.DataHover += Chart_OnDataHover;
            cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
            if (options.GradientBrushZooming)
                cartesianChart1.Zoom = ZoomingOptions.X;

            return cartesianChart1;
        }
        /// <summary>
        /// Shared label for pie slices: the value and its share of the total, e.g. a value of 3 out
        /// of a total of 15 gives 3 with 20 percent in parentheses, laid out by the current
        /// culture's percent format.
        /// </summary>
        public static Func<ChartPoint, string> labelPoint = chartPoint =>
           string.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation);
        /// <summary>
        /// Each of these handlers only writes a line to the console.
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

        private static void AxOnRangeChanged(LiveCharts.Events.RangeChangedEventArgs eventArgs)
        {
            Console.WriteLine("[EVENT] axis range changed");
        }


        /// <summary>
        /// Fills a stacked-row chart with fixed sample data; a new fill-docked chart is made when
        /// none is passed.
        /// </summary>
        public static CartesianChart RowExample(CartesianChart cartesianChartRow = null)
        {
            if (true == (cartesianChartRow is null))
            {
                cartesianChartRow = new CartesianChart
                {
                    Dock = DockStyle.Fill,
                    Name = $"cartesianChart_{Guid.NewGuid()}"
                };
            }

                  cartesianChartRow.Series = new SeriesCollection
            {
                new StackedRowSeries
                {
                    // The first two series have four values each, and the third gets its fourth
                    // value after construction, so every series covers all four labels on the Y
                    // axis.
                    Values = new ChartValues<double> {4, 5, 6, 8},
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                },
                new StackedRowSeries
                {
                    Values = new ChartValues<double> {2, 5, 6, 7},
                    StackMode = StackMode.Percentage,
                    DataLabels=true,
                    LabelPoint = p => p.X.ToString()
                },
                new StackedRowSeries
                {
                    Values = new ChartValues<double> {6, 2, 7},
                    StackMode = StackMode.Percentage,
                    DataLabels=true,
                    LabelPoint = p => p.X.ToString()
                }
            };

            // ChartValues is observable, so adding a value after assignment updates the plotted
            // series.
            cartesianChartRow.Series[2].Values.Add(4d);

            cartesianChartRow.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Browser",
                Labels = new[] { "Chrome", "Mozilla", "Opera", "IE" }
            });

            // The percentage stack gives X values as fractions, and "P" shows 0.25 as a
            // percentage.
            cartesianChartRow.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                LabelFormatter = val => val.ToString("P")
            });

            DefaultTooltip defaultTooltip = new DefaultTooltip
            {
                SelectionMode = LiveCharts.TooltipSelectionMode.SharedYValues
            };
            cartesianChartRow.DataTooltip = defaultTooltip;

            return cartesianChartRow;
        }
           
        /// <summary>
        /// Fills the given chart with two fixed column series and their axes; the chart's existing
        /// axes are kept, and the new ones are appended after them.
        /// </summary>
        public static void BasicColumnExample(LiveCharts.WinForms.CartesianChart cartesianChart1)
        {
            cartesianChart1.Series = new SeriesCollection
            {
                new LiveCharts.Wpf.ColumnSeries
                {
                    Title = "2015",
                    Values = new ChartValues<double> {10, 50, 39, 50}
                },
                new LiveCharts.Wpf.ColumnSeries
                {
                    Title = "2016",
                    Values = new ChartValues<double> {11, 56, 42}
                }
            };

            // The second series starts with three values; this makes it four to match the four X
            // labels.
            cartesianChart1.Series[1].Values.Add(48d);
            cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sales Man",
                Labels = new[] { "Maria", "Susan", "Charles", "Frida" }
            });

            cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sold Apps",
                LabelFormatter = value => value.ToString("N")
            });


        }

        /// <summary>
        /// Fills the given chart with fixed line series showing plain, marker-free and
        /// square-marker lines, plus one added later with a custom marker.
        /// </summary>
        public static void BasicLineExample(LiveCharts.WinForms.CartesianChart cartesianChart1)
        {
       
            cartesianChart1.Series = new SeriesCollection
            {
                new LineSeries
                {
                    Title = "Series 1",
                    Values = new ChartValues<double> { 4, 6, 5, 2 ,7}
                },
                new LineSeries
                {
                    Title = "Series 2",
                    Values = new ChartValues<double> { 6, 7, 3, 4 ,6 },
                    PointGeometry = null
                },
                new LineSeries
                {
                    Title = "Series 2",
                    Values = new ChartValues<double> { 5, 2, 8, 3 },
                    PointGeometry = DefaultGeometries.Square,
                    PointGeometrySize = 15
                }
            };


            // Five labels match the five values of the first two series; the third reaches five
            // only after its later addition.
            cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Month",
                Labels = new[] { "Jan", "Feb", "Mar", "Apr", "May" }
            });

            cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sales",
                LabelFormatter = value => value.ToString("C")
            });

            cartesianChart1.LegendLocation = LegendLocation.Right;


            // Added at index 3, this series has no title and uses straight segments
            // (LineSmoothness 0) and a large custom path as its marker.
            cartesianChart1.Series.Add(
                        new LineSeries
                        {
                            Values = new ChartValues<double> { 5, 3, 2, 4, 5 },
                            LineSmoothness = 0,
                            PointGeometry = System.Windows.Media.Geometry.Parse("m 25 70.36218 20 -28 -20 22 -8 -6 z"),
                            PointGeometrySize = 50,
                            PointForeground = Brushes.Gray
                        });

            // Index 2 is the third series, the square-marker one, which grows from four to five
            // values here.
            cartesianChart1.Series[2].Values.Add(5d);
        }
        /// <summary>
        /// Fills the given pie chart with four single-value slices, pushing out the first.
        /// </summary>
        public static void PieChartExample(LiveCharts.WinForms.PieChart pieChart1)
        {
            // This local delegate hides the static labelPoint field but formats the label in the
            // same way.
            Func<ChartPoint, string> labelPoint = chartPoint =>
          string.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation);

            pieChart1.Series = new SeriesCollection
            {
                new PieSeries
                {
                    Title = "Maria",
                    Values = new ChartValues<double> {3},
                    PushOut = 15,
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Charles",
                    Values = new ChartValues<double> {4},
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Frida",
                    Values = new ChartValues<double> {6},
                    DataLabels = true,
                    LabelPoint = labelPoint
                },
                new PieSeries
                {
                    Title = "Frederic",
                    Values = new ChartValues<double> {2},
                    DataLabels = true,
                    LabelPoint = labelPoint
                }
            };

            pieChart1.LegendLocation = LegendLocation.Bottom;


        }
    }
}
