Imports System.Runtime.InteropServices
Imports System.Threading
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports GalaSoft.MvvmLight.Messaging
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging
Imports Rookie.Component

Namespace tienda_Sql
Partial Public Class FormMainMenu

    ''' <summary>
    ''' The tokens of the timer loops in FormMainMenu.Timers; setTimers makes them. A loop whose token is
    ''' Nothing stops at its next turn.
    ''' </summary>
    Friend cts公用定时器 As CancellationTokenSource
    Friend cts自动更新商品v2 As CancellationTokenSource
    Friend ctsFontSizeGo As CancellationTokenSource
    Friend cts商品095自动价格更新 As CancellationTokenSource
    Friend cts超时自动注销 As CancellationTokenSource
    Friend cts提醒中心 As CancellationTokenSource
    Friend cts更新DDNS As CancellationTokenSource

    Private isdsds As Boolean
    Private oem_ver As String
    Private WangLuoDingDan As Integer
    ' True while GetNewOrders imports the FTP orders (TimerRepeat_Tick skips the source then).
    Private getNewOrdersing As Boolean
    Private RepeatSync As String

    ''' <summary>
    ''' The main menu opens after the login (FormLogin). Its set-up runs in this order.
    ''' </summary>
    Private Sub FormMainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _公共 = App.serviceProvider.GetRequiredService(Of GlobalValue)()
        _state = App.serviceProvider.GetRequiredService(Of SessionState)()
        _log = App.serviceProvider.GetRequiredService(Of POSLogService)()
        _logger = App.serviceProvider.GetRequiredService(Of Microsoft.Extensions.Logging.ILogger(Of FormMainMenu))()

        主界面流程.主界面初始化全部设置()
        界面和权限初始化()
        设定外观()
        init4()
        init5_DSP()
        InitloadCfg()
        init6定时器和商品同步()
    End Sub

    Private Sub FormMainMenu_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed, Me.Disposed
        ' Setting the tokens to Nothing ends every timer loop at its next turn, without an
        ' exception from a cancelled delay. The program's exit after an unhandled exception
        ' disposes the form without FormClosed, so Disposed ends them too.
        cts公用定时器 = Nothing
        cts自动更新商品v2 = Nothing
        ctsFontSizeGo = Nothing
        cts商品095自动价格更新 = Nothing
        cts超时自动注销 = Nothing
        cts提醒中心 = Nothing
        cts更新DDNS = Nothing
        Messenger.Default.Unregister(Me)
    End Sub

    ''' <summary>
    ''' The rights of the logged-in user (FormLogin) on the menus, and his name in the status bar.
    ''' </summary>
    Friend Sub Rights()
        ToolStripStatusLabel_EmployeeName.Text = 当前用户.UidPublic
        TSMenuItem_MM_Config.Enabled = AuthoritysOld.Config
        ToolStripButton_Config.Enabled = AuthoritysOld.Config
        TSMenuItem_MM_Orders_OrderList.Enabled = AuthoritysOld.OrderList
        TSMenuItem_MM_Inquiry_日报表.Enabled = 当前用户.ReportDay
        ToolStripButton_Report.Enabled = 当前用户.ReportDay
        TSMenuItem_MM_Inquiry_月报表.Enabled = AuthoritysOld.ReportMonth
        TSMenuItem_MM_Buy.Enabled = AuthoritysOld.Purchase_PricePurchase
        ToolStripButton_Buy.Enabled = AuthoritysOld.Purchase_PricePurchase
        TSMenuItem_MM_Client_付款单.Enabled = AuthoritysOld.CustomerPay
        TSMenuItem_MM_Client_欠款记录.Enabled = AuthoritysOld.CustomerPay
    End Sub

    ''' <summary>
    ''' Main-thread part of the look: the texts of the form in the chosen language.
    ''' </summary>
    Sub 设定外观主线程()
        Try
            TransFrom()
        Catch ex As Exception
            _logger?.LogError(ex, "设定外观主线程")
        End Try
    End Sub

    ''' <summary>
    ''' The database (account set) in use, in the status bar.
    ''' </summary>
    Sub 账套名称()
        ToolStripStatusLabel_DBname.Text = My.Settings.SQLDB_name
    End Sub

    ''' <summary>
    ''' The new-interface toolbar: each button opens the form its Tag or its name (btnFormX) names.
    ''' </summary>
    Sub 新接口工具条注册()
        注册功能(ToolStripEx.Items)
    End Sub

    ''' <summary>
    ''' The add-on programs (Tag: an .exe beside the program, or a download address).
    ''' </summary>
    Sub 插件注册()
        注册功能(TSMenuItem_MM_Help_附加程序.DropDownItems)
    End Sub

    ''' <summary>
    ''' The shortcut toolbar: sale, log-in and exit, and the buttons that carry a Tag.
    ''' </summary>
    Sub 快捷按钮功能注册()
        AddHandler ToolStripButton_Sale.Click, Sub() FormOrders.Show()
        AddHandler TSMenuItem_MM_Orders_Order.Click, Sub() FormOrders.Show()
        AddHandler TSMenuItem_MM_Login.Click, Sub()
                                                  Hide()
                                                  FormLogin.Show()
                                              End Sub
        AddHandler ToolStripButton_Exit.Click, Sub() Close()
        AddHandler TSMenuItem_MM_Orders_Exit.Click, Sub() Close()
        注册功能(ToolStrip1.Items)
    End Sub

    ''' <summary>
    ''' Every other menu item that names a form, an address or a program in its Tag or its name.
    ''' </summary>
    Sub 其他附加功能工具条注册()
        注册功能(MenuStrip_MainMenu.Items)
    End Sub

    ''' <summary>
    ''' The toasts that any part of the program sends on the "总线消息" token are shown here.
    ''' </summary>
    Sub 注册消息()
        ' The toasts are built on this thread alone (ShowToastInvoke asks Tools.IsMainThread).
        Tools.mainThreadId = Thread.CurrentThread.ManagedThreadId
        Messenger.Default.Register(Of OptionToast)(Me, "总线消息", Sub(o) BeginInvoke(Sub() ShowToastInvoke(o)))
    End Sub

    ''' <summary>
    ''' Starts the timer loops of FormMainMenu.Timers that the settings ask for.
    ''' </summary>
    Sub setTimers()
        cts公用定时器 = New CancellationTokenSource
        Timer_公用定时器()
        cts提醒中心 = New CancellationTokenSource
        Timer_提醒中心()
        If My.Settings.TimeOutExitLogin Then
            cts超时自动注销 = New CancellationTokenSource
            Timer_超时自动注销()
        End If
        If My.Settings.DDNS_Active Then
            cts更新DDNS = New CancellationTokenSource
            Timer获取超市工具DDNS()
        End If
        If My.Settings.DebugDispSQL Then Timer_DBG_info()
        ' Network orders: checked every minute while a source is configured (TimerRepeat_Tick).
        TimerRepeatChkNewOrder = New System.Windows.Forms.Timer With {.Interval = 60000}
        AddHandler TimerRepeatChkNewOrder.Tick, AddressOf TimerRepeat_Tick
        TimerRepeatChkNewOrder.Enabled = My.Settings.DianHuoFTP.Length > 0 OrElse IO.Directory.Exists(My.Settings.FxDir) OrElse IO.Directory.Exists(My.Settings.BosonDir)
        AddHandler 打印服务器ToolStripMenuItem.Click, AddressOf 打印服务器ToolStripMenuItem_Click
        AddHandler 自动启动打印服务器ToolStripMenuItem.Click, AddressOf 自动启动打印服务器ToolStripMenuItem_Click
        AddHandler ToolStripStatusLabel_UpdateInfo.MouseLeave, AddressOf ToolStripStatusLabel_UpdateInfo_MouseLeave
    End Sub

    Sub 公用定时器刷新()
        ToolStripStatusLabel_Datetime.Text = Now.ToString
    End Sub

    ''' <summary>
    ''' After TimeOutExitLoginSec seconds without keyboard or mouse input the user is logged out:
    ''' the menu hides and the login opens.
    ''' </summary>
    Sub 超时自动注销检查()
        If Not Visible Then Return
        Dim plii = Marshal.AllocHGlobal(8)
        Try
            Marshal.WriteInt32(plii, 0, 8)
            If GetLastInputInfo(plii) = 0 Then Return
            Dim idle = (CLng(Environment.TickCount) - Marshal.ReadInt32(plii, 4)) And &HFFFFFFFFL
            If idle > My.Settings.TimeOutExitLoginSec * 1000 Then
                Hide()
                FormLogin.Show()
            End If
        Catch ex As Exception
            ' No GetLastInputInfo on this system: no automatic logout.
            cts超时自动注销 = Nothing
        Finally
            Marshal.FreeHGlobal(plii)
        End Try
    End Sub

    Sub 提醒中心检查()
        FormAlert.Show()
        FormAlert.downloadDatas()
    End Sub

    Sub chgLabelText(label As ToolStripItem, text As String)
        label.Text = text
    End Sub

    ' The work of these five is not known from the code that is left (no caller or comment tells
    ' it); they do nothing, and setTimers starts no loop that calls them.
    Sub 自动更新商品v2()
    End Sub

    Sub initTimerFontSizeGo()
    End Sub

    Sub loadSyncSimple()
    End Sub

    Sub sd()
    End Sub

    Sub GetNewOrders()
    End Sub

    ''' <summary>
    ''' Hooks every item of the list (and its submenus) whose Tag, or whose name btnFormX /
    ''' ToolStripButtonFormX / btnexeX, names what it opens. An item whose form is not in the
    ''' program is disabled.
    ''' </summary>
    Private Sub 注册功能(items As ToolStripItemCollection)
        For Each item As ToolStripItem In items
            ' The add-on programs are hooked by 插件注册.
            If item Is TSMenuItem_MM_Help_附加程序 Then Continue For
            Dim menu = TryCast(item, ToolStripDropDownItem)
            If menu IsNot Nothing AndAlso menu.DropDownItems.Count > 0 Then 注册功能(menu.DropDownItems)
            Dim target = 功能目标(item)
            If target = "" Then Continue For
            If Not (target.Contains("://") OrElse target.EndsWith(".exe", StringComparison.OrdinalIgnoreCase)) AndAlso 窗体类型(target) Is Nothing Then
                item.Enabled = False
                Continue For
            End If
            AddHandler item.Click, AddressOf 打开功能
        Next
    End Sub

    Private Shared Function 功能目标(item As ToolStripItem) As String
        Dim tag = TryCast(item.Tag, String)
        If Not String.IsNullOrEmpty(tag) Then Return tag
        If item.Name.StartsWith("btnForm") Then Return item.Name.Substring(3)
        If item.Name.StartsWith("ToolStripButtonForm") Then Return item.Name.Substring(15)
        If item.Name.StartsWith("btnexe") Then Return item.Name.Substring(6) & ".exe"
        Return ""
    End Function

    Private Shared Function 窗体类型(name As String) As Type
        Dim t = GetType(FormMainMenu).Assembly.GetType("tienda_Sql." & name)
        If t Is Nothing OrElse Not GetType(Form).IsAssignableFrom(t) Then Return Nothing
        Return t
    End Function

    ''' <summary>
    ''' A form registered in the service container opens as it gives it, another as its default instance
    ''' (the one the program uses elsewhere, e.g. the second screen the sale writes to) or a new window, a
    ''' dialog as one, disposed when it closes (opened again, it starts empty); an address opens in the browser and an
    ''' .exe starts from the program's folder.
    ''' </summary>
    Private Sub 打开功能(sender As Object, e As EventArgs)
        Dim target = 功能目标(CType(sender, ToolStripItem))
        Try
            If target.Contains("://") Then
                Process.Start(target)
            ElseIf target.EndsWith(".exe", StringComparison.OrdinalIgnoreCase) Then
                Process.Start(IO.Path.Combine(AppPath, target))
            Else
                Dim t = 窗体类型(target)
                Dim f = CType(If(App._services.Any(Function(d) d.ServiceType Is t), App.serviceProvider.GetRequiredService(t), If(My.Forms.GetType().GetProperty(t.Name)?.GetValue(My.Forms), Activator.CreateInstance(t))), Form)
                If f.FormBorderStyle = FormBorderStyle.FixedDialog Then f.ShowDialog() : f.Dispose() Else f.Show()
            End If
        Catch ex As Exception
            MsgBox(target & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
End Namespace
