/*
 * Shows a yearly column chart of amount, profit and unpaid amount, labelled by each row's DateUnit
 * under an axis titled 月. GetData queries OrdersTemp.OrdersNeedPayYears for the inherited Year
 * only and retitles the form. It sets Total and the profit and unpaid summary strings. The first
 * call adds the year buttons, builds the options and creates the chart tab. Later calls replace
 * only the three series values.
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
    public class FormOrdersNeedPayYearsCharts : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        public FormOrdersNeedPayYearsCharts(SessionState state) : base(state) { }
        /// <summary>
        /// Prevents the year buttons from being added again on later GetData calls.
        /// </summary>
        protected bool IsInit = false;

        public void VerLite()
        {
            // Removes the menu item at index 2; RemoveAt throws if the strip holds fewer than
            // three items.
            MenuStripTemp.Items.RemoveAt(2);
        }

        protected override void GetData()
        {
            var data = OrdersTemp.OrdersNeedPayYears(_state.fsql, Year);
            Text = $"年报表[未付款] {Year}年";
            #region 初始化 菜单
            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem("<<年份", Menu年份减);
                MenuStripTemp.AddMenuItem("年份>>", Menu年份加);
                IsInit = true;
            }

            #endregion 初始化 菜单
            #region 初始化 图表
            if (options == null)
            {
                options = new ChartsExtensions.ChartColumnOptions()
                {
                    ChartType = ChartsExtensions.ChartType.Column,
                    AxisX_Title = "月",
                    AxisY_Title = "金额",
                    AxisY_Formatter = "N2",
                    GradientBrushZooming = true,
                    DataLabels = true
                };
            }
            // Labels go into options only, so they reach the chart when it is first created; the
            // update branch below leaves AxisX unchanged.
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
            TotalString2 = $"利润:  {data.Sum(a => a.Profits):N2} / ";
            // Both summaries use N2, so 1234.5 shows as 1,234.50 in a culture using comma group
            // separators.
            TotalString3 = $"未付款:  {data.Sum(a => a.TotalNeedPay):N2} / ";
            options.ColumnsValues = new()
            {
                { "金额", values0 },
                { "利润", values1 },
                { "未付款", values2 },
            };
            if (chart1 == null)
            {
                (TabPage, LiveCharts.WinForms.CartesianChart, LiveCharts.WinForms.PieChart) a = tabControlTemp.AddTabPage(options, null, "年报表[未付款]");
                chart1 = a.Item2;
            }
            else
            {
                // Indexes 0 to 2 must match the 金额, 利润, 未付款 order of ColumnsValues above.
                chart1.Series[0].Values = values0;
                chart1.Series[1].Values = values1;
                chart1.Series[2].Values = values2;
            }
            #endregion
        }
        private void Menu年份减(object sender, EventArgs e)
        {
            // Year has no lower or upper bound here; each click moves exactly one year and reloads
            // the chart.
            Year--;

            GetData();
        }
        private void Menu年份加(object sender, EventArgs e)
        {
            Year++;
            GetData();
        }
        protected override void Menu刷新_Click(object sender, EventArgs e) => GetData();
    }
}
