' Shows the cloud-sync folder and progress, and starts a DORVOLIO SyncDropBox run. On load it
' picks the window title's code and the DSID folder path from the result of 付费接口.checkVer, then
' binds a text box, the progress bar and Label进度 to properties of the shared GlobalValue. Logger
' is the run's event handler: it writes progress and status into that shared object and sends them
' over the MvvmLight messenger. The IsBusy flag is shared between starting a run, Logger and
' closing the form, and it keeps two runs from overlapping.
Imports System.Windows.Forms
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormDropbox
    Protected _公共 As DORVOLIO.Services.GlobalValue = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)

    Private syncDropBoxWithEvent As DORVOLIO.Services.SyncDropBox
    Private watchDirWithEvent As DORVOLIO.Services.WatchDir

    Private Sub FormDropbox_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The title code defaults to the text of the "guid" file in the working directory and is
        ' replaced only when the expiry check passes.
        Dim GUID As String = IO.File.ReadAllText("guid")

        Dim 付费 As DORVOLIO.高级功能 = 付费接口.checkVer("", 111)

        Try
            ' A non-date 过期日, or a date before today, clears SyncYunCode and leaves FolderPathDSID
            ' unset. For example, a 过期日 of yesterday clears it. Any exception here is swallowed
            ' and the settings are left as they were.
            If Not IsDate(付费.过期日) OrElse (IsDate(付费.过期日) AndAlso 付费.过期日.Value < Now.Date) Then
                _公共.appSetting.SyncYunCode = String.Empty
            Else
                _公共.FolderPathDSID = IO.Path.Combine(_公共.FolderPath, _公共.appSetting.DSIDsin)
                GUID = _公共.appSetting.SyncYunCode
            End If
        Catch ex As Exception
        End Try

        Me.Text &= "   " & GUID

        '绑定到路径
        TextBox1.DataBindings.Add("Text", _公共, "FolderPathDSID", True, DataSourceUpdateMode.OnPropertyChanged)

        '绑定到ProgressBar1进度条
        ProgressBar1.DataBindings.Add("Value", _公共, "Syncprogress", True, DataSourceUpdateMode.OnPropertyChanged)

        ' The label shows SyncInfo, which Logger overwrites with each notice.
        Label进度.DataBindings.Add("Text", _公共, "SyncInfo", True, DataSourceUpdateMode.OnPropertyChanged)

    End Sub

    Private Sub syncDropBox()
        Try

            _公共.IsBusy = True
            syncDropBoxWithEvent = New DORVOLIO.Services.SyncDropBox(False, False, False, False, 1, False)
            ' The handler is attached before starting, so Logger receives the first notice. Each
            ' call creates a new SyncDropBox instance.
            AddHandler syncDropBoxWithEvent.SyncEventLog, AddressOf Me.Logger
            '注册日志输出函数。
            syncDropBoxWithEvent.StartSyncDropBox(_公共.FolderPath, _公共.appSetting.DSIDsin, "", "/APP", False, Nothing, Nothing, Nothing)
        Catch ex As Exception
            ' Resetting IsBusy when the start fails lets 更新缓存 run again.
            _公共.IsBusy = False
            MessageBox.Show("请开启相应权限后返回重试本操作", "确定")
        End Try

    End Sub

    Sub handle1()

    End Sub

    ''' <summary>
    ''' 日志记录和输出函数
    ''' </summary>
    ''' <param name="info"></param>
    Public Sub Logger(ByVal info As DORVOLIO.Models.SyncObject)

        '记录日志内容
        If info.已处理 > 0 Then
            ' Example: 3 of 12 files processed gives 25. When nothing has been processed yet, the
            ' previous value stays.
            _公共.Syncprogress = (Convert.ToDouble(info.已处理) / info.总文件) * 100
        End If

        ' 输出日志
        _公共.SyncInfo = info.info
        ' Sends text such as "info|25.0%" under the "云端同步消息" token.
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Send(Of String)(String.Format("{0}|{1:N1}%", info.info, _公共.Syncprogress), "云端同步消息")

        Debug.WriteLine(_公共.Syncprogress)

        ' The last notice of a run is marked 已完成, also when there were no files to process.
        If info.已完成 Then
            _公共.IsBusy = False
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Send(Of String)("云端同步完毕", "云端同步消息")

        End If
    End Sub

    Private Sub 更新缓存()
        ' IsBusy stays set until Logger gets the run's last notice or the start fails, so a
        ' second run from here waits.
        If _公共.IsBusy Then
            MessageBox.Show("上次同步进程还在进行中。", "确定")
            Exit Sub
        End If
        ' Images are cached before the sync starts.
        App.缓存图片()
        syncDropBox()
    End Sub

    Private Sub Button更新缓存_Click(sender As Object, e As EventArgs) Handles Button更新缓存.Click
        更新缓存()
    End Sub

    Private Sub Button缓存路径_Click(sender As Object, e As EventArgs) Handles Button缓存路径.Click
        Process.Start(_公共.FolderPathDSID)
    End Sub

    Private Sub LinkLabel复制路径_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel复制路径.LinkClicked
        My.Computer.Clipboard.SetText(_公共.FolderPathDSID)
    End Sub

    Private Sub LinkLabel复制商品图片路径_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel复制商品图片路径.LinkClicked
        My.Computer.Clipboard.SetText(IO.Path.Combine(_公共.FolderPathDSID, "Product"))
    End Sub

    Private Sub FormDropbox_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is never cancelled, and a running sync goes on.
        If _公共.IsBusy Then
            MsgBox("关闭窗口," & "后台继续同步文件.")
        End If
    End Sub

    ''' <summary>
    ''' Minimizes the form, starts a sync, then closes the form after 10 seconds whether or not the
    ''' sync has finished.
    ''' </summary>
    Async Sub StartSync()
        Me.WindowState = FormWindowState.Minimized
        syncDropBox()
        Await Task.Delay(TimeSpan.FromSeconds(10))
        Me.Close()
    End Sub

End Class
End Namespace
