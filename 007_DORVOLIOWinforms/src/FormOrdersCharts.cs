/*
 * Shows a monthly column chart of ticket count and total amount per day, with menu buttons that
 * step the month back or forward. Each GetData call queries OrdersTemp.Orders for the inherited
 * Month and Year, retitles the form and recomputes Total. The first call adds the month buttons,
 * builds the chart options and creates the chart tab. Later calls reuse that chart and swap in new
 * labels and series values.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
using DORVOLIO.Data;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using DORVOLIO.Winforms;
using LiveCharts;

namespace DORVOLIO.Winforms
{
    public class FormOrdersCharts : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        public FormOrdersCharts(SessionState state) : base(state) { }
        /// <summary>
        /// Set once the month buttons are added, so repeated GetData calls do not add them again.
        /// </summary>
        protected bool IsInit = false;

        public void VerLite()
        {
            // Removes whatever item sits at index 2 of the inherited menu strip; RemoveAt throws
            // if the strip holds fewer than three items.
            MenuStripTemp.Items.RemoveAt(2);
        }

        protected override void GetData()
        {
            var data = OrdersTemp.Orders(_state.fsql, Month, Year);
            Text = $"月报表 {Year}年 {Month}月";
            #region 初始化 菜单
            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem("<<月份", Menu月份减);
                MenuStripTemp.AddMenuItem("月份>>", Menu月份加);
                IsInit = true;
            }

            #endregion 初始化 菜单
            #region 初始化 图表
            // Options are built once and kept; only their labels and values change between calls.
            if (options == null)
            {
                options = new ChartsExtensions.ChartColumnOptions()
                {
                    ChartType = ChartsExtensions.ChartType.Column,
                    AxisX_Title = "日",
                    AxisY_Title = "金额",
                    AxisY_Formatter = "N2",
                    GradientBrushZooming = true,
                    DataLabels = true
                };
            }
            options.AxisX_Labels = data.Select(a => a.DateUnit.ToString()).ToList();
            ChartValues<int> values0 = new ChartValues<int>();
            ChartValues<decimal> values1 = new ChartValues<decimal>();
            data.ForEach(a =>
            {
                values0.Add(a.TicketCount);
                values1.Add(a.Total);
            });
            #endregion
            #region 更新
            Total = data.Sum(a => a.Total);
            options.ColumnsValues = new()
            {
                { "单据数", values0 },
                { "金额", values1 },
            };
            // The in-place update assumes Series[0] and Series[1] follow the order 单据数 then 金额
            // given above, so reordering those entries would put counts and amounts on the wrong
            // series.
            if (chart1 == null)
            {
                (TabPage, LiveCharts.WinForms.CartesianChart, LiveCharts.WinForms.PieChart) a = tabControlTemp.AddTabPage(options, null, "月报表");
                chart1 = a.Item2;
            }
            else
            {
                chart1.AxisX[0].Labels = options.AxisX_Labels;
                chart1.Series[0].Values = values0;
                chart1.Series[1].Values = values1;
            }
            #endregion
        }
        private void Menu月份减(object sender, EventArgs e)
        {
            // Wraps across years: from Month 1 the decrement gives 0, which becomes 12 of the
            // previous Year.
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
