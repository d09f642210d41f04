/*
 * Draws a column chart of monthly turnover task figures for the year in Year, read through
 * TurnoverTaskTemp.FetchTurnoverTasks. GetData adds the menu items on its first run only. It
 * builds the chart options while they are null, and then either creates the chart tab or swaps new
 * values into the existing series. The year menu items change Year and redraw. The amount toggle
 * discards the options, the chart and the first tab page, so the next GetData rebuilds them with a
 * different series set and axis format. FormTurnoverTaskLite removes one menu item from its
 * constructor.
 */
using DORVOLIO.Extensions;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using BootstrapBlazor.Components;
using GalaSoft.MvvmLight.Messaging;
using LiveCharts;
using LiveCharts.Wpf;
using LiveCharts.WinForms;
using Newtonsoft.Json;
using DORVOLIO.API;
using LiveCharts.Defaults;

namespace DORVOLIO.Winforms
{
    public class FormTurnoverTask : FormChartBase, ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Keeps the three menu items from being added again each time GetData runs.
        /// </summary>
        protected bool IsInit = false;
        public FormTurnoverTask() : base() { }
        public FormTurnoverTask(SessionState state) : base(state) { }
        /// <summary>
        /// 旧锁定UI版
        /// </summary>
        public void VerLite()
        {
            // Removes whatever item is third in the menu strip when this is called.
            // FormTurnoverTaskLite calls it from its constructor.
            MenuStripTemp.Items.RemoveAt(2);
        }
        protected override void GetData()
        {
            var data = TurnoverTaskTemp.FetchTurnoverTasks(_state.fsql, Year);

            Text = $"营业额任务 {Year}";

            if (!IsInit)
            {
                MenuStripTemp.AddMenuItem("<<年份", Menu年份减);
                MenuStripTemp.AddMenuItem("年份>>", Menu年份加);
                MenuStripTemp.AddMenuItem("显示金额", Menu显示金额);

                IsInit = true;
            }

            // Options are built once and then reused. Only the axis labels and column values
            // change on later calls, so ShowTotal takes effect only after options is set back to
            // null.
            if (options == null)
                options = new ChartsExtensions.ChartColumnOptions()
                {
                    ChartType = ChartsExtensions.ChartType.Column,
                    AxisX_Title = "月份",
                    AxisY_Title = "达标额%",
                    AxisY_Formatter = ShowTotal ? "" : "P",
                    GradientBrushZooming = true,
                    DataLabels = true
                };

            options.AxisX_Labels = data.Select(a => a.Month.ToString()).ToList();

            var values = new ChartValues<decimal>();
            var values0 = new ChartValues<int>();
            var values1 = new ChartValues<decimal>();
            var values2 = new ChartValues<decimal>();
            data.ForEach(a =>
            {
                values.Add(a.TurnoverRate);
                // The rate is scaled to a whole percent so it fits the same axis as the amounts.
                // For example, a rate of 0.856 becomes 85, since the cast drops the fraction.
                values0.Add((int)(a.TurnoverRate * 100));
                values1.Add(a.Turnover);
                values2.Add(a.Total);
            });

            if (ShowTotal)
                options.ColumnsValues = new Dictionary<string, IChartValues>() { { "进度", values0 }, { "达标额", values1 }, { "金额", values2 }, };
            else
                options.ColumnsValues = new Dictionary<string, IChartValues>() { { "进度", values } };

            if (chart1 == null)
            {
                var tuple = ChartsExtensions.AddTabPage(tabControlTemp, options, title: "营业额任务");
                chart1 = tuple.chartControl;
            }
            else
            {
                // Updates the existing chart in place. The first series gets whole percents when
                // amounts are shown, and raw rates when they are not.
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
        void Menu年份减(object sender, EventArgs e)
        {
            Year--;
            GetData();
        }
        void Menu年份加(object sender, EventArgs e)
        {
            Year++;
            GetData();
        }
        /// <summary>
        /// Removes the first tab page and clears chart1 and options. GetData then creates a new
        /// chart tab instead of updating the old one.
        /// </summary>
        void Menu显示金额(object sender, EventArgs e)
        {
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
    public class FormTurnoverTaskLite : FormTurnoverTask
    {
        public FormTurnoverTaskLite() : base() { }
        public FormTurnoverTaskLite(SessionState state) : base(state)
        {
            VerLite();
        }
    }
}
