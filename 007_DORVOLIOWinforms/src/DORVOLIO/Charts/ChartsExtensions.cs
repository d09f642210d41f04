/*
 * Builds LiveCharts WinForms charts from a ChartColumnOptions description and places them on tab
 * pages. AddTabControl creates or attaches a TabControl, and AddTabPage adds a page to it.
 * AddTabPage routes Pie and Doughnut to AddPieChart and every other ChartType to AddChart. Both
 * builders replace the chart's series, pick axes and tooltip mode by chart type, and attach the
 * same console-logging event handlers. The Example methods fill a given chart with fixed sample
 * data instead of options.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Media;
using LiveCharts;
using LiveCharts.Defaults;
using LiveCharts.Events;
using LiveCharts.Wpf;
using DORVOLIO.Services;
using LiveCharts.WinForms;
using System.Windows.Forms;

namespace DORVOLIO.Charts
{
    public static class ChartsExtensions
    {
        /// <summary>
        /// Reuses the passed TabControl or creates a docked-fill one with a unique GUID-based name,
        /// then adds it to the parent collection. BringToFront puts it first in z-order, so
        /// WinForms docks it last and it fills only the space other docked siblings leave.
        /// </summary>
        public static TabControl AddTabControl(this Control.ControlCollection controlParent, TabControl tabControlTemp = null)
        {
            if (tabControlTemp== null)
            {
                tabControlTemp= new TabControl
                {
                    Name =   $"tabControl_{Guid.NewGuid()}",
                };
                tabControlTemp.Dock= System.Windows.Forms.DockStyle.Fill;
            }
            controlParent.Add(tabControlTemp);
            tabControlTemp.BringToFront();
            return tabControlTemp;
        }
        /// <summary>
        /// Only Pie and Doughnut produce a PieChart in AddTabPage. Column, StackedColumn, Row and
        /// StackedRow have their own branches in AddChart, and every other value falls to its
        /// line-series default branch.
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
        /// Returns a tuple where exactly one of the two chart fields is set and the other is null,
        /// according to options.ChartType. Callers must check which chart was built before using
        /// it.
        /// </summary>
        public static (System.Windows.Forms.TabPage tabPage, LiveCharts.WinForms.CartesianChart cartesianChart1, LiveCharts.WinForms.PieChart
            pieChart1) AddTabPage(this System.Windows.Forms.TabControl tabControl1, ChartColumnOptions options, System.Windows.Forms.TabPage tabPageTemp = null, string title =null)
        {
            // The page number is one more than the current page count. For example, with two pages
            // already present, a new page is named "tabPage3" and titled "Page3" when no title is
            // given.
            var pageCount = tabControl1.Controls.Count+1;
            // A caller-supplied page is used as is, so its name and text are left unchanged.
            if (tabPageTemp == null)
            {
                tabPageTemp = new System.Windows.Forms.TabPage();
                tabPageTemp.Name = $"tabPage{pageCount}";
                tabPageTemp.Padding = new System.Windows.Forms.Padding(3);
                tabPageTemp.Text = title==null ? $"Page{pageCount}" : title;
                tabPageTemp.UseVisualStyleBackColor = true;
            }
            LiveCharts.WinForms.CartesianChart cartesianChart1=null;
            LiveCharts.WinForms.PieChart pieChart1=null;
            if (options.ChartType == ChartType.Pie|| options.ChartType == ChartType.Doughnut)
            {
                pieChart1 = AddPieChart(options);
                tabPageTemp.Controls.Add(pieChart1);
            }
            else
            {
                cartesianChart1 = AddChart(options);
                tabPageTemp.Controls.Add(cartesianChart1);
            }
            // The chart is added to the page before the page is added to the tab control, so the
            // page is complete when it appears.
            tabControl1.Controls.Add(tabPageTemp);
            return (tabPageTemp, cartesianChart1, pieChart1);
        }

        /// <summary>
        /// Returns a new brush on each call. Its coordinates are relative to the filled shape,
        /// running top to bottom from opaque blue at the top edge to transparent at the bottom
        /// edge.
        /// </summary>
        public static LinearGradientBrush GradientBrush()
        {
            var gradientBrush = new LinearGradientBrush
            {
                StartPoint = new System.Windows.Point(0, 0),
                EndPoint = new System.Windows.Point(0, 1)
            };
            gradientBrush.GradientStops.Add(new GradientStop(System.Windows.Media.Color.FromRgb(33, 148, 241), 0));
            gradientBrush.GradientStops.Add(new GradientStop(System.Windows.Media.Colors.Transparent, 1));
            return gradientBrush;
        }

        /// <summary>
        /// Setting both limits of the first X and first Y axis to NaN returns them to automatic
        /// range, undoing any zoom or pan. The chart needs at least one axis in each collection,
        /// otherwise indexing [0] throws.
        /// </summary>
        public static void ClearZoom(LiveCharts.WinForms.CartesianChart cartesianChart1)
        {
            (cartesianChart1.AxisX)[0].MinValue = double.NaN;
            (cartesianChart1.AxisX)[0].MaxValue = double.NaN;
            (cartesianChart1.AxisY)[0].MinValue = double.NaN;
            (cartesianChart1.AxisY)[0].MaxValue = double.NaN;
        }
        /// <summary>
        /// The Series collection is replaced, but existing AxisX and AxisY entries are not cleared.
        /// Calling this again on the same chart therefore adds further axes next to the old ones.
        /// </summary>
        public static LiveCharts.WinForms.CartesianChart AddChart(ChartColumnOptions options,
            LiveCharts.WinForms.CartesianChart cartesianChart1 = null )
        {
            if (cartesianChart1 == null)
            {
                cartesianChart1 = new LiveCharts.WinForms.CartesianChart();
                cartesianChart1.Dock = System.Windows.Forms.DockStyle.Fill;
                cartesianChart1.Name = $"cartesianChart_{Guid.NewGuid()}";
                cartesianChart1.LegendLocation = LegendLocation.Right;
            }

            cartesianChart1.Series = new SeriesCollection();
            // SharedYValues is the tooltip mode kept by the default line branch. Column and the
            // row branches overwrite it, and StackedColumn keeps it.
            var tooltip = new DefaultTooltip {SelectionMode = TooltipSelectionMode.SharedYValues};
             
            switch (options.ChartType)
            {

                case ChartType.Column:
                {
                    // Each dictionary entry becomes one series: the key is the legend title and
                    // the value holds the points.
                    foreach (var column in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new ColumnSeries
                        {
                            Values = column.Value,
                            DataLabels = options.DataLabels,
                            Title= column.Key
                       });
                    }
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels,
                    });

                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                    });
                    tooltip = new DefaultTooltip
                        {SelectionMode = TooltipSelectionMode.Auto};
                    break;
                }
                case ChartType.StackedColumn:
                {
                    foreach (var column in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add(new StackedColumnSeries
                        {
                            Title = column.Key,
                            Values = column.Value,
                            DataLabels = options.DataLabels,
                            StackMode = StackMode.Values
                        });
                    }
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisX_Title,
                        Labels = options.AxisX_Labels,
                        Separator = DefaultAxes.CleanSeparator,
                    });

                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                    {
                        Title = options.AxisY_Title,
                        LabelFormatter = value => value + " " + options.AxisY_Formatter
                    });

                    break;
                }
                // Row charts swap the roles of the axes: category labels go on Y, and values run
                // along X. That is why the value formatter is put on the X axis and the labels
                // read p.X.
                case ChartType.Row:
                {
                    foreach (var column in options.ColumnsValues)
                        cartesianChart1.Series.Add(new RowSeries
                        {
                            Title = column.Key,
                            Values = column.Value,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });

                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis () { Title = options.AxisY_Title, Labels = options.AxisY_Labels });
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis { LabelFormatter = (val => val.ToString(options.AxisY_Formatter)) });
                    tooltip = new DefaultTooltip { SelectionMode = TooltipSelectionMode.SharedXInSeries };
                    break;
                }
                case ChartType.StackedRow:
                {
                    // Percentage stack mode scales each row to the share of its total, so the X
                    // values shown span 0 to 1 rather than raw sums.
                    foreach (var column in options.ColumnsValues)
                        cartesianChart1.Series.Add(new StackedRowSeries
                        {
                            Title = column.Key,
                            Values = column.Value,
                            StackMode = StackMode.Percentage,
                            DataLabels = options.DataLabels,
                            LabelPoint = p => p.X.ToString()
                        });

                    cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis { Title = options.AxisY_Title, Labels = options.AxisY_Labels });
                    cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis { LabelFormatter = (val => val.ToString(options.AxisY_Formatter)) });
                    tooltip = new DefaultTooltip{SelectionMode = TooltipSelectionMode.SharedXInSeries};
                    break;
                }

                default:
                {
                    // The loop needs an index to match series to Y axes and to Foregrounds. The
                    // dictionary is walked in its own enumeration order, so series i is the i-th
                    // entry.
                    for (int i = 0; i < options.ColumnsValues.Count; i++)
                    {
                        var ipy = options.ColumnsValues.Skip(i).First();
                        LineSeries lineSeries =new  LineSeries
                        {
                            Values = ipy.Value,
                            Title = ipy.Key,
                            DataLabels = options.DataLabels
                        };

                        if (options.MultipleAxes && options.AxisY_Labels != null)
                        {
                            // The series is drawn against Y axis number i. Those axes are built
                            // further down only when AxisY_Labels is set, one entry per series.
                            lineSeries.ScalesYAt = i;
                        }

                        // In this mode the series has a thin line, no point markers and the
                        // gradient fill, and further down the chart gets X-only zooming.
                        if (options.GradientBrushZooming  )
                        {
                            lineSeries.Fill = GradientBrush();
                            lineSeries.StrokeThickness = 1;
                            lineSeries.PointGeometry = null;
                        }
                        cartesianChart1.Series.Add(lineSeries);
                        // Setting AxisY_Labels gives one Y axis per series, so the list needs at
                        // least as many entries as ColumnsValues has, or AxisY_Labels[i] throws.
                        if (options.AxisY_Labels != null)
                        {
                            var ax = new LiveCharts.Wpf.Axis
                            {
                                Foreground = options.Foregrounds.Count > i
                                    ? options.Foregrounds[i]
                                    : System.Windows.Media.Brushes.DodgerBlue,
                                Title = options.AxisY_Labels[i],
                                Position = i >=  options.ColumnsValues.Count /2 ?  AxisPosition.RightTop : AxisPosition.LeftBottom
                            };
                            ax.RangeChanged += AxOnRangeChanged;
                            if (options.AxisY_Formatter != null)
                                ax.LabelFormatter = val => val.ToString(options.AxisY_Formatter);
                            cartesianChart1.AxisY.Add(ax);
                        }

                        // The i == 0 check adds the caller's X axis once rather than once per
                        // series.
                        if (options.AxisX != null && i == 0)
                            cartesianChart1.AxisX.Add(options.AxisX);
                    }

                    // This single shared Y axis is added only when no per-series axes were built,
                    // and only if a formatter was given. Otherwise the chart uses its own default
                    // Y axis.
                    if (options.AxisY_Labels == null && options.AxisY_Formatter != null)
                    {
                        cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
                        {
                            Title = options.AxisY_Title,
                            LabelFormatter = val => val.ToString(options.AxisY_Formatter)
                        });
                    }
                    // This axis is added in addition to options.AxisX, so supplying both gives the
                    // chart two X axes.
                    if (options.AxisX_Labels != null)
                    {
                        cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
                        {
                            Title = options.AxisX_Title,
                            Labels = options.AxisX_Labels
                        });
                    }
                    break;
                }
                    
            }

       
           // Handlers are attached each time this runs, so building on the same chart instance
           // twice logs each event twice.
           cartesianChart1.DataTooltip = tooltip;
            cartesianChart1.DataClick += ChartOnDataClick;
            cartesianChart1.DataHover += Chart_OnDataHover;
            cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
            if (options.GradientBrushZooming)
                cartesianChart1.Zoom = ZoomingOptions.X;

            return cartesianChart1;

        }

        /// <summary>
        /// Shares the reuse-or-create pattern of AddChart, but for pie series. The parameter is a
        /// PieChart despite its name. Chart types other than Pie and Doughnut leave the series
        /// empty.
        /// </summary>
        public static LiveCharts.WinForms.PieChart AddPieChart(ChartColumnOptions options,
            LiveCharts.WinForms.PieChart cartesianChart1 = null)
        {
            if (cartesianChart1 == null)
            {
                cartesianChart1 = new LiveCharts.WinForms.PieChart();
                cartesianChart1.Dock = System.Windows.Forms.DockStyle.Fill;
                cartesianChart1.Name = $"pieChart_{Guid.NewGuid()}";
                cartesianChart1.LegendLocation = LegendLocation.Right;
            }
            // Only the first slice is pushed out by 15 pixels. The loop resets pushOut to 0 after
            // adding it, so later slices sit flush.
            double pushOut = 15;
            cartesianChart1.Series = new SeriesCollection();
             
                var tooltip = new DefaultTooltip { SelectionMode = TooltipSelectionMode.SharedYValues };
            switch (options.ChartType)
            {
                case ChartType.Pie:
                {
                    foreach (var column in options.ColumnsValues)
                    {
                        // Labels use the shared labelPoint field, which shows each value with its
                        // share of the whole.
                        cartesianChart1.Series.Add( new PieSeries
                        {
                            Title = column.Key,
                            Values = column.Value,
                            DataLabels = true,
                            LabelPoint = labelPoint,
                            PushOut = pushOut,
                        });
                        pushOut = 0;
                    }
                    cartesianChart1.LegendLocation  = LegendLocation.Bottom;
                    
                    break;
                }
                case ChartType.Doughnut:
                {
                    // An inner radius of 100 leaves a hole in the middle, which turns the pie into
                    // a doughnut.
                    cartesianChart1.InnerRadius = 100;
                    cartesianChart1.LegendLocation  = LegendLocation.Right;
                    foreach (var column in options.ColumnsValues)
                    {
                        cartesianChart1.Series.Add( new PieSeries
                        {
                            Title = column.Key,
                            Values = column.Value,
                            DataLabels = true,
                            LabelPoint = labelPoint,
                            PushOut = pushOut,
                        });
                        pushOut = 0;
                    }
                    cartesianChart1.LegendLocation  = LegendLocation.Bottom;
                    break;
                }

            }

             cartesianChart1.DataTooltip = tooltip;
             cartesianChart1.DataClick += ChartOnDataClick;
             cartesianChart1.DataHover += Chart_OnDataHover;
             cartesianChart1.UpdaterTick += ChartOnUpdaterTick;
             if (options.GradientBrushZooming)
                 cartesianChart1.Zoom = ZoomingOptions.X;

            return cartesianChart1;

        }

        /// <summary>
        /// This handler and the three below only write a line to the console. They are shared by
        /// every chart these builders create.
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
        /// Demonstrates a percentage-stacked row chart of three series over four browser
        /// categories, on the passed chart or a new docked one.
        /// </summary>
        public static LiveCharts.WinForms.CartesianChart RowExample(  LiveCharts.WinForms.CartesianChart cartesianChartRow =null)
        {
            if (cartesianChartRow== null)
            {
                cartesianChartRow = new LiveCharts.WinForms.CartesianChart();
                cartesianChartRow.Dock = System.Windows.Forms.DockStyle.Fill;
                cartesianChartRow.Name = $"cartesianChart_{Guid.NewGuid()}";
            }
            // Both variables refer to the same chart object, so changes through either one affect
            // the returned chart.
            var cartesianChart3 =cartesianChartRow;
            cartesianChart3.Series = new SeriesCollection
            {
                new StackedRowSeries
                {
                    Values = new ChartValues<double> {4, 5, 6, 8},
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                },
                new StackedRowSeries
                {
                    Values = new ChartValues<double> {2, 5, 6, 7},
                    StackMode = StackMode.Percentage,
                    DataLabels = true,
                    LabelPoint = p => p.X.ToString()
                }
            };

            // The third series starts with three values and gets a fourth just below, so every
            // series spans the four Y labels.
            cartesianChartRow.Series.Add(new StackedRowSeries
            {
                Values = new ChartValues<double> {6, 2, 7},
                StackMode = StackMode.Percentage,
                DataLabels = true,
                LabelPoint = p => p.X.ToString()
            });

            // Index 2 is the series added just above, because the initializer placed two series
            // before it.
            cartesianChart3.Series[2].Values.Add(4d);

            cartesianChartRow.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Browser",
                Labels = new[] {"Chrome", "Mozilla", "Opera", "IE" }
            });

            // The "P" format multiplies by 100 and adds a percent sign. For example, 0.25 is shown
            // as 25.00 % in an en-US culture.
            cartesianChartRow.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                LabelFormatter = (val => val.ToString("P"))
            });

            var tooltip = new DefaultTooltip {SelectionMode = TooltipSelectionMode.SharedXInSeries};
            cartesianChartRow.DataTooltip = tooltip;
            return cartesianChartRow;
        }
            
        /// <summary>
        /// Fills the passed chart with two sample column series over four labeled categories. Axes
        /// are appended to whatever the chart already has.
        /// </summary>
        public static void BasicColumnExample(LiveCharts.WinForms.CartesianChart cartesianChart1)
        {
            var cartesianChart1Local = cartesianChart1;
            cartesianChart1Local.Series = new SeriesCollection
            {
                new ColumnSeries
                {
                    Title = "2015",
                    Values = new ChartValues<double> {10, 50, 39, 50}
                }
            };

            cartesianChart1.Series.Add(new ColumnSeries
            {
                Title = "2016",
                Values = new ChartValues<double> {11, 56, 42}
            });

            // The second series is created with three values, and 48 makes it four, so it lines up
            // with the four X labels.
            cartesianChart1.Series[1].Values.Add(48d);
            cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sales Man",
                Labels = new[] {"Maria", "Susan", "Charles", "Frida"},
            });

            cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sold Apps",
                LabelFormatter = value => value.ToString("N")
            });
        }

        /// <summary>
        /// Fills the passed chart with four sample line series that use different point geometries,
        /// along with month and currency-formatted axes.
        /// </summary>
        public static void BasicLineExample(LiveCharts.WinForms.CartesianChart cartesianChart1)
        {
            var cartesianChart1Local = cartesianChart1;
            cartesianChart1Local.Series = new SeriesCollection
            {
                new LineSeries
                {
                    Title = "Series 1",
                    Values = new ChartValues<double> {4, 6, 5, 2, 7}
                },
                new LineSeries
                {
                    Title = "Series 2",
                    Values = new ChartValues<double> {6, 7, 3, 4, 6},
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

            cartesianChart1.AxisX.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Month",
                Labels = new[] {"Jan", "Feb", "Mar", "Apr", "May"},
            });

            cartesianChart1.AxisY.Add(new LiveCharts.Wpf.Axis
            {
                Title = "Sales",
                LabelFormatter = value => value.ToString("C")
            });

            // The fourth series has no Title, so its legend entry has no name.
            cartesianChart1.LegendLocation = LegendLocation.Right;

            cartesianChart1.Series.Add(new LineSeries
            {
                Values = new ChartValues<double> {5, 3, 2, 4, 5},
                LineSmoothness = 0,
                PointGeometry = Geometry.Parse(
                    "m 25 70.36218 20 -28 -20 22 -8 -6 z"),
                PointGeometrySize = 50,
                PointForeground = Brushes.Gray
            });

            // Index 2 is the third series from the initializer, which has four values. Adding 5
            // gives it five, matching the five month labels.
            cartesianChart1.Series[2].Values.Add(5d);
        }

        /// <summary>
        /// Fills the passed pie chart with four fixed slices, the first pushed out by 15 pixels.
        /// </summary>
        public static void PieChartExample(LiveCharts.WinForms.PieChart pieChart1)
        {
             

            // This local delegate hides the static labelPoint field and has the same format. With
            // the slices 3, 4, 6 and 2 totalling 15, Maria's label is "3 (20.00 %)" in an en-US
            // culture.
            Func<ChartPoint, string> labelPoint = chartPoint =>
                string.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation);

            var pieChart1Local = pieChart1;
            pieChart1Local.Series = new SeriesCollection
            {
                new PieSeries
                {
                    Title = "Maria",
                    Values = new ChartValues<double> {3},
                    PushOut = 15,
                    DataLabels = true,
                    LabelPoint = labelPoint,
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

            pieChart1.LegendLocation = LegendLocation.Right;
        }

        /// <summary>
        /// Used by AddPieChart for every slice label. Participation is the slice's share of the
        /// total; for example, a value of 5 out of 20 gives "5 (25.00 %)" in an en-US culture.
        /// </summary>
        public static Func<ChartPoint, string> labelPoint = chartPoint =>
            string.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation);

        /// <summary>
        /// Describes one chart for AddChart or AddPieChart. Each ColumnsValues entry becomes one
        /// series. The other properties select axis titles, labels, formats and display modes, and
        /// the line branch is the one that uses most of them.
        /// </summary>
        public  class ChartColumnOptions
        {
            /// <summary>
            /// Enumerated in dictionary order, so the order of series, and in multi-axis line
            /// charts the pairing with AxisY_Labels and Foregrounds, follows that order.
            /// </summary>
            public Dictionary<string, IChartValues> ColumnsValues { get; set; }
            public ChartType ChartType { get; set; } = ChartType.Line;
            public string AxisX_Title { get; set; }
            public IList<string> AxisX_Labels { get; set; }
            public string AxisX_Formatter { get; set; }
            public string AxisY_Title { get; set; }
            /// <summary>
            /// In line charts a non-null value creates one Y axis per series, titled from this list
            /// by index. In row charts it supplies the category labels.
            /// </summary>
            public IList<string> AxisY_Labels { get; set; }
            /// <summary>
            /// A prebuilt X axis that the line branch adds once, before any axis made from
            /// AxisX_Labels.
            /// </summary>
            public LiveCharts.Wpf.Axis AxisX { get; set; }
            /// <summary>
            /// Most branches use this as a .NET numeric format string such as "N" or "C". The
            /// StackedColumn branch appends it as text instead.
            /// </summary>
            public string AxisY_Formatter { get; set; }
            public bool GradientBrushZooming { get; set; }

            public bool DataLabels { get; set; }
            /// <summary>
            /// Takes effect only together with AxisY_Labels, because the per-series Y axes that
            /// ScalesYAt points to exist only then.
            /// </summary>
            public bool MultipleAxes { get; set; }

            /// <summary>
            /// Per-axis text colors in the multi-axis line chart, taken by series index. Axes
            /// beyond the seventh fall back to DodgerBlue.
            /// </summary>
            public  List<Brush> Foregrounds { get; set; } = new List<Brush>
            {
                Brushes.DodgerBlue,
                Brushes.IndianRed,
                Brushes.DarkOliveGreen,
                Brushes.RoyalBlue,
                Brushes.FloralWhite,
                Brushes.LavenderBlush,
                Brushes.HotPink
            };
        }
    }
}
