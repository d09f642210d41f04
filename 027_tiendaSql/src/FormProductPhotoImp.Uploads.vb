Imports System.IO
Imports System.Threading

Namespace tienda_Sql
Partial Public Class FormProductPhotoImp
    ''' <summary>The upload that 异步上传商品图片 started (Nothing before the first).</summary>
    Private 上传线程 As Thread

    ''' <summary>
    ''' Sends the files the scan left in the sync folder (ftpPath) to the web on a worker thread
    ''' (ModuleMain.异步上传商品图片): each one sent counts in uploadsucess, each one not sent in
    ''' upload_skip; StopUpload ends it. TimerRefreshUpload shows the progress and the end.
    ''' </summary>
    Private Sub 异步上传商品图片()
        StopUpload = False
        ButtonSync.Text = "停止上传"
        Try
            ProgressBar1.Maximum = Directory.GetFiles(ftpPath).Length
        Catch ex As Exception
            ProgressBar1.Maximum = 0
        End Try
        ProgressBar1.Value = 0
        上传线程 = ModuleMain.异步上传商品图片(ftpPath, Function() StopUpload,
                                     Sub(f, ok)
                                         If ok Then uploadsucess += 1 Else upload_skip += 1
                                     End Sub)
        TimerRefreshUpload.Enabled = True
    End Sub

    ''' <summary>
    ''' The folders of the sync where the form has none yet: the pictures (ProductsPicPath, else
    ''' the program's Bakup\Photo, as FormSyncApp takes them), the sync folder (AppTempPath\ftp) and
    ''' the run's stopwatch.
    ''' </summary>
    Private Sub 同步目录()
        If String.IsNullOrEmpty(picpath) Then picpath = If(My.Settings.ProductsPicPath.Length > 0, My.Settings.ProductsPicPath, AppPath & "\Bakup\Photo") & "\"
        If String.IsNullOrEmpty(ftpPath) Then ftpPath = AppTempPath & "\ftp"
        If watch Is Nothing Then watch = New Stopwatch
    End Sub

    ''' <summary>The app's home page (table home) again into its grid.</summary>
    Private Sub refresh_home()
        Try
            HomeTableAdapter.Fill(JalvitiaDataSet.home)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends the data file the app downloads from the sync folder to the web under sync/: db.zip
    ''' (the packed dsorder2013.db3) and dsorder2013.db3, each where it is there.
    ''' </summary>
    Private Sub updatos()
        For Each f In {"db.zip", "dsorder2013.db3"}
            If File.Exists(ftpPath & "\" & f) AndAlso Upload("sync/" & f, ftpPath & "\" & f, True) Then
                Set_log_sale("0", "--------------(" & My.Computer.Name & ")[" & EmployeID & "][同步系统] 上传数据文件" & f, 9999)
            End If
        Next
    End Sub
End Class
End Namespace
