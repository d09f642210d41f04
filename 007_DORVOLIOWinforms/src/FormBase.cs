/*
 * Base form for the application's windows. It holds the shared services and session state passed
 * in by whichever constructor is used, plus paging and busy flags for derived forms. Every
 * constructor runs InitializeComponent and i18n, which subscribes FormBase_Load to Load. At load
 * time the form finds its first top-level menu, navigator or status strip and passes them to
 * 动态附加多语言菜单 with a language-change callback. CtrlAddHandler turns on dragging the window by chosen
 * controls and changes how WndProc handles messages. Two helpers build export paths and pick files
 * to open.
 */
using DORVOLIO.Models;
using DORVOLIO.Services;
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class FormBase : Form
    {
        public FormBase()
        {
            InitializeComponent();
            this.i18n();
        }

        public GlobalValue 公共 { get; set; }

        public POSLogService _log { get; set; }
        public Connector _connector { get; set; }

        private bool isMoveWindowByMouse;
        public SessionState State { get; set; }

        public ReportService ReportService { get; set; }
        public ImportExportsService ImportExportService { get; set; }
        public AppSettingDataService appSetting461 { get; set; }
        protected bool IsBusy { get; set; } = false;
        protected Guid MessageID { get; set; }
        protected DateTime? TimeStamp { get; set; }
        public bool SelectAndMinimized { get; set; } = false;
        protected bool IsBusyExt { get; set; } = false;

        protected long Count = 0;
        protected long CountII = 0;
        protected long TotalPage { get; set; } = 0;
        protected int Page { get; set; } = 1;
        protected int PageII { get; set; } = 1;
        /// <summary>
        /// Derived forms clear this after their first grid setup; FormBaseDemo passes it to
        /// GenDgvEdit before clearing it.
        /// </summary>
        protected bool IsFirstLoad { get; set; } = true;

        protected bool FillByCN { get; set; }

        public bool TransFromAfterShown { get; set; }
        public bool TransFromBeforeLoad { get; set; }
        public bool TransDgvHideCols { get; set; }
        public MenuStrip MenuStrip { get; set; }
        public BindingNavigator BindingNavigator { get; set; }
        public StatusStrip StatusStrip { get; set; }
        public bool HiDpi { get; set; }
        public bool AdditionalMultilingualMenu { get; set; } = true;


        public FormBase(SessionState state, Guid? id = null)
        {
            InitializeComponent();

            State = state;
            if (id.HasValue)
                MessageID = id.Value;

            this.i18n();

        }

        public FormBase(SessionState state, ReportService reportService, Guid? id = null)
        {
            InitializeComponent();

            State = state;

            ReportService = reportService;

            if (id.HasValue)
                MessageID = id.Value;

            this.i18n();

        }

        public FormBase(GlobalValue 公共, SessionState state, ReportService reportService, Guid? id = null)
        {
            InitializeComponent();

            this.公共 = 公共;
            State = state;

            this.appSetting461 = appSetting461;
            ReportService = reportService;
            if (id.HasValue)
                MessageID = id.Value;

            this.i18n();
        }

        public FormBase(GlobalValue 公共)
        {
            InitializeComponent();
            this.i18n();

            this.公共 = 公共;
        }

        public FormBase(GlobalValue 公共, SessionState state, AppSettingDataService appSetting461)
        {
            InitializeComponent();
            this.i18n();

            this.公共 = 公共;
            State = state;

            this.appSetting461 = appSetting461;
        }

        public FormBase(SessionState state, ReportService reportService, ImportExportsService importExportsService,
            Guid? id = null, GlobalValue 公共 = null, POSLogService log = null,
            AppSettingDataService appSettingDataService = null, Connector connector = null)
        {
            InitializeComponent();

            State = state;

            ReportService = reportService;
            ImportExportService = importExportsService;
            if (id.HasValue)
                MessageID = id.Value;
            this.公共 = 公共;
            this._log = log;
            this.appSetting461 = appSettingDataService;
            this._connector = connector;
            this.i18n();
        }

        public void i18n()
        {
            // Each call adds another Load subscription, so calling i18n again would run
            // FormBase_Load more than once per load. Because the base constructor subscribes
            // first, this handler runs before any Load handlers a derived form's
            // InitializeComponent adds.
            this.Load += (s, e) => FormBase_Load();
        }

        public void FormBase_Load()
        {
            if (!this.DesignMode)
            {
                if (AdditionalMultilingualMenu)
                {
                    // Only direct children are searched. Each fallback is searched only when every
                    // earlier one is still null, so a form with a MenuStrip never has its
                    // BindingNavigator or StatusStrip looked up unless those properties were set
                    // beforehand.
                    if (MenuStrip == null)
                    {
                        foreach (Control c in this.Controls)
                        {
                            if (c is MenuStrip mStrip)
                            {
                                MenuStrip = mStrip;
                                break;
                            }
                        }
                    }
                    if (MenuStrip == null && BindingNavigator == null)
                    {
                        foreach (Control c in this.Controls)
                        {
                            if (c is BindingNavigator b)
                            {
                                BindingNavigator = b;
                                break;
                            }
                        }
                    }
                    if (MenuStrip == null && BindingNavigator == null && StatusStrip == null)
                    {
                        foreach (Control c in this.Controls)
                        {
                            if (c is StatusStrip b)
                            {
                                StatusStrip = b;
                                break;
                            }
                        }
                    }
                    // Whatever combination was found is passed on, including all three null. The
                    // callback switches the language through MenuChangeLanguage and always reports
                    // true.
                    this.动态附加多语言菜单(MenuStrip, BindingNavigator, StatusStrip, (string s) =>
                    {
                        this.MenuChangeLanguage(s, true, true, true, false);
                        return true;
                    });
                }
            }
        }


        /// <summary>
        /// 需要增加移动鼠标的控件
        /// </summary>
        /// <param name="ctrl"></param>
        public void CtrlAddHandler(Control ctrl)
        {
            // Setting this flag switches WndProc to its filtering branch, and nothing in this
            // class clears it again.
            isMoveWindowByMouse = true;
            ctrl.MouseDown += lbTitle_MouseDown;
            ctrl.MouseMove += lbTitle_MouseMove;
            ctrl.MouseUp += lbTitle_MouseUp;
        }

        protected override void WndProc(ref Message m)
        {
            if (isMoveWindowByMouse)
            {
                switch (m.Msg)
                {
                    case 0x00D:
                    case 0x00E:
                    case 0x014:
                    case 0x04E:
                        base.WndProc(ref m);
                        break;
                    // The default hit-test result is computed first. Only a result of 1 is
                    // replaced by 2; any other result passes through unchanged.
                    case 0x0084: //WM_NCHITTEST=0x0084;  
                        DefWndProc(ref m);
                        if (m.Result.ToInt32() == 1)
                            m.Result = new IntPtr(2);
                        break;
                    // Message 0x00A3 is dropped, so neither the base handler nor default
                    // processing sees it.
                    case 0x00A3:
                        break;
                    default:
                        base.WndProc(ref m);
                        break;
                }
            }
            else
            {
                base.WndProc(ref m);
            }
        }

        Point pointStart;
        /// <summary>
        /// Records the press position in the pressed control's own coordinates; MouseMove drags
        /// only while X is non-zero.
        /// </summary>
        private void lbTitle_MouseDown(object sender, MouseEventArgs e)
        {
            if (e == null) return;
            pointStart.X = e.X;
            pointStart.Y = e.Y;
        }
        private void lbTitle_MouseMove(object sender, MouseEventArgs e)
        {
            // The form moves with the control, so each move event is measured again against the
            // same start point. Example: a press at (10,5) and a move event at (15,8) shift the
            // form by (5,3), which puts the cursor back at about (10,5) in control coordinates. A
            // press exactly at X 0 never starts a drag.
            if (pointStart.X > 0 && e != null)
                Location = new Point(Location.X + e.Location.X - pointStart.X, Location.Y + e.Location.Y - pointStart.Y);
        }
        private void lbTitle_MouseUp(object sender, MouseEventArgs e)
        {
            // Resetting to (0,0) stops dragging, since MouseMove checks X > 0.
            pointStart = new Point();
        }

        /// <summary>
        /// 生成导出报表文件名
        /// </summary>
        public string GenExportFilename(string filename, string subPath = "EXP_PDF", string subDir = null)
        {
            // An empty export path is replaced by an EXP_PDF folder on the desktop. This is
            // written back into the shared 公共.appSetting, so later calls and other users of that
            // setting see it.
            if (string.IsNullOrEmpty(公共.appSetting.AfterCheckoutExportPath))
            {
                公共.appSetting.AfterCheckoutExportPath =
                    Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "EXP_PDF");
            }

            if (!Directory.Exists(公共.appSetting.AfterCheckoutExportPath))
            {
                // Failures here are ignored. The CreateDirectory for basicPath below is not
                // wrapped, so a failure there reaches the caller.
                try
                {
                    Directory.CreateDirectory(公共.appSetting.AfterCheckoutExportPath);
                }
                catch
                {
                }
            }

            // The default subPath maps to no extra folder, and Path.Combine skips the empty
            // segment. Example: export path D:\out with subPath "EXP_PDF" and subDir "A" gives
            // D:\out\A\filename; subPath "PDF" with no subDir gives D:\out\PDF\filename.
            if (subPath == "EXP_PDF")
                subPath = "";

            var basicPath = subDir == null ? Path.Combine(公共.appSetting.AfterCheckoutExportPath, subPath)
                : Path.Combine(公共.appSetting.AfterCheckoutExportPath, subPath, subDir);
            if (!Directory.Exists(basicPath))
            {
                Directory.CreateDirectory(basicPath);
            }

            return Path.Combine(basicPath, filename);
        }

        public string GenOpenFilename(string initialDirectory, string filter = "Excel文件 (*.xlsx)|*.xlsx")
        {
            using (var openFileDialog = new OpenFileDialog())
            {
                // A null initialDirectory falls back to the desktop. RestoreDirectory restores the
                // process's current directory after the dialog closes.
                openFileDialog.InitialDirectory = initialDirectory ??
                                                  Environment.GetFolderPath(Environment.SpecialFolder.Desktop);
                openFileDialog.Filter = filter;
                openFileDialog.FilterIndex = 1;
                openFileDialog.RestoreDirectory = true;

                if (openFileDialog.ShowDialog() == DialogResult.OK)
                {
                    return openFileDialog.FileName;
                }
            }

            // Null means the dialog was closed without OK.
            return null;
        }
    }
}
