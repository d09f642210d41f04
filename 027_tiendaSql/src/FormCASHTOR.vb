' Runs a cash machine from a dialog through a CashlogyConnectorService and a shared GlobalValue,
' both handed in by init, which must run before the form loads because Load and start read them.
' On load the form sizes itself for DPI and checks the stored cashtor code against a demo marker
' or a hardware-derived value. start then polls every half second until the service stops
' refreshing, and only after that calls wb to bind panels, labels and buttons to service
' properties. Payments go through 自动收钱II and 收钱II, and a successful-pay event closes the form with
' DialogResult OK.
Imports System.ComponentModel
Imports CashlogyConnector
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Model.tools.cryptAES
Imports DORVOLIO.Services
Imports DORVOLIO.vb

Namespace tienda_Sql
Public Class FormCashtor
    Protected dataService As CashlogyConnectorService
    Protected _公共 As GlobalValue
#Region " 初始化"
    ''' <summary>
    ''' Shared by start's polling loop; Closing disposes it and sets it to Nothing, which start
    ''' reads as a cancellation.
    ''' </summary>
    Private Property cts公用 As New System.Threading.CancellationTokenSource()
    Private Sub FormCashtor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Base height 225 scaled by dpirate; LinkLabelConfig toggles against this same base value.
        Height = CInt(dpirate * 225)
        Dim Dpi = New FontSizeDPI
        SetControlTextByDPI(Me, Dpi, False, True)
        ' Full mode needs CashtorCode to equal this AES result of the hardware fingerprint plus a
        ' fixed suffix.
        Dim CashtorCodeEnable As String = EncryptByAES(GetHWFingerPrinter() & "EnableCashtor")
        ' If(..., "") turns a missing setting into an empty string so Equals cannot be called on
        ' Nothing; "CashtorTest" runs in demo mode until the date from CashtorDemo, after which
        ' the form shows a message and closes.
        If If(_公共.appSetting.CashtorCode, "").Equals("CashtorTest") Then
            If Now.Date > CDate(CashtorDemo()) Then MsgBoxDS2("版本过期.", "Versión caducada.", "", "确定", "取消", "") : Close()
        ElseIf Not If(_公共.appSetting.CashtorCode, "").Equals(CashtorCodeEnable) Then
            ' Any other code that does not match only shows a demonstration notice, and the form
            ' keeps loading.
            MsgBoxDS2("功能演示", "Manifestación", "", "确定", "取消", "")
        End If
        start()
    End Sub
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub


    Private Sub LinkLabel重启_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel重启.LinkClicked
        dataService.复位Command?.Execute(Nothing)
    End Sub
    Private Sub Button初始化_Click(sender As Object, e As EventArgs)
        dataService.初始化连接Command?.Execute(Nothing)
    End Sub
    Private Sub FormCashtor_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Leaving the field as Nothing makes start's If(cts公用?.IsCancellationRequested, True)
        ' evaluate to True once the form is closing.
        cts公用?.Dispose() : cts公用 = Nothing
    End Sub
#End Region
    Private Sub LinkMenu后台_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkMenu后台.LinkClicked
        ' The default string sets a single flag; AuthoritysOld.Config replaces it with a longer
        ' string whose positions are all 1. A failing command shows a toast instead of escaping
        ' the handler.
        Dim 菜单用户权限 = "#G#0#0#0#0#0#0#1#"
        If AuthoritysOld.Config Then 菜单用户权限 = "#G#1#1#1#1#1#1#1#1#1#1#1#1#1#1#"
        Try
            dataService.执行命令Command?.Execute(菜单用户权限)
        Catch ex As Exception
            ToastError("出错：" & ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel加钱_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel加钱.LinkClicked
        ' The default form instance gets the same service and settings. It is disposed after the
        ' modal dialog closes, so the next click works on a new instance.
        FormCashtorAddMoney.init(dataService, _公共)
        FormCashtorAddMoney.ShowDialog()
        FormCashtorAddMoney.Dispose()
    End Sub

    Private Sub LinkLabel初始化_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel初始化.LinkClicked
        dataService.初始化连接Command?.Execute(Nothing)
    End Sub

    Private Sub LinkLabelConfig_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelConfig.LinkClicked
        ' Switches between the compact and expanded heights, for example 450 and 646 when dpirate
        ' is 2, while the settings group is shown or hidden to match.
        Height = CInt(dpirate * If(Height = (dpirate * 225).ToInt, 323, 225).ToInt)
        GroupBox1.Visible = Not GroupBox1.Visible
    End Sub

    Private Sub LinkLabel断开机器_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel断开机器.LinkClicked
        dataService.断开机器Command?.Execute(Nothing)
    End Sub


    ''' <summary>
    ''' The three panels are docked to Fill on top of one another, so the bound Visible properties
    ''' decide which one shows; after this the UI follows service state without further code here.
    ''' </summary>
    Private Sub wb()
        Panel付款处理中.Dock = DockStyle.Fill
        Panel正在处理或找零.Dock = DockStyle.Fill
        Panel付款处理结果.Dock = DockStyle.Fill
        If AuthoritysOld.Config Then
            Height = (dpirate * 225).ToInt
            绑定设置项(LinkLabelPrueba, NameOf(dataService.IsRefreshingInv), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(LinkLabel初始化, NameOf(dataService.IsRefreshingInv), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        Else
            ' Outside Config mode the test link's visibility is set to the opposite of the
            ' initialise link's.
            LinkLabelPrueba.Visible = Not LinkLabel初始化.Visible
        End If
        绑定设置项(Panel初始化, NameOf(dataService.IsRefreshing), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CashtorMessage1, NameOf(dataService.FootInfo), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Panel正在处理或找零, NameOf(dataService.IsAutoPay), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(LabelFootInfo, NameOf(dataService.FootInfo), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Panel付款处理中, NameOf(dataService.IsPaying), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CashtorMessage3, NameOf(dataService.MoneypayIIinfo), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Panel付款处理结果, NameOf(dataService.IsPayingInv), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CashtorMessage4, NameOf(dataService.MoneypayIILastinfo), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(ButtonOK, NameOf(dataService.IsPaying), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(ButtonCancel, NameOf(dataService.IsPaying), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(ButtonClose, NameOf(dataService.IsPayingInv), propertyName绑定.Visible, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(LinkMenu后台, NameOf(dataService.IsPayingInv), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(LinkLabel加钱, NameOf(dataService.IsPayingInv), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        ' The handler is added once for each wb call and closes the form only when the event
        ' reports True.
        AddHandler dataService.OnPaySuccessfulEvent, Sub(e)
                                                         If Not e Then Exit Sub
                                                         DialogResult = DialogResult.OK
                                                         Close()
                                                     End Sub
    End Sub

    Private Async Sub LinkLabel货币下限_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel货币下限.LinkClicked
        ' Cashtor can still be Nothing while the service is initialising, so the check is refused.
        If dataService.Cashtor Is Nothing Then
            MsgBoxDS2("初始化中,请稍后再试", "Inicializando, inténtelo de nuevo más tarde", "", "确定", "取消", "") : Exit Sub
        End If
        ' The footer shows the result message, a non-empty CurrencyLevel list opens the alert, and
        ' Code 0 also shows the message in a box.
        Dim res = Await dataService.Cashtor.检查货币数量II(False, _公共.appSetting.EnableCashtorMinimumAmountCheckBut20)
        dataService.FootInfo = res.Message
        If res.CurrencyLevel IsNot Nothing AndAlso res.CurrencyLevel.Count > 0 Then
            ShowCashtorAlert(res.CurrencyLevel)
        End If
        If res.Code = 0 Then MsgBoxDS2(res.Message, "", "", "确定", "取消", "")
    End Sub

    Private Async Sub LinkLabelPrueba_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelPrueba.LinkClicked
        ' The InputBox defaults to "1"; whatever text comes back, including an empty string on
        ' cancel, is passed on unchanged.
        Await dataService.自动收钱II(InputBox("金额", "测试收款金额", "1"))
    End Sub
    ''' <summary>
    ''' As an Async Sub it returns to the caller at its first Await. A service already in error
    ''' skips both the currency check and the payment.
    ''' </summary>
    Public Async Sub init(Total As String, _dataService As CashlogyConnectorService, _公共 As GlobalValue)
        dataService = _dataService
        Me._公共 = _公共
        If dataService.IsError Then Return
        If _公共.appSetting.EnableCashtorMinimumAmountCheck AndAlso dataService.Cashtor IsNot Nothing Then '启用机器中检查钱是否低于20元
            Dim res = Await dataService.Cashtor.检查货币数量II(False, _公共.appSetting.EnableCashtorMinimumAmountCheckBut20)
            dataService.FootInfo = res.Message
            If res.CurrencyLevel IsNot Nothing AndAlso res.CurrencyLevel.Count > 0 Then
                ShowCashtorAlert(res.CurrencyLevel)
            End If
            If res.Code = 0 Then MsgBoxDS2(res.Message, "", "", "确定", "取消", "")
        End If
        ' Only a numeric Total starts collecting. The last payment info is cleared first so the
        ' result panel does not show an earlier outcome.
        If Total.IsNumeric Then '如果启用收钱就直接收钱
            dataService.MoneypayIILastinfo = "" : Await dataService.自动收钱II(Total)
        End If
        If dataService.IsError Then ToastError(If(IsES(), "Error al inicializar la caja registradora", "初始化收银机出错"))
    End Sub

    Public Async Sub start()
        Panel初始化.Dock = DockStyle.Fill
        ' Waits at least one half-second step and keeps polling while IsRefreshing stays True and
        ' no cancellation has been requested.
        Do
            Await Task.Delay(TimeSpan.FromSeconds(0.5), If(cts公用?.Token, New System.Threading.CancellationToken(True)))
        Loop While dataService.IsRefreshing AndAlso Not cts公用?.IsCancellationRequested
        If If(cts公用?.IsCancellationRequested, True) Then Exit Sub
        If dataService.IsError Then
            Dim emsg = If(IsES(), "Error al inicializar la caja registradora", "初始化收银机出错")
            ToastError(emsg)
            dataService.MoneypayIILastinfo = emsg

        End If
        ' Invoke runs wb on the form's UI thread for the binding work.
        Invoke(Sub() wb())
    End Sub

    Private Async Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' OK sends "1" to 收钱II and Cancel sends "2"; both buttons are only visible while IsPaying
        ' is True.
        Await dataService.收钱II("1")
    End Sub

    Private Async Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Await dataService.收钱II("2")
    End Sub
End Class
End Namespace
