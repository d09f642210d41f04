/*
 * Builds a test form whose constructor fills a tab control with chart pages (line, pie, zoomable
 * date line, column, stacked column and stacked row), each described by an options object and a
 * tab caption. The zoom page's chart is kept in chart1, and its date series comes from GetData, a
 * random walk. The 刷新 menu item later works on that same chart through chart1, so the constructor
 * must finish before the click handler can use it.
 */
using System;
using System.Windows.Forms;

using DORVOLIO.Services;

using LiveCharts;
using LiveCharts.Defaults;

using static DORVOLIO.Winforms.ChartsExtensions;

namespace DORVOLIO.Winforms;

public partial class FormLiveChartsTest : Form, ServiceCollectionExtension.ITransientDependency
{
    public FormLiveChartsTest()
    {
        // Runs first because it creates components, the menu strip and the click and load hookups
        // that the rest of the form relies on.
        InitializeComponent();

        //选项卡控件测试
        var tabControl = this.Controls.AddTabControl();

        tabControl.AddTabPage(new()
        {
            ChartType = ChartType.Line,
            AxisX_Labels= new string[] { "Jan", "Feb", "Mar", "Apr", "May" },
            AxisY_Title = "销售",
            AxisY_Formatter = "C",
            ColumnsValues = new()
            {
                {"李四",new ChartValues<double>{ 4,6,5,2,7, } },
                {"张三",new ChartValues<double>{ 6,7,3,4,6, } },
                {"Jose",new ChartValues<double>{ 5,2,8,3, } },
            }
        },
        null,
        "曲线");

        tabControl.AddTabPage(new() { ChartType = ChartType.Pie, ColumnsValues = new() { { "李四", new ChartValues<double> { 4 } } , { "张三", new ChartValues<double> { 6} },
        {"Jose",new ChartValues<double>{ 5, } },{"Maria",new ChartValues<double>{ 9, } }, } },null,"饼图");

        // Item2 of the returned tuple is this page's chart; keeping it lets Menu刷新_Click replace
        // its data later. The X label formatter treats each axis value as DateTime ticks and
        // renders it as month and day.
        chart1 = tabControl.AddTabPage(new()
        {
            ChartType = ChartType.Line,
            ColumnsValues = new() { { "金额", GetData() } },
            GradientBrushZooming = true,
            AxisY_Formatter = "C",
            //时间格式
            AxisX = new() { LabelFormatter = val => new DateTime((long)val).ToString("MMM dd") }
        }, null, "缩放")
            .Item2;

        tabControl.AddTabPage(new() { ChartType = ChartType.Column, AxisX_Title = "销售员",AxisX_Labels= new string[] { "Maria", "Susan", "Charles", "Frida" },
        AxisY_Title="销售状况",AxisY_Formatter="N",
        ColumnsValues = new() { { "2015", new ChartValues<double> { 10, 50, 39, 50 } }, { "2016", new ChartValues<double> { 11, 56, 42, 48 } }, } }, null, "垂直");

        tabControl.AddTabPage(new()
        {
            ChartType = ChartType.StackedColumn,
            GradientBrushZooming = false,
            AxisX_Labels = new string[] { "流量Blue", "金额Red", "成交Green" },
            AxisY_Formatter = "MIl",
            ColumnsValues = new() { 
                { "流量", new ChartValues<double> { 4, 5, 6, 8,1,2,3,1,6,3,9,2, } },
                { "金额", new ChartValues<double> { 2, 5, 6, 7,2,1,2,3,5,9,6,7, } }, 
                { "成交", new ChartValues<double> { 6, 2, 7, 6,2,7,7,4,2,5,7,9, } }, } }, null, "垂直[块状]");
        tabControl.AddTabPage(new()
        {
            ChartType = ChartType.StackedRow,
            AxisY_Labels = new string[] { "流量Blue", "金额Red", "成交Green" },
            ColumnsValues = new() {
                { "流量", new ChartValues<double> { 4, 5, 6, 8,1,2,3,1,6,3,9,2, } },
                { "金额", new ChartValues<double> { 2, 5, 6, 7,2,1,2,3,5,9,6,7, } },
                { "成交", new ChartValues<double> { 6, 2, 7, 6,2,7,7,4,2,5,7,9, } }, },
            AxisY_Formatter = "P",
        }, null, "水平");
    }

    /// <summary>
    /// Builds 100 points, one per day starting today, where the level k starts at 100 and each
    /// point adds noise of 0 to 9 (the upper bound of Next is exclusive).
    /// </summary>
    private ChartValues<DateTimePoint> GetData()
    {
        var r = new Random();
        var k = 100;
        var vals = new ChartValues<DateTimePoint>();

        for (int i = 0; i < 100; i++)
        {
            var d = r.NextDouble();
            // A draw above 0.9 raises k by 50, and a draw in (0.8, 0.9] lowers it by 50; for
            // example d = 0.95 takes k from 100 to 150, giving a value from 150 to 159.
            if (d > .8) k += d > .9 ? 50 : -50;
            vals.Add(new DateTimePoint(DateTime.Now.AddDays(i), k + r.Next(0, 10)));
        }

        return vals;
    }



    private void Menu刷新_Click(object sender, EventArgs e)
    {
        // With exactly one series, the date values are swapped for a freshly generated set.
        // Otherwise a 4 is appended to the third series, which requires at least three series
        // whose values are ChartValues<double>.
        if (chart1.Series.Count == 1)
        {
            //DateTimePoint 时间类型的设置值
            chart1.Series[0].Values = GetData();
        }
        else
        {
            (chart1.Series[2].Values as ChartValues<double>)!.Add(4);
            try
            {
            }
            catch (Exception)
            {

            }
        }
    }

    private void FormLiveChartsTest_Load(object sender, EventArgs e)
    {
    }
}
