' Declares the state and controls of the main menu window. It holds references to the connection,
' the session, the global values and several services, plus a few flags and counters. It also
' declares the menus, tool strips, status labels, timers and layout panels that make up the form,
' and one native import. Most controls are WithEvents fields, so a method can handle their events
' with a Handles clause. None of the reference fields get a value in their declarations, so each
' one is Nothing until it is assigned, and using it before then throws NullReferenceException.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.NetAmazon
Imports DORVOLIO.Services
Imports DORVOLIO.SyncDB
Imports DORVOLIO.win.Util
Imports DSMF.Services
Imports Magicodes.IE.Core
Imports Magicodes.IE.Excel
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Logging
Imports Newtonsoft.Json
Imports RookieControls

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As a Boolean this starts False, so any test of it before it is assigned reads as not the
    ''' latest version.
    ''' </summary>
    Private islatestversion As Boolean
    ''' <summary>
    ''' String fields start as Nothing. The VB = operator treats Nothing as equal to "", but calling
    ''' a member such as Length on it throws, so use String.IsNullOrEmpty when it may not be set
    ''' yet.
    ''' </summary>
    Private MyIP As String
    Private gstrAppCulture As String
    ''' <summary>
    ''' Dim at class level is Private. Both names on this line share that access: ContDown starts at
    ''' 0 and re_login starts at False.
    ''' </summary>
    Dim ContDown As Int32, re_login As Boolean
    Dim SyncAllPunto As Boolean  ''连续同步所有POS库
    ''' <summary>
    ''' Starts as Nothing like the other strings, so concatenating it gives an empty piece of text
    ''' rather than an error.
    ''' </summary>
    Private info_Update As String

    ''' <summary>
    ''' Protected, not Private, so a form derived from this class can reach the connector, the
    ''' shared values, the session and the logger directly.
    ''' </summary>
    Protected _connector As Connector
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    ''' <summary>
    ''' A generic ILogger(Of T) from Microsoft.Extensions.Logging uses the full type name of T as
    ''' its category, so entries written through this field are tagged with FormMainMenu's full
    ''' name.
    ''' </summary>
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormMainMenu)
    ''' <summary>
    ''' Declared WithEvents, so a Handles clause can name events of this settings object. Assigning
    ''' a new instance moves those handlers from the old object to the new one, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Protected WithEvents _调试 As AppSettingVB

    ''' <summary>
    ''' These service fields are Protected so derived forms can share the same instances. Each is
    ''' Nothing until assigned, so a derived form that runs before they are set must check for that.
    ''' </summary>
    Protected _log As POSLogService
    Protected _reportService As ReportService
    Protected _purchaseService As PurchaseService
    Protected _ordersService As OrdersService
    Protected _magicodesIEService As MagicodesIEService
    Protected _vipCardService As VIPCardService

    Protected AppDataService As MiniProgramOrderDataService  '' 小程序下单

    ''' <summary>
    ''' Color is a structure, so this field is never Nothing. It starts as Color.Empty, and IsEmpty
    ''' returns True until a real color is stored.
    ''' </summary>
    Private lbStatus_BackColor As Color

    ''' <summary>
    ''' Plain Private fields without WithEvents, so no Handles clause can bind to these labels and
    ''' this menu item. Any event on them must be wired with AddHandler and, if the item is
    ''' replaced, unwired with RemoveHandler.
    ''' </summary>
    Private lb收银机 As ToolStripStatusLabel
    Private lb收银机Error As ToolStripStatusLabel
    Private lb云端同步 As ToolStripStatusLabel
    Private lb同步VIP客户 As ToolStripStatusLabel
    Private menu同步VIP客户 As ToolStripMenuItem

#Region "cts 取消令牌"

    ''' <summary>
    ''' Friend gives every class in the same assembly read and write access, so code outside this
    ''' form can replace the monitor instance.
    ''' </summary>
    Friend speed As Monitor.MonitorNetwork '声明为类字段，默认是Nothing

#End Region

    ''' <summary>
    ''' The form's container for non-visual designer components. Anything added to it is disposed
    ''' together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The top menu strip. Each TSMenuItem_MM_* field below is one item or separator in its tree,
    ''' grouped by the prefix that follows MM_.
    ''' </summary>
    Friend WithEvents MenuStrip_MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents TSMenuItem_MM_Orders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_库存数量 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_类别列表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_设置 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_日报表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_月报表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_客户列表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_Order As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_OrderList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_内部报表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_OrderPList As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A typed DataSet, which is a generated subclass of System.Data.DataSet. WithEvents lets
    ''' handlers bind to its events, such as Initialized.
    ''' </summary>
    Friend WithEvents jalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents TSMenuItem_MM_Login As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_帮助 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_关于 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_NewJALVITIA As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators are ToolStripSeparator fields. They raise no Click, so they exist only to split
    ''' the menu visually.
    ''' </summary>
    Friend WithEvents TSMenuItem_MM_Config_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Config_身份管理 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_商品入仓 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_入仓退货 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_商品调拨 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_商品报废 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_还款管理 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Inquiry_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Inquiry_交班结算 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_销售排行榜 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_MainMenu_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator_MainMenu_2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Config_网络数据库 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Help_主界面_背景 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_万能查询 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These four edge panels and the content panel are the parts that a ToolStripContainer
    ''' exposes. Strips placed in an edge panel can be docked along that side.
    ''' </summary>
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents TSMenuItem_MM_Stock_库存报警采购计划 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_锁定系统 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_访问主页 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The main shortcut tool strip. Each ToolStripButton_* field below is one of its buttons, and
    ''' each raises Click on its own.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Sale As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Buy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Product As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Report As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Client As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Financial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Config As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSMenuItem_MM_Inquiry_应收应付 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_设置背景 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog on this dialog returns DialogResult.OK only when the user confirms a file.
    ''' FileName holds the chosen path only in that case, so check the result before reading it.
    ''' </summary>
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The language buttons are separate ToolStripButton fields, so each needs its own Click
    ''' handler or a shared handler listing all of them in its Handles clause.
    ''' </summary>
    Friend WithEvents ToolStripButton_langES As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Exit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_langCHS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator_M1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator_M2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator_M3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Inquiry_费用及收入 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_挂单列表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_商品列表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Finacial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_Spainsh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_中文 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_退出 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_类别销售排行榜 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_法语 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_StripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Help_联络我们 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单方位 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单方位_上 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单方位_下 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单方位_左 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_主界面_快捷菜单方位_右 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_供应商 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_页面设置 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_进货记录 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Orders_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Orders_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_Separator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Private, unlike the Friend controls around it, so only this class can reach this
    ''' BindingSource. WithEvents still allows Handles clauses on events such as CurrentChanged.
    ''' </summary>
    Private WithEvents TransStringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TSMenuItem_MM_Client_代金券 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_备份远程商品表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_Separator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The status strip labels come in pairs: a *Txt label for the caption and a label next to it
    ''' for the value. The value labels are the ones to update at run time.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel_sysinfoTxt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_employyeTxt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_EmployeeName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_DateTimeTxt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_Datetime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_DBnameTxt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_DBname As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_UpdateInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_Ver As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' ToolStripProgressBar throws ArgumentOutOfRangeException if Value is set outside Minimum to
    ''' Maximum. With the defaults of 0 and 100, a value such as 120 must be clamped before it is
    ''' assigned.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar_UpdateNewV As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel_Network As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_VIPserverStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_AutoBakInfo As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The bottom status strip that holds the ToolStripStatusLabel fields, including lbStatus and
    ''' Status网速 declared further down.
    ''' </summary>
    Friend WithEvents StatusStrip_Down As System.Windows.Forms.StatusStrip
    Friend WithEvents TSMenuItem_MM_Config_高级_VIP消费记录 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_处理分机点货数据 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 组策略限制程序执行ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Punto As ToolStripButton
    Friend WithEvents ToolStripStatusLabel_DDNS_Refresh As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 智能添加商品数据需网络ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A RichTextBox keeps its content in Text and Rtf. Appending to it on every event makes it
    ''' grow without limit unless something trims it.
    ''' </summary>
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents 图片下单4张图ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 同步远程供应商ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 同步时间ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 最近更新的商品列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_销售员提成2 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_过期应收款 As ToolStripMenuItem
    Friend WithEvents 货运在途管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 图片导入导出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 禁用控制面板时间ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButtonSync As ToolStripButton
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' can touch controls directly. A slow handler freezes the window, and Tick never fires while
    ''' Enabled is False. Setting Interval to zero or less throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TimerLectorSerialPort As System.Windows.Forms.Timer
    Friend WithEvents 远程功能检测ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 光影魔术手ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 报表设计器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Brother闪灯故障复位步骤ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton_Buy_初期数据录入 As ToolStripButton
    Friend WithEvents 意大利语ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 加泰罗尼亚语CatalàToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 德语DeutschToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 葡萄牙语ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 配置文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 当前配置文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Net46版本配置文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Net20版本配置文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 配置文件ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 打开备份文件夹ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 从老版本升级配置文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 恢复配置文件ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Ten numbered items, each its own field. A handler for all of them must list all ten in its
    ''' Handles clause or use AddHandler in a loop, and can then tell them apart through the sender
    ''' argument.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem配置文件1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件9 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem配置文件10 As ToolStripMenuItem
    Friend WithEvents 重做今日备份ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户消费趋势ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_自定义查询 As ToolStripMenuItem
    Friend WithEvents 测试压缩数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据处理人员统计ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 停车小票ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 停车收费查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelComBarcode As ToolStripStatusLabel
    ''' <summary>
    ''' Same Windows Forms Timer rules as TimerLectorSerialPort: Tick runs on the UI thread and only
    ''' while Enabled is True.
    ''' </summary>
    Friend WithEvents TimerRefreshDiaohuodan As System.Windows.Forms.Timer
    Friend WithEvents 从2013升级配置文件ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 导入网络订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 导出单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusSyncProducts As ToolStripStatusLabel
    Friend WithEvents 订单分发中心ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 在线帮助系统HelpOnlineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents 网络FTPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 剪贴板ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelLoginTimeout As ToolStripStatusLabel
    Friend WithEvents 发票IVA详单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents CODEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 批量缩小图片测试版ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 便捷打印条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpgradePackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 特殊报表功能ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印日报表编码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 小票打印机NVLogo图片工具下载ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 提醒中心ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 开单BetaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 接收下级分机数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 外部数据接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents U8接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 强力修复ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FX接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 博讯接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 推车管理ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripDropDownButton opens its DropDownItems when clicked. The items declared after it,
    ''' such as the print server and log entries, can be placed in that list rather than in the main
    ''' menu.
    ''' </summary>
    Friend WithEvents ToolStrip服务状态 As ToolStripDropDownButton
    Friend WithEvents 打印服务器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    ''' <summary>
    ''' A third UI-thread timer. If its Tick handler takes longer than Interval, the ticks queue on
    ''' the message loop instead of running at the same time.
    ''' </summary>
    Friend WithEvents TimerChkWebPrint As System.Windows.Forms.Timer
    Friend WithEvents 日志1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 日志2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IP地址ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbStatus As ToolStripStatusLabel
    Friend WithEvents 自动启动打印服务器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Amazon接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 团购客户接口ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A second tool strip, separate from ToolStrip1. Its buttons, such as the two parking buttons,
    ''' can be shown or hidden as a group by setting this strip's Visible property.
    ''' </summary>
    Friend WithEvents ToolStripEx As ToolStrip
    Friend WithEvents ToolStripButtonFormParkingIn As ToolStripButton
    Friend WithEvents ToolStripButtonFormParkingOut As ToolStripButton
    Friend WithEvents Cus01接口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents lb初始化 As ToolStripStatusLabel
    Friend WithEvents Menu销售员提成 As ToolStripMenuItem
    Friend WithEvents 调试ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents Menu其他设置 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripTextBox exposes its content only as a String through Text. A numeric code typed
    ''' here must be parsed, with a check for empty or non-numeric input.
    ''' </summary>
    Friend WithEvents 打印服务器编号TextBox As ToolStripTextBox
    Friend WithEvents 云端ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 退货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton_SaleReturns As ToolStripButton
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    ''' <summary>
    ''' A FlowLayoutPanel places its child controls one after another in the order of its Controls
    ''' collection. The order in which btnPlus1 to btnPlus4 are added therefore sets their on-screen
    ''' order.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btnPlus1 As Button
    Friend WithEvents btnPlus2 As Button
    Friend WithEvents btnPlus3 As Button
    Friend WithEvents btnPlus4 As Button
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. Adding a control without a
    ''' cell puts it in the next free cell.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents 新版设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 小程序网站APPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 系统健康检查ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' The btnForm* and btnexe* fields are further ToolStripButton and ToolStripMenuItem entries.
    ''' Each raises its own Click.
    ''' </summary>
    Friend WithEvents btnFormDI As ToolStripButton
    Friend WithEvents btnFormPurchaseDirect20 As ToolStripButton
    Friend WithEvents btnFormMiniWebAPP As ToolStripButton
    Friend WithEvents btnFormCheckError As ToolStripButton
    Friend WithEvents btnFormSpecList As ToolStripButton
    Friend WithEvents btnFormPromotions As ToolStripButton
    Friend WithEvents btnFormSeller As ToolStripButton
    Friend WithEvents btnFormMiniUsers As ToolStripButton
    Friend WithEvents btnexeReoGridEditor As ToolStripButton
    Friend WithEvents 在线客服ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 表格处理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 插件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnFormReport2020 As ToolStripButton
    Friend WithEvents btnFormSageMain As ToolStripMenuItem
    Friend WithEvents menu日志 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents btnFormSaveB2B As ToolStripMenuItem
    Friend WithEvents btnFormRalletro As ToolStripMenuItem
    Friend WithEvents btnFormInvoiceSerial As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents btnFormAnalysis As ToolStripMenuItem
    Friend WithEvents btnFormAppSqlite As ToolStripMenuItem
    Friend WithEvents btnFormOrdersEdited As ToolStripMenuItem
    Friend WithEvents btnFormSettlements As ToolStripMenuItem
    Friend WithEvents ButtonTVQS As ToolStripButton
    Friend WithEvents btnFormReportAdvance As ToolStripMenuItem
    Friend WithEvents 优惠券管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 摄像头截屏扫码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnFormPriceComparisonFull As ToolStripMenuItem
    Friend WithEvents btnFormPriceBatchUpdate As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents 广告副屏ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A status label whose Text can be updated for each network reading. Because Text is a control
    ''' property, updates must come from the UI thread or go through Invoke.
    ''' </summary>
    Friend WithEvents Status网速 As ToolStripStatusLabel
    Friend WithEvents Menu附加 As ToolStripMenuItem
    Friend WithEvents txt打印说明 As ToolStripMenuItem

    ''' <summary>
    ''' user32's GetLastInputInfo fills a LASTINPUTINFO structure (cbSize, then dwTime as the tick
    ''' count of the last keyboard or mouse input) and returns nonzero on success. Because the
    ''' parameter is an IntPtr, the caller must allocate unmanaged memory the size of that
    ''' structure, write cbSize first, and free the memory afterwards. Subtracting dwTime from the
    ''' current tick count gives the idle time in milliseconds, for example 125000 minus 65000 is
    ''' 60000, or one minute.
    ''' </summary>
    Private Declare Function GetLastInputInfo Lib "user32" (ByVal plii As IntPtr) As Integer

End Class
End Namespace
