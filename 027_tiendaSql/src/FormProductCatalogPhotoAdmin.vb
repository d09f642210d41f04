' Manages catalog photos keyed by category name: the combo box is filled from the Categories table
' or from the photo folder, and each selected name maps to up to three JPEG files in picpath
' (plain, "-ipad" and "-guia"). Those files are shown in the three picture boxes and replaced from
' a file dialog. syncCatalogPhoto starts a background thread that hashes every image in picpath,
' uploads only files whose hash the server list lacks, then writes and uploads an index file.
' picpath is set on Load and shared by every handler. ModuleMain.isSyncingCatalogPhotoPic stops a
' second upload from starting while one runs, and the worker reaches the window only through 更新界面.
Imports System.IO
Imports System.Collections.ObjectModel
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormProductCatalogPhotoAdmin
    ''' <summary>
    ''' Resolved from the application's service provider when the form is constructed, and used only
    ''' to record upload results and per-file errors.
    ''' </summary>
    Protected _log As DORVOLIO.Services.POSLogService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()

    ''' <summary>
    ''' One stream field is shared by all the image loaders, so each handler opens it, reads one
    ''' picture and closes it before the next handler reuses it.
    ''' </summary>
    Dim myStream As FileStream = Nothing
    ''' <summary>
    ''' Default folder under the application path; Load replaces it with the ProductsPicPath setting
    ''' plus "\CatalogPhoto\" when that setting is not empty.
    ''' </summary>
    Dim picpath As String = ModuleMain.AppPath + "\Bakup\Photo\CatalogPhoto\"
    Dim watch As Stopwatch = New Stopwatch
    Dim Percent As Integer = 0
    Dim StopUpload As Boolean = False
    Dim uploadsucess As Integer = 0
    Dim upload_skip As Integer = 0
    Dim totalTime2 As Long
    Dim totalTime As Long
    Dim remindSecounds As Integer = 0
    Dim ftp_process_status As String
    Dim PictureBoxArray As System.Collections.ArrayList = New System.Collections.ArrayList
    Dim LinkBoxArray As System.Collections.ArrayList = New System.Collections.ArrayList

    Public pcode As String = ""
    Dim md5listUpdateLocalFile As String = ""
    Dim RecoresUpdateLocalFile As Integer = 0
    Public productPhotoSyncNameMd5 As Boolean = False
    Dim Recores1 As Integer = 0

    ''' <summary>
    ''' The chosen image is saved as the plain photo for the selected name, re-encoded as JPEG
    ''' whatever its source format.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtoniPhone.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' 读取用户选中的文件到只读流中
                ' Read in file the user selected
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)

                ' The rethrow sends a decoding failure to the outer handler, which shows the
                ' format message and skips the save.
                Try
                    PicturePictureBoxiPhone.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                    Throw
                Finally

                End Try

                ' With no selection the photo is stored under the name "123".
                Dim productnamme = "123"
                If ComboBox1.SelectedIndex <> -1 Then
                    productnamme = ComboBox1.Text
                End If
                ' Slashes and backslashes become dashes so the name stays a single file name, e.g.
                ' "Pan/Dulce" gives picpath + "Pan-Dulce.jpg".
                Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + ".jpg"
                ' The existing file is deleted before saving, so the new picture replaces it
                ' instead of being written alongside it.
                If IO.File.Exists(FileName) Then
                    IO.File.Delete(FileName)
                End If
                PicturePictureBoxiPhone.Image.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

                '关闭文件读取物理文件流。必须的步骤否则物理图片文件被占用，不能删除和移动       
                ' release the stream


                myStream.Close()
            End If
            ' Runs only when no exception was thrown, whether or not the user confirmed the
            ' dialog.
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            ' The Spanish setting gets a short Spanish message; every other language setting gets
            ' the Chinese one.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        Finally
            ' Closes the stream again on the error path, where the close inside the Try was
            ' skipped.
            If myStream IsNot Nothing Then myStream.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Setup errors are swallowed, so the category list still loads even if the folder cannot be
    ''' created.
    ''' </summary>
    Private Sub FormProductCatalogPhotoAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If My.Settings.ProductsPicPath.Length > 0 Then
                picpath = My.Settings.ProductsPicPath + "\CatalogPhoto\"
            End If
            If Not System.IO.Directory.Exists(picpath) Then
                System.IO.Directory.CreateDirectory(picpath)
            End If

        Catch ex As Exception

        End Try

        ' The combo box starts with the top-level category names.
        refreshTOP()
    End Sub
    ''' <summary>
    ''' Fills the combo box with top-level category names, each kept once, after the fixed first
    ''' entry "新产品".
    ''' </summary>
    Private Sub refreshTOP()
        Try

            ' The list is cleared before the query, so a failed connection leaves it empty rather
            ' than stale.
            ComboBox1.Items.Clear()
            ' CategoryName2 is used when present; otherwise CategoryName falls in through ISNULL.
            Dim v6 As String =
       "SELECT   ISNULL (Categories.CategoryName2 ,Categories.CategoryName) as CategoryName2  FROM [Categories]  where [CategoryName] IS NOT NULL and CategoryName<>'' Order by [CategoryName2]"


            Using conn As New SqlClient.SqlConnection(ModuleMain.ConPublic.ConnectionString)
            conn.Open()

            Dim comm = New SqlClient.SqlCommand(v6, conn)
            Using reader As SqlClient.SqlDataReader = comm.ExecuteReader()

            Dim strings As ArrayList = New ArrayList
            ComboBox1.Items.Add("新产品")
            While reader.Read()
                If reader.IsDBNull(0) = False Then
                    Dim SS = reader.GetString(0)

                    For I = 1 To strings.Count
                        If SS.IndexOf("\") > 0 Then
                            SS = SS.Substring(SS.IndexOf("\") + 1, SS.Length - SS.IndexOf("\") - 1)
                        End If
                    Next
                    ' Only the text before the first backslash is kept, e.g. "Bebidas\Zumos" gives
                    ' "Bebidas"; a backslash at position 0 is left in place.
                    If SS.IndexOf("\") > 0 Then
                        SS = SS.Substring(0, SS.IndexOf("\"))
                    End If
                    If SS.Length > 0 Then
                        ' Several subcategories share one top-level name, so a name already listed
                        ' is skipped.
                        If ComboBox1.Items.IndexOf(SS) = -1 Then

                            ComboBox1.Items.Add(SS)
                        End If

                    End If
                End If
            End While
            End Using
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        refreshTOP()
    End Sub

    ''' <summary>
    ''' The three pictures load in separate Try blocks, so a missing or unreadable file in one box
    ''' does not stop the other two.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Clearing first means a name with no file on disk leaves the box empty, not showing
            ' the previous product.
            PicturePictureBoxiPhone.Image = Nothing
            Dim productnamme = "123"
            If ComboBox1.SelectedIndex <> -1 Then
                productnamme = ComboBox1.Text
            End If
            Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + ".jpg"
            If IO.File.Exists(FileName) Then
                myStream = New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)

                ' A decoding failure is swallowed here, so the box simply stays empty with no
                ' message.
                Try
                    PicturePictureBoxiPhone.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                Finally

                End Try
                myStream.Close()
            End If

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try

        Try
            PictureBoxiPad.Image = Nothing
            Dim productnamme = "123"
            If ComboBox1.SelectedIndex <> -1 Then
                productnamme = ComboBox1.Text
            End If
            ' The iPad picture uses the same cleaned name with the "-ipad.jpg" suffix.
            Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + "-ipad.jpg"
            If IO.File.Exists(FileName) Then
                myStream = New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try
                    PictureBoxiPad.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                Finally

                End Try
                myStream.Close()
            End If

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try

        Try
            PictureBoxGuia.Image = Nothing
            Dim productnamme = "123"
            If ComboBox1.SelectedIndex <> -1 Then
                productnamme = ComboBox1.Text
            End If
            ' The third picture uses the "-guia.jpg" suffix.
            Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + "-guia.jpg"
            If IO.File.Exists(FileName) Then
                myStream = New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try
                    PictureBoxGuia.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                Finally

                End Try
                myStream.Close()
            End If

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
    End Sub
    Private Sub ButtonUploadwithDBPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUploadwithDBPic.Click

        syncCatalogPhoto()
    End Sub
    ''' <summary>
    ''' Returns at once when a sync is already running. The flag is set before the thread starts, so
    ''' a second click cannot start a second worker.
    ''' </summary>
    Public Sub syncCatalogPhoto()
        Try
            If ModuleMain.isSyncingCatalogPhotoPic Then Exit Sub
            ModuleMain.isSyncingCatalogPhotoPic = True
            Dim t As New Threading.Thread(AddressOf syncCatalogPhotoProcess)
            t.IsBackground = True
            t.Start()

        Catch ex As Exception
            ' Clears the flag only if starting the thread fails; otherwise the worker's Finally
            ' clears it.
            ModuleMain.isSyncingCatalogPhotoPic = False
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the background thread, so every window change goes through 更新界面.
    ''' </summary>
    Public Sub syncCatalogPhotoProcess()
        Try
            ' "F" means no connection, and the run stops here.
            If (ModuleMain.GetFtpInfo("") = "F") Then
                更新界面(Sub() Text = "网络连接故障，请检查是否连接上internet。")
                Exit Sub
            End If
            ' The server's list of known hashes comes back as one text; each local hash is
            ' searched inside it.
            Dim list As String = ModuleMain.GetHttpFile(My.Settings.URL_upload_to_web_HttpPath + "/md5listhome.php", "")

            ' Other code can read this flag while an upload is running. It is cleared when the
            ' run ends.
            ModuleMain.isSyncingCatalogPhotoPic = True
            Try
                Dim exts As List(Of String) = New List(Of String)()
                exts.Add("*.jpg")
                exts.Add("*.png")
                exts.Add("*.jpeg")
                ' Searches subfolders as well, with three extension patterns.
                Dim files As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(picpath, FileIO.SearchOption.SearchAllSubDirectories, exts.ToArray())
                更新界面(Sub() ProgressBar1.Maximum = files.Count + 2)
                更新界面(Sub() ProgressBar1.Value = 0)
                Dim s2 As System.Text.StringBuilder = New System.Text.StringBuilder()
                For Each s As String In files
                    Try
                        Dim fn As String = Path.GetFileName(s)

                        更新界面(Sub() ToolStripStatusLabel1.Text = "检查/上传: " + fn)
                        Dim md5 As String = DORVOLIO.Tools.GetFileMd5Hash(s)

                        ' A plain substring search: any occurrence of the hash anywhere in the
                        ' server text counts as already uploaded.
                        Dim v = list.IndexOf(md5)
                        ' Each line is name without extension, hash, an empty field and the file
                        ' name, e.g. Pan.jpg with hash h gives "Pan;h;;Pan.jpg".
                        s2.Append(fn.Replace(System.IO.Path.GetExtension(s), "") & ";" & md5 & ";;" & fn + vbCrLf)

                        If v = -1 Then
                            Try
                                ' The remote name is the content hash, so two local files with
                                ' identical content map to one remote file.
                                ModuleMain.Upload("sync/home/" & md5 & ".jpg", s, True)


                            Catch ex_ As Exception
                                ' After a failed upload it waits one millisecond and tries once
                                ' more; a second failure reaches the per-file catch, which logs it
                                ' and moves on to the next file.
                                Threading.Thread.Sleep(1)
                                ModuleMain.Upload("sync/home/" & md5 & ".jpg", s, True)
                            End Try
                        End If
                        更新界面(Sub() ProgressBar1.Value = ProgressBar1.Value + 1)
                    Catch ex As Exception
                        全局调试.Log("err " & ex.Message, "", DORVOLIO.Enums.调试级别.信息)

                        Try
                            ' Logging failures are ignored so one bad file cannot stop the loop.
                            _log.sale(0, String.Format("--------------{0}[同步系统] 上传CatalogPhoto图片 Error:", ModuleMain.PCNameAndUid()) & "文件" & s & " [信息] " + ex.Message, 9999D)


                        Catch ex2 As Exception

                        End Try

                    End Try
                Next

                ' Rewrites the index file from scratch (no append) with a line for every file
                ' found, including ones not uploaded.
                My.Computer.FileSystem.WriteAllText(picpath & "CatalogPhoto.txt", s2.ToString, False)
                ' The index goes up after all images, so its lines name hashes already on the
                ' server except for files whose upload failed.
                ModuleMain.Upload("sync/home/CatalogPhoto.txt", picpath & "CatalogPhoto.txt", True)

                Try
                    _log.sale(0, String.Format("--------------{0}[同步系统] 上传数据文件CatalogPhoto", ModuleMain.PCNameAndUid()), 9999D)


                Catch ex As Exception

                End Try
                更新界面(Sub() ProgressBar1.Value = ProgressBar1.Maximum)
                MsgBox("成功上传CatalogPhoto资料", MsgBoxStyle.Information, "提示")
                ' Cleared here as well as in Finally, so a new sync can start as soon as the
                ' success message is closed.
                ModuleMain.isSyncingCatalogPhotoPic = False

                更新界面(Sub() ToolStripStatusLabel1.Text = "成功上传CatalogPhoto资料")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try

        Catch ex As Exception

        Finally
            ' Runs on every exit path, including the early no-connection exit, so the flag cannot
            ' stay set.
            ModuleMain.isSyncingCatalogPhotoPic = False
        End Try
    End Sub

    ''' <summary>
    ''' Runs a change of the window on the window's own thread. Once the window is closed the change
    ''' is skipped and the upload goes on.
    ''' </summary>
    Private Sub 更新界面(ByVal change As MethodInvoker)
        ' Invoke blocks the worker until the window thread has run the change; exceptions are
        ' swallowed only when the form is disposed or has no handle, and any other one reaches the
        ' caller.
        Try
            Invoke(change)
        Catch ex As Exception When IsDisposed OrElse Not IsHandleCreated
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Opens the photo folder in the shell; a failure is ignored.
            System.Diagnostics.Process.Start(picpath)
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Same flow as the plain photo button, but the file is saved with the "-ipad.jpg" suffix.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtoniPad.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' 读取用户选中的文件到只读流中
                ' Read in file the user selected
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)

                Try
                    PictureBoxiPad.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                    Throw
                Finally

                End Try

                Dim productnamme = "123"
                If ComboBox1.SelectedIndex <> -1 Then
                    productnamme = ComboBox1.Text
                End If
                Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + "-ipad.jpg"
                If IO.File.Exists(FileName) Then
                    IO.File.Delete(FileName)
                End If
                PictureBoxiPad.Image.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

                '关闭文件读取物理文件流。必须的步骤否则物理图片文件被占用，不能删除和移动       
                ' release the stream


                myStream.Close()
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        Finally
            If myStream IsNot Nothing Then myStream.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow again, saving under the "-guia.jpg" suffix.
    ''' </summary>
    Private Sub ButtonGuia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGuia.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' 读取用户选中的文件到只读流中
                ' Read in file the user selected
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)

                Try
                    PictureBoxGuia.Image() = Image.FromStream(myStream)
                Catch ex As Exception
                    Throw
                Finally

                End Try

                Dim productnamme = "123"
                If ComboBox1.SelectedIndex <> -1 Then
                    productnamme = ComboBox1.Text
                End If
                Dim FileName As String = picpath + productnamme.Replace("/", "-").Replace("\", "-") + "-guia.jpg"
                If IO.File.Exists(FileName) Then
                    IO.File.Delete(FileName)
                End If
                PictureBoxGuia.Image.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

                '关闭文件读取物理文件流。必须的步骤否则物理图片文件被占用，不能删除和移动       
                ' release the stream


                myStream.Close()
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        Finally
            If myStream IsNot Nothing Then myStream.Close()
        End Try
    End Sub

    Private Sub 顶级类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 顶级类别ToolStripMenuItem.Click

        refreshTOP()

    End Sub

    Private Sub 末级类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 末级类别ToolStripMenuItem.Click
        refreshLAST()

    End Sub

    ''' <summary>
    ''' Lists full category names, using only CategoryName with no ISNULL fallback; the same
    ''' backslash trimming applies, so names with a backslash still collapse to their first part.
    ''' </summary>
    Private Sub refreshLAST()
        Try

            Dim v6 As String =
                 "SELECT   CategoryName FROM      Categories WHERE   (CategoryName IS NOT NULL) and CategoryName<>'' ORDER BY CategoryName"


            Using conn As New SqlClient.SqlConnection(ModuleMain.ConPublic.ConnectionString)
            conn.Open()

            Dim comm = New SqlClient.SqlCommand(v6, conn)
            Using reader As SqlClient.SqlDataReader = comm.ExecuteReader()

            Dim strings As ArrayList = New ArrayList
            ' Cleared only after the query succeeds, so a failed connection keeps the current
            ' list.
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("新产品")
            While reader.Read()
                If reader.IsDBNull(0) = False Then
                    Dim SS = reader.GetString(0)

                    For I = 1 To strings.Count
                        If SS.IndexOf("\") > 0 Then
                            SS = SS.Substring(SS.IndexOf("\") + 1, SS.Length - SS.IndexOf("\") - 1)
                        End If
                    Next
                    If SS.IndexOf("\") > 0 Then
                        SS = SS.Substring(0, SS.IndexOf("\"))
                    End If
                    If SS.Length > 0 Then
                        If ComboBox1.Items.IndexOf(SS) = -1 Then

                            ComboBox1.Items.Add(SS)
                        End If

                    End If
                End If
            End While
            End Using
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Lists image file names found in picpath and its subfolders, with extensions, in place of
    ''' category names. Selecting one looks for that name plus a suffix, e.g. "Pan.jpg" is looked up
    ''' as "Pan.jpg.jpg".
    ''' </summary>
    Private Sub 列出文件夹所有图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 列出文件夹所有图片ToolStripMenuItem.Click

        Dim exts As List(Of String) = New List(Of String)()
        exts.Add("*.jpg")
        exts.Add("*.png")
        exts.Add("*.jpeg")
        Dim files As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(picpath, FileIO.SearchOption.SearchAllSubDirectories, exts.ToArray())

        Dim s2 As System.Text.StringBuilder = New System.Text.StringBuilder()
        ComboBox1.Items.Clear()
        For Each s As String In files
            Try
                Dim fn As String = Path.GetFileName(s)
                ComboBox1.Items.Add(fn)

            Catch ex As Exception


            End Try
        Next


    End Sub

End Class
End Namespace
