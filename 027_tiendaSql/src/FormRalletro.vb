' A Windows Forms window that exports product, receiving and order data through the external data
' service and can send each exported file to the first configured FTP entry. The constructor binds
' the settings fields directly to FTPs(0), so edits change the in-memory settings at once, and
' ButtonSave persists them. Each export handler follows the same path. It logs the start and asks
' the service for a result string, which is used as the file. It then decides whether to upload
' from HostName and AutoSend, and writes the outcome to the normal or error list and to the POS
' log. The test link uploads without checking AutoSend and toggles ButtonSave by the outcome.
Imports DORVOLIO.Models
Imports DORVOLIO.Services

Namespace tienda_Sql
Public Class FormRalletro
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _dataService As ExternalDatasService
    Protected __log As POSLogService
    Public Sub New(ByVal 公共 As GlobalValue, state As SessionState, dataService As ExternalDatasService, log As POSLogService)
        InitializeComponent()
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        _公共 = 公共
        _state = state
        _dataService = dataService
        __log = log
        ' OnPropertyChanged writes each control change back into FTPs(0) immediately, with no save
        ' step. Indexing (0) here means the settings must already hold at least one FTP entry when
        ' the form is built.
        CheckBoxAutoSend.DataBindings.Add("Checked", _公共.appSetting.FTPs(0), "AutoSend", False, DataSourceUpdateMode.OnPropertyChanged)
        TextBoxServer.DataBindings.Add("Text", _公共.appSetting.FTPs(0), "HostName", False, DataSourceUpdateMode.OnPropertyChanged)
        TextBoxPort.DataBindings.Add("Text", _公共.appSetting.FTPs(0), "Port", False, DataSourceUpdateMode.OnPropertyChanged)
        TextBoxUsername.DataBindings.Add("Text", _公共.appSetting.FTPs(0), "Username", False, DataSourceUpdateMode.OnPropertyChanged)
        TextBoxPassword.DataBindings.Add("Text", _公共.appSetting.FTPs(0), "Password", False, DataSourceUpdateMode.OnPropertyChanged)
    End Sub
    Protected Sub _Log(i As String)
        ' Inserting at index 0 keeps the newest entry at the top of the list.
        ListBoxLog.Items.Insert(0, i)
    End Sub
    Protected Sub LogErr(i As String)
        ' The error list is revealed by the first error and stays visible afterwards.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    Private Sub 导出商品ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出商品ToolStripMenuItem.Click
        Dim result As String
        Dim TempLog As String
        TempLog = String.Format("{0}: 启动导出商品", Now.ToString)
        _Log(TempLog)

        result = _dataService.Ralletro_ITEMO产品(Nothing)

        Dim upResult As String
        ' An empty HostName skips the upload. AndAlso short-circuits, so UploadFtp runs only when
        ' AutoSend is on. AutoSend off still yields 传输失败 here, but the chain below reports that
        ' case as not transmitted rather than as an error.
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            upResult = "传输失败"
        ElseIf _公共.appSetting.FTPs(0).AutoSend AndAlso ModuleMain.UploadFtp(result, "in/itemo", _公共.appSetting.FTPs(0)) Then
            upResult = "传输完成"
        Else
            upResult = "传输失败"
        End If
        ' This chain re-tests the same conditions, so only a real failed upload reaches LogErr.
        ' For example, with HostName set and AutoSend False, upResult is 传输失败, yet the message
        ' goes to the normal list as 未传输.
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未设置SFTP)", Now.ToString, result)
            _Log(TempLog)
        ElseIf _公共.appSetting.FTPs(0).AutoSend = False Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未传输)", Now.ToString, result)
            _Log(TempLog)
        ElseIf upResult = "传输完成" Then
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            _Log(TempLog)
        Else
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            LogErr(TempLog)
        End If
        ' The POS log receives the outcome message, not the start message, because TempLog was
        ' overwritten above.
        __log.sale(SaleFunctionType.调试检查, $"{PCNameAndUid()}传送至Ralletro : " & TempLog)
    End Sub
    ''' <summary>
    ''' Same flow as the product export, with a different service call and the in/poexo remote
    ''' folder.
    ''' </summary>
    Private Sub 导出最后一张进货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出最后一张进货单ToolStripMenuItem.Click
        Dim result As String
        Dim TempLog As String
        TempLog = String.Format("{0}: 启动导出最后一张进货单", Now.ToString)
        _Log(TempLog)

        result = _dataService.Ralletro_POEXO收货清单(Nothing, Nothing)

        Dim upResult As String
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            upResult = "传输失败"
        ElseIf _公共.appSetting.FTPs(0).AutoSend AndAlso ModuleMain.UploadFtp(result, "in/poexo", _公共.appSetting.FTPs(0)) Then
            upResult = "传输完成"
        Else
            upResult = "传输失败"
        End If
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未设置SFTP)", Now.ToString, result)
            _Log(TempLog)
        ElseIf _公共.appSetting.FTPs(0).AutoSend = False Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未传输)", Now.ToString, result)
            _Log(TempLog)
        ElseIf upResult = "传输完成" Then
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            _Log(TempLog)
        Else
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            LogErr(TempLog)
        End If
        __log.sale(SaleFunctionType.调试检查, $"{PCNameAndUid()}传送至Ralletro : " & TempLog)
    End Sub
    ''' <summary>
    ''' Same flow again, uploading to in/sordo.
    ''' </summary>
    Private Sub 导出最后一张订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出最后一张订单ToolStripMenuItem.Click
        Dim result As String
        Dim TempLog As String
        TempLog = String.Format("{0}: 启动导出最后一张订单", Now.ToString)
        _Log(TempLog)

        result = _dataService.Ralletro_SORDO配货单(Nothing, Nothing)

        Dim upResult As String
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            upResult = "传输失败"
        ElseIf _公共.appSetting.FTPs(0).AutoSend AndAlso ModuleMain.UploadFtp(result, "in/sordo", _公共.appSetting.FTPs(0)) Then
            upResult = "传输完成"
        Else
            upResult = "传输失败"
        End If
        If String.IsNullOrEmpty(_公共.appSetting.FTPs(0).HostName) Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未设置SFTP)", Now.ToString, result)
            _Log(TempLog)
        ElseIf _公共.appSetting.FTPs(0).AutoSend = False Then
            TempLog = String.Format("{0}: 文件 {1} 导出完成(未传输)", Now.ToString, result)
            _Log(TempLog)
        ElseIf upResult = "传输完成" Then
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            _Log(TempLog)
        Else
            TempLog = String.Format("{0}: 文件 {1} {2}", Now.ToString, result, upResult)
            LogErr(TempLog)
        End If
        __log.sale(SaleFunctionType.调试检查, $"{PCNameAndUid()}传送至Ralletro : " & TempLog)
    End Sub
    Private Sub btn测试_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles btn测试.LinkClicked
        ' Exceptions from the service or the upload land in the Catch, which shows a message box
        ' but adds nothing to ListBoxLog.
        Try
            Dim TempLog As String
            TempLog = String.Format("{0}: 启动测试", Now.ToString)
            _Log(TempLog)
            Dim result As String = _dataService.Ralletro_test(Nothing)
            ' The test always attempts the upload, even when HostName is empty or AutoSend is off.
            If ModuleMain.UploadFtp(result, "in", _公共.appSetting.FTPs(0)) Then
                TempLog = String.Format("{0}: 成功", Now.ToString)
                ' ButtonSave follows the latest test result, so saving is offered only after a
                ' successful test upload in this form.
                ButtonSave.Enabled = True
                MsgBox("成功")
            Else
                TempLog = String.Format("{0}: 失败", Now.ToString)
                ButtonSave.Enabled = False
                MsgBox("失败")
            End If
            _Log(TempLog)
        Catch ex As Exception
            MsgBox("失败," & ex.Message)
            ButtonSave.Enabled = False
        End Try
    End Sub
    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' The bindings have already written the edits into appSetting, so this call only persists
        ' the current values.
        _公共.appSetting.SaveAI("ButtonSave_Click")
    End Sub
    Private Sub MessageOrder1_Click(sender As Object, e As EventArgs) Handles MessageOrder1.Click
        Try
            ' The relative path resolves against the process working directory. It is created on
            ' demand so that Process.Start opens an existing folder instead of failing.
            If Not IO.Directory.Exists("ExternalDataTemp") Then
                IO.Directory.CreateDirectory("ExternalDataTemp")
            End If
            Process.Start("ExternalDataTemp")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
