/*
 * Shows a column chart of each day's order count and sales amount for one month, loaded through
 * OrdersTemp.Orders with the session's FreeSql instance. GetData is the single entry point: the
 * refresh item and both month-stepping items call it. It creates the tab page and chart1 on its
 * first run and afterwards only swaps labels and series values in that chart. Month, Year,
 * options, chart1, Total and the tab and menu controls are inherited from FormChartBase.
 */
using System;
using System.Data;
using System.Linq;
using System.Windows.Forms;

using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Winforms.Extensions;

using FreeSql;

using FreeSql.Internal;

using LiveCharts;
using LiveCharts.Wpf;

using static DORVOLIO.Winforms.Extensions.ChartsExtensions;
using static DORVOLIO.Winforms.Extensions.ControlExtensions;
using static DORVOLIO.Winforms.Extensions.MenuStripExtensions;

namespace DORVOLIO.Charts
{
    /// <summary>
    /// 月报表
    /// 显示本月每日的单据数与销售金额
    /// </summary>
    public class FormOrdersCharts : FormChartBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Keeps repeated GetData calls from adding the month buttons again.
        /// </summary>
        protected bool IsInit;

        public FormOrdersCharts(SessionState state) : base(state)
        {
        }

        /// <summary>
        /// Removes whichever item sits at index 2; it throws if the strip holds fewer than three
        /// items.
        /// </summary>
        public void VerLite()
        {
            MenuStripTemp.Items.RemoveAt(2);
        }

        //加载数据，并且显示图表
        protected override void GetData()
        {
            var ls = OrdersTemp.Orders(_state.fsql, Month, Year);

            Text = $"月报表 {Year}年 {Month}月";

            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem($"<<月份", Menu月份减, true);
                MenuStripTemp.AddMenuItem($"月份>>", Menu月份加, true);
                IsInit = true;
            }

            //init default option value
            options ??= new()
            {
                ChartType = ChartType.Column,
                AxisX_Title = "日",

                AxisY_Title = "金额",
                AxisY_Formatter = "N2",

                GradientBrushZooming = true,//使用渐变色
                DataLabels = true
            };

            // One label per returned row, in the same order as the values below, so labels and
            // both series keep equal length.
            options.AxisX_Labels = ls.Select(a => a.DateUnit.ToString()).ToList();

            //数据
            var values0 = new ChartValues<int>();
            var values1 = new ChartValues<decimal>();
            ls.ForEach(a =>
            {
                values0.Add(a.TicketCount);
                values1.Add(a.Total);
            });
            Total = ls.Sum(a => a.Total);
            options.ColumnsValues = new()
            {
                ["单据数"] = values0,
                ["金额"] = values1,
            };

            // Later calls rely on Series[0] holding 单据数 and Series[1] holding 金额, in the order the
            // values were listed above.
            if (chart1 is null)
            {
                //添加选项卡
                (_, chart1, _) = tabControlTemp.AddTabPage(options, null, "月报表");
            }
            else
            {
                chart1.AxisX[0].Labels = options.AxisX_Labels;
                chart1.Series[0].Values = values0;
                chart1.Series[1].Values = values1;
            }
        }

        private void Menu月份减(object sender, EventArgs e)
        {
            // Stepping back from month 1 yields 0, which wraps to 12 of the previous year.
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
            // Stepping past 12 wraps to month 1 of the next year.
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
