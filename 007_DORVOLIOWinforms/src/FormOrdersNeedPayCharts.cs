/*
 * Shows a monthly column chart of per-day amount, profit and unpaid amount, with buttons to step
 * the month. GetData queries OrdersTemp.OrdersNeedPay for the inherited Month and Year and
 * retitles the form. It also sets Total and two summary strings for the profit and unpaid sums.
 * The first call adds the month buttons, builds the options and creates the chart tab. Later calls
 * reuse that chart and replace its axis labels and all three series.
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
    public class FormOrdersNeedPayCharts : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        public FormOrdersNeedPayCharts(SessionState state) : base(state) { }
        /// <summary>
        /// Guards the one-time addition of the month buttons.
        /// </summary>
        protected bool IsInit = false;

        public void VerLite()
        {
            // Drops the menu strip item at index 2; RemoveAt throws if fewer than three items
            // exist.
            MenuStripTemp.Items.RemoveAt(2);
        }

        protected override void GetData()
        {
            var data = OrdersTemp.OrdersNeedPay(_state.fsql, Month, Year);
            Text = $"月报表[未付款] {Year}年 {Month}月";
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
            ChartValues<decimal> values0 = new ChartValues<decimal>();
            ChartValues<decimal> values1 = new ChartValues<decimal>();
            ChartValues<decimal> values2 = new ChartValues<decimal>();
            data.ForEach(a =>
            {
                values0.Add(a.Total);
                values1.Add(a.Profits);
                values2.Add(a.TotalNeedPay);
            });
            #endregion
            #region 更新
            Total = data.Sum(a => a.Total);
            // N2 gives two decimals with group separators, so a profit sum of 1234.5 shows as
            // 1,234.50 in a culture using commas; both strings end with " / " as a separator.
            TotalString2 = $"利润:  {data.Sum(a => a.Profits):N2} / ";
            TotalString3 = $"未付款:  {data.Sum(a => a.TotalNeedPay):N2} / ";
            options.ColumnsValues = new()
            {
                { "金额", values0 },
                { "利润", values1 },
                { "未付款", values2 },
            };
            // Series[0] to Series[2] are assumed to follow the 金额, 利润, 未付款 order above, so the
            // three value lists must stay aligned with that dictionary.
            if (chart1 == null)
            {
                (TabPage, LiveCharts.WinForms.CartesianChart, LiveCharts.WinForms.PieChart) a = tabControlTemp.AddTabPage(options, null, "月报表[未付款]");
                chart1 = a.Item2;
            }
            else
            {
                chart1.AxisX[0].Labels = options.AxisX_Labels;
                chart1.Series[0].Values = values0;
                chart1.Series[1].Values = values1;
                chart1.Series[2].Values = values2;
            }
            #endregion
        }
        private void Menu月份减(object sender, EventArgs e)
        {
            // From Month 1 the decrement gives 0, which wraps to 12 of the previous Year.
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
