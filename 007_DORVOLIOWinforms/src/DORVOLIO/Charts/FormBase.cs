/*
 * Base window for the chart forms. It holds the session and services that its constructors
 * receive, and on Load it attaches a language menu to the first MenuStrip, BindingNavigator or
 * StatusStrip among the form's direct children. Once CtrlAddHandler has run, a borderless window
 * can be dragged in two ways: WndProc treats client-area hit tests as caption hits, and mouse
 * handlers on the given control move the form. Two helpers build export paths under a configured
 * folder, creating directories as needed, and pick an input file through an open dialog.
 */
using DORVOLIO.Models;
using DORVOLIO.Services;
using DORVOLIO.Winforms.WinUtil;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DORVOLIO.Charts
{

    public class FormBase : Form
    {

        #region 属性
        protected bool IsBusy { get; set; } = false;
        public bool SelectAndMinimized { get; set; } = false;
        protected bool IsBusyExt { get; set; } = false;
        protected long Count = 0;
        protected long CountII = 0;
        protected long TotalPage { get; set; } = 0;
        /// <summary>
        /// Paging counters start at page 1, not 0.
        /// </summary>
        protected int Page { get; set; } = 1;
        protected int PageII { get; set; } = 1;
        protected bool IsFirstLoad { get; set; } = true;
        /// <summary>
        /// When true, FormBase_Load attaches the language menu. When false, the Load handler does
        /// nothing.
        /// </summary>
        public bool AdditionalMultilingualMenu { get; set; } = true;

        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.SuspendLayout();
            this.AutoScaleDimensions = new SizeF(6F, 12F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(800, 450);
            this.Name = "FormBase";
            this.Text = "FormBase";
            this.ResumeLayout(false);
        }
        public GlobalValue 公共 { get; set; }
        public POSLogService _log { get; set; }
        public Connector _connector { get; set; }
        public SessionState State { get; set; }
        public ReportService ReportService { get; set; }
        public ImportExportsService ImportExportService { get; set; }
        public AppSettingDataService appSetting461 { get; set; }
        protected Guid MessageID { get; set; }
        protected DateTime? TimeStamp { get; set; }
        protected bool FillByCN { get; set; }
        public bool TransFromAfterShown { get; set; }
        public bool TransFromBeforeLoad { get; set; }
        public bool TransDgvHideCols { get; set; }
        /// <summary>
        /// A subclass may assign these before Load. Any that are still null are searched for among
        /// the form's direct child controls.
        /// </summary>
        public MenuStrip MenuStrip { get; set; }
        public BindingNavigator BindingNavigator { get; set; }
        public StatusStrip StatusStrip { get; set; }

        public bool HiDpi { get; set; }


        #endregion

        #region 构造

        public FormBase()
        {
            InitializeComponent();
            i18n();
        }

        /// <summary>
        /// Every constructor runs InitializeComponent first and hooks the Load handler through
        /// i18n. When id is null, MessageID keeps its default Guid.Empty.
        /// </summary>
        public FormBase(SessionState state, Guid? id = null)
        {
            InitializeComponent();
            State = state;
            if (id.HasValue)
            {
                MessageID = id.Value;
            }
            i18n();
        }

        public FormBase(SessionState state, ReportService reportService, Guid? id = null)
        {
            InitializeComponent();
            State = state;
            ReportService = reportService;
            if (id.HasValue)
            {
                MessageID = id.Value;
            }
            i18n();
        }
        public FormBase(GlobalValue 公共, SessionState state, ReportService reportService, Guid? id = null)
        {
            InitializeComponent();
            this.公共 = 公共;
            State = state;
            appSetting461 = appSetting461;
            ReportService = reportService;
            if (id.HasValue)
            {
                MessageID = id.Value;
            }
            i18n();
        }
        public FormBase(GlobalValue 公共)
        {
            InitializeComponent();
            i18n();
            this.公共 = 公共;
        }
        public FormBase(GlobalValue 公共, SessionState state, AppSettingDataService appSetting461)
        {
            InitializeComponent();
            i18n();
            this.公共 = 公共;
            State = state;
            this.appSetting461 = appSetting461;
        }
        public FormBase(SessionState state, ReportService reportService, ImportExportsService importExportsService,
            Guid? id = null, GlobalValue 公共 = null, POSLogService log = null, AppSettingDataService appSettingDataService = null, Connector connector = null)
        {
            InitializeComponent();
            State = state;
            ReportService = reportService;
            ImportExportService = importExportsService;
            if (id.HasValue)
            {
                MessageID = id.Value;
            }
            this.公共 = 公共;
            _log = log;
            appSetting461 = appSettingDataService;
            _connector = connector;
            i18n();
        }

        #endregion

        /// <summary>
        /// Each call adds one more Load handler, so calling it a second time would run
        /// FormBase_Load twice on every Load.
        /// </summary>
        public void i18n()
        {
            this.Load += (s, e) => FormBase_Load();
        }
        public void FormBase_Load()
        {
            // The designer also loads the form, so the menu is attached only at run time.
            if (!DesignMode)
            {
                if (AdditionalMultilingualMenu)
                {
                    // 尝试获取MenuStrip控件
                    if (MenuStrip == null)
                    {
                        // Only the top-level Controls collection is searched, so a strip nested
                        // inside a panel is not found.
                        foreach (Control control in Controls)
                        {
                            if (control is MenuStrip)
                            {
                                MenuStrip = (MenuStrip)control;
                                break;
                            }
                        }
                    }
                    // The BindingNavigator is looked for only when no MenuStrip exists. Likewise,
                    // the StatusStrip below is looked for only when neither of the others exists.
                    if (MenuStrip == null && BindingNavigator == null)
                    {
                        foreach (Control control in Controls)
                        {
                            if (control is BindingNavigator)
                            {
                                BindingNavigator = (BindingNavigator)control;
                                break;
                            }
                        }
                    }
                    if (MenuStrip == null && BindingNavigator == null && StatusStrip == null)
                    {
                        foreach (Control control in Controls)
                        {
                            if (control is StatusStrip)
                            {
                                StatusStrip = (StatusStrip)control;
                                break;
                            }
                        }
                    }
                    // The first strip found is passed along with the other two. The callback
                    // switches the language with the fixed flags given here and always reports
                    // success.
                    this.动态附加多语言菜单(MenuStrip, BindingNavigator, StatusStrip, (s) =>
                    {
                        this.MenuChangeLanguage(s, true, true, true, false);
                        return true;
                    });
                }
            }
        }
        public void CtrlAddHandler(Control ctrl)
        {
            // This flag also changes WndProc for the whole form, and nothing in this class sets it
            // back to false.
            isMoveWindowByMouse = true;
            ctrl.MouseDown += lbTitle_MouseDown;
            ctrl.MouseMove += lbTitle_MouseMove;
            ctrl.MouseUp += lbTitle_MouseUp;
        }

        #region 拖动无边框的窗体   
        bool isMoveWindowByMouse;
        Point pointStart;

        /// <summary>
        /// While dragging is enabled, most messages still reach the base handler. Hit-testing and
        /// caption double-clicks are handled specially.
        /// </summary>
        protected override void WndProc(ref Message m)
        {
            if (isMoveWindowByMouse)
            {
                switch (m.Msg)
                {
                    case 0x000D: //13,GETTEXT
                    case 0x000E: //14,GETTEXTLENGTH
                    case 0x0014:  //20,ERASEBKGND
                    case 0x004E: //78,NOTIFY

                        base.WndProc(ref m);
                        break;

                    case 0x0084://132,NCHITTEST 
                        // The default hit test runs first so that borders and other non-client
                        // areas keep their own results. Only a plain client hit is turned into a
                        // caption hit, which lets a left-drag anywhere on the form move the
                        // window.
                        this.DefWndProc(ref m);

                        if (m.Result.ToInt32() == 1)//HTCLIENT 
                            m.Result = new IntPtr(2); //HTCAPTION
                        break;
                    case 0x00A3: //163,NCLBUTTONDBLCLK
                        // This message is swallowed, so double-clicking the client area (now seen
                        // as caption) does not maximize or restore the form.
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
        private void lbTitle_MouseDown(object sender, MouseEventArgs e)
        {
            if (e != null)
            {
                // The press position is stored relative to the control, and this offset is kept
                // for the whole drag.
                pointStart.X = e.X;
                pointStart.Y = e.Y;
            }
        }

        private void lbTitle_MouseMove(object sender, MouseEventArgs e)
        {
            // A stored X of 0 means no drag is active, so a press exactly on the control's left
            // edge column never drags. Example: with Location (100,100) and a press at (10,5),
            // moving to (15,8) gives Location (105,103).
            if (pointStart.X > 0)
            {
                if (e != null)
                {
                    Location = new Point(Location.X + e.Location.X - pointStart.X, Location.Y + e.Location.Y - pointStart.Y);
                }
            }
        }
        private void lbTitle_MouseUp(object sender, MouseEventArgs e)
        {
            // Resetting to (0,0) ends the drag, because MouseMove then fails its X > 0 test.
            pointStart = new Point();
        }

        #endregion
        /// <summary>
        /// Needs 公共 to be set. It returns the export root joined with optional subPath and subDir
        /// and the file name. Example: "a.pdf" with the defaults gives root\a.pdf, while subPath
        /// "XLS" and subDir "2" give root\XLS\2\a.pdf.
        /// </summary>
        public string GenExportFilename(string filename, string subPath = "EXP_PDF", string subDir = null)
        {
            if (string.IsNullOrEmpty(公共.appSetting.AfterCheckoutExportPath))
            {
                // An empty setting is filled in on the shared settings object, so later calls
                // reuse the Desktop folder.
                公共.appSetting.AfterCheckoutExportPath = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "EXP_PDF");
            }
            if (!System.IO.Directory.Exists(公共.appSetting.AfterCheckoutExportPath))
            {
                // A failure to create the root is ignored here. If it truly cannot be created, the
                // CreateDirectory call below fails and that exception is not caught.
                try
                {
                    System.IO.Directory.CreateDirectory(公共.appSetting.AfterCheckoutExportPath);
                }
                catch
                {
                }
            }
            if (subPath == "EXP_PDF")
            {
                // The default subPath maps to the root itself, because joining an empty segment
                // leaves the path unchanged.
                subPath = "";
            }
            var path = subDir == null ? System.IO.Path.Combine(公共.appSetting.AfterCheckoutExportPath, subPath) : System.IO.Path.Combine(公共.appSetting.AfterCheckoutExportPath, subPath, subDir);

            if (!System.IO.Directory.Exists(path))
            {
                System.IO.Directory.CreateDirectory(path);
            }
            return System.IO.Path.Combine(path, filename);
        }


        public string GenOpenFilename(string initialDirectory, string filter = "Excel文件 (*.xlsx)|*.xlsx")
        {
            using (OpenFileDialog ofd = new OpenFileDialog())
            {
                // A null directory falls back to the Desktop. RestoreDirectory puts the process's
                // current directory back after the dialog closes.
                ofd.InitialDirectory = initialDirectory ?? Environment.GetFolderPath(Environment.SpecialFolder.Desktop);
                ofd.Filter = filter;
                ofd.FilterIndex = 1;
                ofd.RestoreDirectory = true;

                if (ofd.ShowDialog() == DialogResult.OK)
                {
                    return ofd.FileName;
                }
            }
            // Null means the user cancelled or closed the dialog. The dialog itself is disposed by
            // the using block.
            return null;
        }
    }
}
