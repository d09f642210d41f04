/*
 * Charts each month's turnover-target attainment for one year from
 * TurnoverTaskTemp.FetchTurnoverTasks, with menu items that step the year and switch between a
 * single rate series and a three-series amount view. GetData creates the chart on its first run
 * and afterwards updates series values in place. Switching views instead discards options, chart1
 * and the first tab page, so the next GetData rebuilds everything with the matching axis
 * formatter. FormTurnoverTaskLite reuses the form and trims its menu through VerLite.
 */
using System;
using System.Data;
using System.Linq;
using System.Windows.Forms;

using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Winforms.Extensions;

using LiveCharts;
using LiveCharts.Wpf;

using static DORVOLIO.Winforms.Extensions.ChartsExtensions;
using static DORVOLIO.Winforms.Extensions.ControlExtensions;
using static DORVOLIO.Winforms.Extensions.MenuStripExtensions;

namespace DORVOLIO.Charts
{
    /// <summary>
    /// 营业额任务
    /// 显示各月份的营业额达标率
    /// </summary>
    public class FormTurnoverTask : FormChartBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        protected bool IsInit;


        public FormTurnoverTask()
        {
        }

        public FormTurnoverTask(SessionState state) : base(state)
        {
        }

        public void VerLite()
        {
            MenuStripTemp.Items.RemoveAt(2);
        }

        //加载数据，并且显示图表
        protected override void GetData()
        {
            var ls = TurnoverTaskTemp.FetchTurnoverTasks(_state.fsql, Year);

            Text = $"营业额任务 {Year}";

            // Adds the year and view buttons once, however often GetData runs.
            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem($"<<年份", Menu年份减, true);
                MenuStripTemp.AddMenuItem($"年份>>", Menu年份加, true);
                MenuStripTemp.AddMenuItem($"显示金额", Menu显示金额, true);
                IsInit = true;
            }
            //init default option value
            options ??= new()
            {
                ChartType = ChartType.Column,

                AxisX_Title = "月份",

                AxisY_Title = "达标额%",
                AxisY_Formatter = ShowTotal ? "" : "P",

                GradientBrushZooming = true,
                DataLabels = true
            };

            options.AxisX_Labels = ls.Select(a => a.Month.ToString()).ToList();

            var values = new ChartValues<decimal>();
            var values0 = new ChartValues<int>();//用于ShowTotal，为了兼容进度的执行%
            var values1 = new ChartValues<decimal>();
            var values2 = new ChartValues<decimal>();
            ls.ForEach(a =>
            {
                values.Add(a.TurnoverRate);
                // Rates are scaled to whole percents and truncated, so 0.857 becomes 85.
                values0.Add((int)(a.TurnoverRate * 100));
                values1.Add(a.Turnover);
                values2.Add(a.Total);
            });
            // ShowTotal selects either one 进度 series of raw rates, for the percent formatter, or
            // three series of scaled rate, 达标额 and 金额 values.
            if (ShowTotal)
            {
                options.ColumnsValues = new()
                {
                    ["进度"] = values0,
                    ["达标额"] = values1,
                    ["金额"] = values2
                };
            }
            else
            {
                options.ColumnsValues = new()
                {
                    ["进度"] = values
                };
            }

            if (chart1 is null)
            {
                (_, chart1, _) = tabControlTemp.AddTabPage(options, null, "营业额任务");
            }
            else
            {
                // The cast gives both branches of the conditional one type, since values0 and
                // values are different generic collections.
                chart1.Series[0].Values = ShowTotal ? (IChartValues)values0 : values;
                if (ShowTotal)
                {
                    if (chart1.Series.Count == 1)
                    {
                        chart1.Series.Add(chart1.Series[0]);
                        chart1.Series.Add(chart1.Series[0]);
                    }
                    chart1.Series[1].Values = values1;
                    chart1.Series[2].Values = values2;
                }
            }
        }

        private void Menu年份减(object sender, EventArgs e)
        {
            // Only the year changes; GetData reloads and redraws that year's months.
            Year--;
            GetData();
        }

        private void Menu年份加(object sender, EventArgs e)
        {
            Year++;
            GetData();
        }

        private void Menu显示金额(object sender, EventArgs e)
        {
            // The axis formatter depends on ShowTotal but is set only when options is recreated,
            // so options is cleared; chart1 is cleared and the first page removed and disposed, so
            // GetData adds a fresh page instead of updating the old chart.
            options = null;
            chart1 = null;
            var page = tabControlTemp.Controls[0];
            tabControlTemp.Controls.RemoveAt(0);
            page.Dispose();
            ShowTotal = !ShowTotal;
            GetData();
        }

        protected override void Menu刷新_Click(object sender, EventArgs e) => GetData();
    }

    /// <summary>
    /// Builds the form through the base constructors and, when given a session, trims the menu.
    /// </summary>
    public class FormTurnoverTaskLite : FormTurnoverTask
    {
        /// <summary>
        /// 精简版，缺少刷新功能
        /// </summary>
        public FormTurnoverTaskLite()
        {
        }

        public FormTurnoverTaskLite(SessionState state) : base(state)
        {
            // Only this constructor calls VerLite; the parameterless one leaves the menu as it is.
            VerLite();
        }

    }
}
