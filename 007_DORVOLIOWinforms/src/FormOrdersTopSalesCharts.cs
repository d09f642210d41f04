/*
 * Shows a monthly column chart of sales quantity per product, using rows from reportService.销售排行榜
 * for the inherited Month and Year. GetData derives the month's start and end dates, fetches the
 * rows and labels each column with its ProductName. The first call adds the month buttons, builds
 * the options and creates the chart tab. Later calls replace the product labels and the single
 * series on the existing chart.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
using DORVOLIO.Data;
using DORVOLIO.Extensions;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using DORVOLIO.Winforms;
using LiveCharts;

namespace DORVOLIO.Winforms
{
    public class FormOrdersTopSalesCharts : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Unlike the other chart forms here, this one also hands a ReportService to the base
        /// constructor.
        /// </summary>
        public FormOrdersTopSalesCharts(SessionState state, ReportService reportService) : base(state,reportService) { }
        protected bool IsInit = false;
        protected override void GetData()
        {
            // Start is built from day 1 of Month in Year and passed through FirstDay, and end
            // comes from LastDay on that start. new DateTime throws if Month falls outside 1 to
            // 12, and the month handlers below keep it in range.
            var start = new DateTime(Year, Month, 1).FirstDay();
            var end = start.LastDay();

            var data = reportService.销售排行榜(start, end, "", false, false, null,30);
            Text = $"销售排行榜 {Year}年 {Month}月";
            #region 初始化 菜单
            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem("<<月份", Menu月份减);
                MenuStripTemp.AddMenuItem("月份>>", Menu月份加);
                IsInit = true;
            }

            #endregion 初始化 菜单
            #region 初始化 图表
            if (options == null)
            {
                // N0 formats the quantity axis with no decimals, so 12.4 shows as 12.
                options = new ChartsExtensions.ChartColumnOptions()
                {
                    ChartType = ChartsExtensions.ChartType.Column,
                    AxisX_Title = "日",
                    AxisY_Title = "数量",
                    AxisY_Formatter = "N0",
                    GradientBrushZooming = true,
                    DataLabels = true
                };
            }
            options.AxisX_Labels = data.Select(a => a.ProductName).ToList();
            ChartValues<decimal> values0 = new ChartValues<decimal>();
            data.ForEach(a =>
            {
                values0.Add(a.Quantity);
               
            });
            #endregion
            #region 更新

            options.ColumnsValues = new()
            {
                { "销售量", values0 },
            };
            if (chart1 == null)
            {
                (TabPage, LiveCharts.WinForms.CartesianChart, LiveCharts.WinForms.PieChart) a = tabControlTemp.AddTabPage(options, null, "销售排行榜");
                chart1 = a.Item2;
            }
            else
            {
                // Labels are rebuilt from the new data because a different month can rank
                // different products.
                chart1.AxisX[0].Labels = data.Select(a => a.ProductName).ToList();
                chart1.Series[0].Values = values0;
            }
            #endregion
        }
           private void Menu月份减(object sender, EventArgs e)
        {
            // From Month 1 the decrement gives 0, which wraps to 12 of the previous Year, so the
            // DateTime built in GetData stays valid.
            Month--;
            if (Month == 0)
            {
                Month = 12;
                Year--;
            }
            GetData();
        }
        private void Menu月份加(object sender, EventArgs e)
        {
            // From Month 12 the increment gives 13, which becomes 1 of the next Year.
            Month++;
            if (Month == 13)
            {
                Month = 1;
                Year++;
            }
            GetData();
        }
        protected override void Menu刷新_Click(object sender, EventArgs e) => GetData();
    }
}
