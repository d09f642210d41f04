/*
 * Shows a yearly column chart of ticket count and total amount, with one column pair per row that
 * OrdersTemp.OrdersYears returns for the inherited Year. GetData retitles the form and recomputes
 * Total on each call. The first call adds the year buttons, builds the options and creates the
 * chart tab. Later calls replace only the two series values on the existing chart.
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
    public class FormOrdersYearsCharts : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        public FormOrdersYearsCharts(SessionState state) : base(state) { }
        /// <summary>
        /// Keeps the year buttons from being added twice.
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
            var data = OrdersTemp.OrdersYears(_state.fsql, Year);
            Text = $"年报表 {Year}年";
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
            // Labels set on options are applied only when the chart is first created, because the
            // update branch below does not touch AxisX.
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
            // Series[0] and Series[1] must stay in the 单据数 then 金额 order used for ColumnsValues.
            if (chart1 == null)
            {
                (TabPage, LiveCharts.WinForms.CartesianChart, LiveCharts.WinForms.PieChart) a = tabControlTemp.AddTabPage(options, null, "年报表");
                chart1 = a.Item2;
            }
            else
            {
                chart1.Series[0].Values = values0;
                chart1.Series[1].Values = values1;
            }
            #endregion
        }
        private void Menu年份减(object sender, EventArgs e)
        {
            // Year moves by one with no bound, and then the chart reloads for the new year.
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
