Imports System.Threading

Namespace tienda_Sql
Partial Public Class FormSyncApp

    ''' <summary>
    ''' Back to the start before a send: the counters, the progress bar, the status line and the
    ''' stopwatch that times the send.
    ''' </summary>
    Private Sub ResetUI()
        StopUpload = False
        uploadsucess = 0
        upload_skip = 0
        upload_bigPic = 0
        remindSecounds = 0
        Recores1 = 0
        retry_updatosUser = 0
        ProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = ""
        watch.Restart()
    End Sub

    ''' <summary>
    ''' The app's settings file (sync/config.txt) sent to the web, as FormProductPhotoImp writes it.
    ''' </summary>
    Private Sub SyncConfig()
        Dim about As String
        Dim isAuthDel As Boolean = False
        Dim content As String
        Dim isSyncClientWithEMpID As Boolean = False
        ' Written to the file when the stored setting is "XXXX" or cannot be read.
        Dim BaleVolume As String = "0.24"
        Try
            content = ModuleMain.GetSettings("AuthDel", "TransString")
            ' "XXXX" leaves the default in place. Text that cannot convert to Boolean throws, and
            ' the Catch keeps False.
            If content <> "XXXX" Then isAuthDel = CType(content, Boolean)

        Catch ex As Exception

        End Try


        Try
            content = ModuleMain.GetSettings("isSyncClientWithEMpID", "TransString")
            If content <> "XXXX" Then isSyncClientWithEMpID = CType(content, Boolean)

        Catch ex As Exception

        End Try

        Try

            content = ModuleMain.GetSettings("BaleVolume", "TransString")
            If content <> "XXXX" Then BaleVolume = content

        Catch ex As Exception

        End Try
        ' The file is one "key;value" pair per line, joined with CRLF, so no value may itself
        ' contain a line break. productPhotoSyncNameMd5 is always written as True, whatever the
        ' public field holds.
        content = "productPhotoSyncNameMd5;True" & vbCrLf & "AuthDel;" & CType(isAuthDel, String) & vbCrLf & "isSyncClientWithEMpID;" & CType(isSyncClientWithEMpID, String) & vbCrLf & "BaleVolume;" & BaleVolume & vbCrLf & "JxEmpSetPW;" & DianHuoJxEmpSetPW.Text & vbCrLf & "IndexNewCount;" & TextBoxIndexNewCount.Text & vbCrLf & "VerticalIndustry;" & CType(CheckBoxVerticalIndustry.Checked, String)
        ' Any non-numeric fee field, empty text included, is reset to 0 in the box as well, so the
        ' file always carries numbers for the fee tiers.
        If Not IsNumeric(TextBoxYunA0.Text) Then
            TextBoxYunA0.Text = 0
        End If


        If Not IsNumeric(TextBoxYunA01.Text) Then
            TextBoxYunA01.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA1.Text) Then
            TextBoxYunA1.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA11.Text) Then
            TextBoxYunA11.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA2.Text) Then
            TextBoxYunA2.Text = 0
        End If

        If Not IsNumeric(TextBoxYunA21.Text) Then
            TextBoxYunA21.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA3.Text) Then
            TextBoxYunA3.Text = 0
        End If

        If Not IsNumeric(TextBoxYunA31.Text) Then
            TextBoxYunA31.Text = 0
        End If

        If Not IsNumeric(TextBoxYunS0.Text) Then
            TextBoxYunS0.Text = 0
        End If

        If Not IsNumeric(TextBoxYunS01.Text) Then
            TextBoxYunS01.Text = 0
        End If
        content = content & vbCrLf & "TextBoxYunA0;" & TextBoxYunA0.Text & vbCrLf & "TextBoxYunA01;" & TextBoxYunA01.Text

        content = content & vbCrLf & "TextBoxYunA1;" & TextBoxYunA1.Text & vbCrLf & "TextBoxYunA11;" & TextBoxYunA11.Text
        content = content & vbCrLf & "TextBoxYunA2;" & TextBoxYunA2.Text & vbCrLf & "TextBoxYunA21;" & TextBoxYunA21.Text
        content = content & vbCrLf & "TextBoxYunA3;" & TextBoxYunA3.Text & vbCrLf & "TextBoxYunA31;" & TextBoxYunA31.Text
        content = content & vbCrLf & "TextBoxYunS0;" & TextBoxYunS0.Text & vbCrLf & "TextBoxYunS01;" & TextBoxYunS01.Text

        content = content & vbCrLf & "TextBoxYunS;" & TextBoxYunS.Text
        ' Turns line breaks into a literal "/n" so the text stays on one line of the file. vbCrLf is
        ' replaced before vbCr and vbLf, so a CRLF becomes one marker: "a" & vbCrLf & "b" gives
        ' "a/nb".
        about = TextBoxAbout.Text.Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n")
        content = content & vbCrLf & "about;" & about
        'SyncPollInterval
        content = content & vbCrLf & "SyncPollInterval;" & My.Settings.dhSyncPollInterval
        content = content & vbCrLf & "DianHuoPublicShow;" & My.Settings.DianHuoPublicShow
        content = content & vbCrLf & "DianHuoEmpID;" & My.Settings.DianHuoEmpID
        content = content & vbCrLf & "DianHuotextWebEmailAddress;" & My.Settings.DianHuotextWebEmailAddress
        content = content & vbCrLf & "DianHuoFtpOrder;" & My.Settings.DianHuoFtpOrder


        ' Appended last, so every saved file differs from the previous one even when no setting
        ' changed. Ticks count 100-nanosecond intervals.
        content = content & vbCrLf & "timestamp;" & Now.Ticks  'timestamp
        If Not My.Computer.FileSystem.DirectoryExists(Me.ftpPath) Then
            My.Computer.FileSystem.CreateDirectory(Me.ftpPath)
        End If
        ' Empties the file first so the comparison below starts from a known state.
        My.Computer.FileSystem.WriteAllText(Me.ftpPath & "\" & "config.txt", "", False)
        ' Rewrites config.txt until reading it back gives exactly the built text, so the upload
        ' below only sends a complete file. There is no retry limit: the loop ends only once the
        ' read-back matches.
        While My.Computer.FileSystem.ReadAllText(Me.ftpPath & "\" & "config.txt") <> content
            My.Computer.FileSystem.WriteAllText(Me.ftpPath & "\" & "config.txt", content, False)
        End While

        ' A False result covers both a cancelled upload and a failed one.
        If Not ModuleMain.Upload("sync/config.txt", Me.ftpPath & "\config.txt", True) Then
            MsgBox("用户取消或者出现错误！", vbInformation, "提示")
        End If
    End Sub

    ''' <summary>
    ''' The data file the app downloads (db.zip when it is zipped, else dsorder2013.db3) goes to
    ''' sync/ of the web's FTP account; a send that fails is tried up to three times.
    ''' </summary>
    Private Sub Updatos()
        Dim file = If(My.Settings.dhZIP AndAlso IO.File.Exists(ftpPath & "\db.zip"), ftpPath & "\db.zip", ftpPath & "\dsorder2013.db3")
        If Not IO.File.Exists(file) Then Return
        retry_updatosUser = 0
        Do
            If Upload("sync/" & IO.Path.GetFileName(file), file, True) Then
                ToolStripStatusLabel1.Text = "上传数据文件完成"
                Return
            End If
            retry_updatosUser += 1
        Loop While retry_updatosUser < 3
        ToolStripStatusLabel1.Text = "上传数据文件出错"
    End Sub

    ''' <summary>The send of the sync folder that TimerRefreshUpload follows.</summary>
    Private 上传线程 As Thread

    ''' <summary>
    ''' Sends the sync folder (pictures and data files) on a worker thread; StopUpload stops it, and
    ''' the counters say what went and what did not.
    ''' </summary>
    Private Sub 异步上传商品图片()
        上传线程 = ModuleMain.异步上传商品图片(ftpPath, Function() StopUpload,
                                     Sub(f, ok)
                                         If ok Then uploadsucess += 1 Else upload_skip += 1
                                     End Sub)
        TimerRefreshUpload.Enabled = True
    End Sub

    Public Sub syncCatalogPhoto()
        Try
            ' Uploads run on a separate thread so the form stays responsive during transfer.
            Dim thrSyncCar As New Threading.Thread(AddressOf syncCatalogPhotoProcess)
            thrSyncCar.Start()
        Catch ex As Exception
        End Try

    End Sub

    Public Sub syncCatalogPhotoProcess()
        Try
            ' "F" stops before any upload is attempted.
            If ModuleMain.GetFtpInfo() = "F" Then
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"))
                Exit Sub
            End If


            ' Only loadingbg is set by this form's picker. The iPad file is uploaded as it already
            ' stands on disk.
            Dim uploadedB As Boolean = ModuleMain.Upload("sync/loadingBG-b.png", Me.loadingbg, True)
            Dim uploadedIpad As Boolean = ModuleMain.Upload("sync/loadingBG-ipad.png", Me.loadingbgipad, True)
            If Not uploadedB OrElse Not uploadedIpad Then
                MsgBox("用户取消或者出现错误！", vbInformation, "提示")
                Exit Sub
            End If

            Try
                ' A logging failure is swallowed so it cannot stop the success message.
                ModuleMain.Set_log_sale("0", "--------------" & "(" & My.Computer.Name & ")" & "[" & ModuleMain.EmployeID & "]" & "[同步系统] " & "上传数据文件loadingBG.png/loadingBG-ipad.png", 9999)
            Catch ex As Exception
            End Try

            MsgBox("成功上传loadingBG.png资料", vbInformation, "提示")
            ' Cleared only when every step above completes. An exception leaves the flag as it
            ' was.
            ModuleMain.isSyncingCatalogPhotoPic = False
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() ToolStripStatusLabel1.Text = "成功上传CatalogPhoto资料"))


        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
