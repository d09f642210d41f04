' A form edits the second FTP entry of the app settings (index 1) for B2B transfers through
' two-way bindings, and runs token and product-export calls on the external data service. The
' constructor stores the shared settings, session and services in fields that every handler uses.
' Progress goes to an on-form log, failures to a separate error list. A successful token fetch
' enables Save and a failed one disables it.
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Newtonsoft.Json

Namespace tienda_Sql
Public Class FormSaveB2B
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _dataService As ExternalDatasService
    Protected __log As POSLogService

    Public Sub New(公共 As GlobalValue, state As SessionState, dataService As ExternalDatasService, log As POSLogService)

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' 在 InitializeComponent() 调用之后添加任何初始化。

        Me._公共 = 公共
        Me._state = state
        Me._dataService = dataService
        Me.__log = log

        ' OnPropertyChanged writes each edit straight into FTPs(1), so the settings object changes
        ' before anything is saved. FTPs needs at least two entries or this indexing throws.
        Me.CheckBoxAutoSend.DataBindings.Add("Checked", _公共.appSetting.FTPs(1), "AutoSend", False, DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBoxServer.DataBindings.Add("Text", _公共.appSetting.FTPs(1), "HostName", False, DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBoxPort.DataBindings.Add("Text", _公共.appSetting.FTPs(1), "Port", False, DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBoxUsername.DataBindings.Add("Text", _公共.appSetting.FTPs(1), "Username", False, DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBoxPassword.DataBindings.Add("Text", _公共.appSetting.FTPs(1), "Password", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxToken.DataBindings.Add("Text", _公共.appSetting.FTPs(1), "Token", False, DataSourceUpdateMode.OnPropertyChanged)
        ' Runs after binding, so a stored token over 200 characters is cleared. Len of Nothing is
        ' 0, so a missing token stays as it is.
        If Len(_公共.appSetting.FTPs(1).Token) > 200 Then _公共.appSetting.FTPs(1).Token = ""


    End Sub

    Protected Sub _Log(i As String)
        ' Inserting at index 0 keeps the newest entry on top.
        Me.ListBoxLog.Items.Insert(0, i)
    End Sub

    Protected Sub LogErr(i As String)
        ' The error list stays hidden until the first error is logged.
        Me.ListBoxError.Visible = True
        Me.ListBoxError.Items.Insert(0, i)
    End Sub

    Private Sub 导入订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导入订单ToolStripMenuItem.Click

    End Sub

    Private Sub MessageOrder1_Click(sender As Object, e As EventArgs) Handles MessageOrder1.Click
        Try
            ' The relative path resolves against the current working directory.
            If Not IO.Directory.Exists("ExternalDataTemp") Then
                IO.Directory.CreateDirectory("ExternalDataTemp")
            End If
            Process.Start("ExternalDataTemp")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' Persists the whole appSetting, including the FTP fields edited through the bindings.
        _公共.appSetting.SaveAI("ButtonSave_Click")

    End Sub

    Private Async Sub 导出商品ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出商品ToolStripMenuItem.Click
        Dim msg = $"{Now().ToString()}: 启动导出商品"
        _Log(msg)
        Try
            ' Exceptions are caught here because an Async Sub has no caller to receive them.
            Dim ret = Await Me._dataService.Saveb2b_产品(100, Nothing)
            msg = $"{Now().ToString()}: 传送至Saveb2b  {ret}"
            _Log(msg)
            Me.__log.sale(0, $"{PCNameAndUid()}传送至Saveb2b : " & msg)
        Catch ex As Exception
            LogErr($"{Now().ToString()}: 传送至Saveb2b 失败, {ex.Message}")
        End Try

    End Sub

    Private Async Sub btn测试_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles btn测试.LinkClicked
        Dim msg = $"{Now().ToString()}: 登录"
        _Log(msg)
        Try
            Dim ret = Await Me._dataService.Saveb2b_getToken()
            ' The fetched token goes into the bound settings, so Save will persist it.
            _公共.appSetting.FTPs(1).Token = ret
            msg = $"{Now().ToString()}: 登录Saveb2b {vbNewLine} {ret}"
            _Log(msg)
            ' Unlike the on-form message and the message box, the POS log entry leaves out the
            ' token.
            Me.__log.sale(0, $"{PCNameAndUid()}登录Saveb2b : " & $"{Now().ToString()}: 登录Saveb2b")
            Me.ButtonSave.Enabled = True
            MsgBox(msg)
        Catch ex As Exception
            MsgBox("失败," & ex.Message)
            Me.ButtonSave.Enabled = False
        End Try
    End Sub
End Class
End Namespace
