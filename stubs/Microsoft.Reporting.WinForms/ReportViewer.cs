// Stand-in for the ReportViewer control of Microsoft.Reporting.WinForms (not to be had): no report layout is drawn;
// the control shows the report's parameters above a grid of its data sources' rows (one tab per data source).
using System;
using System.Linq;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public enum ZoomMode { Percent, FullPage }

    public enum DisplayMode { Normal, PrintLayout }

    public class RenderingCompleteEventArgs : EventArgs { }

    public class ReportViewer : UserControl
    {
        private readonly TextBox parametersBox = new TextBox { Multiline = true, ReadOnly = true, Dock = DockStyle.Top, Height = 60, ScrollBars = ScrollBars.Vertical };
        private readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };

        public ReportViewer()
        {
            Controls.Add(tabs);
            Controls.Add(parametersBox);
        }

        public LocalReport LocalReport { get; } = new LocalReport();

        public bool ShowBackButton { get; set; }
        public bool ShowCredentialPrompts { get; set; }
        public bool ShowDocumentMapButton { get; set; }
        public bool ShowParameterPrompts { get; set; }
        public bool ShowProgress { get; set; }
        public bool ShowPromptAreaButton { get; set; }
        public bool ShowRefreshButton { get; set; }
        public bool ShowStopButton { get; set; }
        public ZoomMode ZoomMode { get; set; }
        public int ZoomPercent { get; set; } = 100;
        public int DocumentMapWidth { get; set; }

        public event EventHandler<RenderingCompleteEventArgs> RenderingComplete;

        public void SetDisplayMode(DisplayMode mode) { }

        /// <summary>Shows the report's current parameters and data, then raises RenderingComplete.</summary>
        public void RefreshReport()
        {
            parametersBox.Text = string.Join(Environment.NewLine,
                new[] { LocalReport.Title }.Concat(LocalReport.Parameters.Select(p => p.Name + ": " + string.Join(", ", p.Values))));
            tabs.TabPages.Clear();
            foreach (var ds in LocalReport.DataSources)
            {
                var page = new TabPage(ds.Name ?? "");
                page.Controls.Add(new DataGridView
                {
                    Dock = DockStyle.Fill,
                    ReadOnly = true,
                    AllowUserToAddRows = false,
                    DataSource = ds.Value is BindingSource bs ? (object)bs : LocalReport.ToTable(ds.Value),
                });
                tabs.TabPages.Add(page);
            }
            RenderingComplete?.Invoke(this, new RenderingCompleteEventArgs());
        }
    }
}
