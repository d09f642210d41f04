/*
 * Builds a demonstration window of six LiveCharts charts, each on its own tab page, created from
 * option objects passed to the AddTabPage extension helper. The constructor runs the designer
 * setup first, then adds a tab control and one page per chart kind: line, pie, zoomable date line,
 * column, stacked column and stacked row. Only the date line chart is kept, in the chart1 field,
 * and the refresh menu item works on that field together with GetData, which produces a new random
 * series on every call.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

using DORVOLIO.Winforms.Extensions;

using LiveCharts;
using LiveCharts.Defaults;
using LiveCharts.Wpf;

using Microsoft.Extensions.Logging;

using static DORVOLIO.Winforms.Extensions.ChartsExtensions;
using LivePoint = System.Windows.Point;

namespace DORVOLIO.Charts
{
    public partial class FormLiveChartsTest : Form, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        public FormLiveChartsTest()
        {
            InitializeComponent();

            // InitializeComponent must already have run so the designer's menu strip is in
            // Controls before the tab control joins it; each AddTabPage call returns a tuple whose
            // second element is the chart, and only the third page keeps it (as chart1).
            var tab = Controls.AddTabControl();
            var (tabLine, chartLine, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.Line,

                AxisX_Labels = ["Jan", "Feb", "Mar", "Apr", "May"],

                AxisY_Title = "销售",
                AxisY_Formatter = "C",
                ColumnsValues = new()
                {
                    ["李四"] = new ChartValues<double> { 4, 6, 5, 2, 7 },
                    ["张三"] = new ChartValues<double> { 6, 7, 3, 4, 6 },
                    ["Jose"] = new ChartValues<double> { 5, 2, 8, 3 },
                }
            }, null, "曲线");

            var (tabPie, _, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.Pie,
                ColumnsValues = new()
                {
                    ["李四"] = new ChartValues<double> { 4 },
                    ["张三"] = new ChartValues<double> { 6 },
                    ["Jose"] = new ChartValues<double> { 5 },
                    ["Maria"] = new ChartValues<double> { 9 }
                }
            }, null, "饼图");

            (_, chart1, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.Line,
                ColumnsValues = new()
                {
                    ["金额"] = GetData()
                },

                GradientBrushZooming = true,
                AxisX = new Axis
                {
                    // Use a method to convert your index value 
                    // in to a string.
                    LabelFormatter = val => new DateTime((long)val).ToString("MMM dd")
                },
                AxisY_Formatter = "C"
            }, null, "缩放");

            var (tabVer, _, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.Column,

                AxisX_Title = "销售员",
                AxisX_Labels = ["Maria", "Susan", "Charles", "Frida"],

                AxisY_Title = "销售状况",
                AxisY_Formatter = "N",
                ColumnsValues = new()
                {
                    ["2015"] = new ChartValues<double> { 10, 50, 39, 50 },
                    ["2016"] = new ChartValues<double> { 11, 56, 42, 48 },
                }
            }, null, "垂直");

            var (tabVerRow, _, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.StackedColumn,
                GradientBrushZooming = false,
                AxisX_Labels = ["流量Blue", "金额Red", "成交Green"],
                AxisY_Formatter = "MIl",
                ColumnsValues = new()
                {
                    ["流量"] = new ChartValues<double> { 4, 5, 6, 8, 1, 2, 3, 1, 6, 3, 9, 2 },
                    ["金额"] = new ChartValues<double> { 2, 5, 6, 7, 2, 1, 2, 3, 5, 9, 6, 7 },
                    ["成交"] = new ChartValues<double> { 6, 2, 7, 6, 2, 7, 7, 4, 2, 5, 7, 9 },
                }
            }, null, "垂直[块状]");

            var (tabHorRow, _, _) = tab.AddTabPage(new()
            {
                ChartType = ChartType.StackedRow,
                AxisY_Labels = ["流量Blue", "金额Red", "成交Green"],
                AxisY_Formatter = "P",
                ColumnsValues = new()
                {
                    ["流量"] = new ChartValues<double> { 4, 5, 6, 8, 1, 2, 3, 1, 6, 3, 9, 2 },
                    ["金额"] = new ChartValues<double> { 2, 5, 6, 7, 2, 1, 2, 3, 5, 9, 6, 7 },
                    ["成交"] = new ChartValues<double> { 6, 2, 7, 6, 2, 7, 7, 4, 2, 5, 7, 9 },
                }
            }, null, "水平");

        }

        /// <summary>
        /// 生成演示数据
        /// </summary>
        private ChartValues<DateTimePoint> GetData()
        {
            // A new Random is created on each call, so every refresh draws its own sequence.
            var rand = new Random();
            var value = 100;
            var growh = 50;
            var values = new ChartValues<DateTimePoint>();
            // Always 100 points, one per loop pass.
            for (int i = 0; i < 100; i++)
            {
                var rd = rand.NextDouble();
                // About one draw in five moves the level: above 0.9 raises it by growh and between
                // 0.8 and 0.9 lowers it, and the change persists into later points; for example,
                // rd = 0.95 takes value from 100 to 150.
                if (rd > .8) value += rd > .9 ? growh : -growh;
                // Points are dated one day apart starting from now, and 0 to 9 of noise is added
                // to the point only (Next excludes its upper bound), so the noise never carries
                // into value.
                values.Add(new DateTimePoint(DateTime.Now.AddDays(i), value + rand.Next(0, 10)));
            }
            return values;
        }

        private void Menu刷新_Click(object sender, EventArgs e)
        {
            // chart1 is the zoom chart, built from the single 金额 series, so this branch replaces
            // its whole values collection with fresh points; otherwise the number 4 is appended to
            // the third series through the non-generic IList, because Values is typed as
            // IChartValues.
            if (chart1.Series.Count == 1)
            {
                chart1.Series[0].Values = GetData();
            }
            else
            {
                ((System.Collections.IList)chart1.Series[2].Values).Add(4d);
            }
        }

        private void FormLiveChartsTest_Load(object sender, EventArgs e)
        {

        }
    }
}
