using System;
using System.Windows.Forms;
using DORVOLIO.Models;
using DORVOLIO.Services;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// The base of the chart forms: a menu (刷新, 清除缩放 and the total), a tab control for the charts, the month
    /// and year shown (this month at first) and the session's store. The charts are drawn by GetData when the form
    /// loads and again from the menus.
    /// </summary>
    public class FormChartBase : Form
    {
        protected SessionState _state;
        protected ReportService reportService;
        protected MenuStrip MenuStripTemp;
        protected TabControl tabControlTemp;
        protected ChartsExtensions.ChartColumnOptions options;
        protected LiveCharts.WinForms.CartesianChart chart1;
        protected int Month = DateTime.Today.Month;
        protected int Year = DateTime.Today.Year;
        protected bool ShowTotal;
        private readonly ToolStripMenuItem menuTotal;
        private decimal total;

        /// <summary>The total of the chart shown; the menu's last fixed item shows it after TotalString2 and TotalString3.</summary>
        protected decimal Total
        {
            get => total;
            set
            {
                total = value;
                menuTotal.Text = $"{TotalString2}{TotalString3}合计:  {total:N2}";
            }
        }
        protected string TotalString2 { get; set; }
        protected string TotalString3 { get; set; }

        public FormChartBase()
        {
            Width = 1000;
            Height = 600;
            StartPosition = FormStartPosition.CenterScreen;
            tabControlTemp = Controls.AddTabControl();
            MenuStripTemp = Controls.AddMenuControl();
            MenuStripTemp.AddMenuItem("刷新", Menu刷新_Click);
            MenuStripTemp.AddMenuItem("清除缩放", (s, e) => { if (chart1 != null) ChartsExtensions.ClearZoom(chart1); });
            menuTotal = MenuStripTemp.AddMenuItem("合计:", null);
            Load += (s, e) => GetData();
        }

        public FormChartBase(SessionState state) : this()
        {
            _state = state;
        }

        public FormChartBase(SessionState state, ReportService reportService) : this(state)
        {
            this.reportService = reportService;
        }

        /// <summary>Reads the figures of Month/Year and draws them.</summary>
        protected virtual void GetData() { }

        protected virtual void Menu刷新_Click(object sender, EventArgs e) => GetData();
    }
}
