' Imports product pictures from a folder into the Products table and prepares pictures for upload
' to a web server. ButtonIMP_Click walks the grid rows and looks for a picture named after each
' row's user code or bar code. It hands each picture it finds to SaveDB, which either re-encodes
' the picture as JPEG and stores the bytes, an MD5 hash and a tick-based timestamp, or writes only
' the hash and timestamp. ButtonSync_Click and 异步发送数据 both lead to 发送数据 on the UI thread, which
' runs the export steps and then either reports nothing to send or arms TimerStartUpload.
' Mythreadrun prepares one product's picture in ftpPath and queues SQL into builderScanfile; the
' fields watch, Recores1 and picpath carry state between these calls.
Imports System.IO
Imports System.Threading
Imports System.Data.SqlClient
Imports DORVOLIO
Imports DORVOLIO.Services
Imports DORVOLIO.vb

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Private Sub ButtonIMP_Click(sender As Object, e As EventArgs) Handles ButtonIMP.Click
        ' Counts the rows whose picture was handed to SaveDB; the final message reports it.
        Dim s As Integer
        Dim w As Integer
        Try
            ' picpath gets a trailing backslash only when the setting is non-empty, otherwise it
            ' keeps its earlier value; errors in this setup block are swallowed.
            If My.Settings.ProductsPicPath.Length > 0 Then
                picpath = My.Settings.ProductsPicPath & "\"
            End If
            ' SaveDB writes re-encoded copies of non-JPEG files into this temp folder.
            If IO.Directory.Exists(AppTempPath & "\temp") = False Then
                IO.Directory.CreateDirectory(AppTempPath & "\temp")
            End If
        Catch ex As Exception
        End Try
        ' Restarted so that the elapsed time in the final message covers only this import.
        watch.Reset()
        watch.Start()
        Try
            Dim doNoinportpic = False
            ' doNoinportpic becomes SaveDB's onlyUpsateTimestamp argument, so only Picture and
            ' Timestamp are written. When the cloud check passes, Yes aborts, Cancel switches to
            ' timestamp-only and No keeps the full import.
            If My.Settings.ProductNoInportImage Then
                doNoinportpic = True
            ElseIf ClassDDNS.云检查() Then
                Dim yy = MsgBox("使用云服务器不建议使用导入图片，按【否】强制导入,按【取消】更新时间戳,", MsgBoxStyle.YesNoCancel)
                If yy = MsgBoxResult.Yes Then
                    Exit Sub
                ElseIf yy = MsgBoxResult.Cancel Then
                    doNoinportpic = True
                End If
            End If
            ScaleImageBatch()
            ' Unchecked, the navigator is moved to the first record and its full count is used;
            ' checked, the count of records from the current position onward is used.
            If Not Me.CheckBox2.Checked Then
                Me.BindingNavigatorMoveFirstItem.PerformClick()
                Me.ProgressBar1.Maximum = BindingNavigatorCountItem.Text
            Else
                Me.ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - BindingNavigatorPositionItem.Text
            End If
            ' The loop bound and the percent shown in the title both come from this navigator
            ' count.
            ProgressBar1.Maximum = BindingNavigatorCountItem.Text
            Dim wq As DateTime = Now
            Dim AllowedFileTypes As New List(Of String) From {"*.jpg", "*.jpeg"}
            Try

                ' Rows are addressed by index i, but the progress bar value is taken from the
                ' navigator position text.
                For i = 0 To ProgressBar1.Maximum - 1
                    ProgressBar1.Value = Me.BindingNavigatorPositionItem.Text
                    Try
                        Dim pic1 As String = picpath & Me.ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value
                        Dim pic2 As String = picpath & Me.ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value
                        Me.Text = "导入" & Format(i / ProgressBar1.Maximum, "Percent")
                        Try
                            ' A .jpeg file is renamed to .jpg in the same folder so the checks
                            ' below find it, and the user-code name is preferred. For example,
                            ' with picpath D:\pics\ and user code A1, D:\pics\A1.jpeg becomes
                            ' D:\pics\A1.jpg.
                            If File.Exists(pic1 & ".jpeg") Then
                                My.Computer.FileSystem.RenameFile(pic1 & ".jpeg", ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value & ".jpg")
                            ElseIf File.Exists(pic2 & ".jpeg") Then
                                My.Computer.FileSystem.RenameFile(pic2 & ".jpeg", ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value & ".jpg")
                            End If
                        Catch ex As Exception
                        End Try
                        ' In debug mode every row uses 1.jpg from the picture folder instead of
                        ' its own file.
                        Dim ImageFilename1 As String = picpath & If(CheckBoxDebug.Checked, "1.jpg", ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value & ".jpg")
                        Dim ImageFilename2 = pic2 & ".jpg"
                        ' A user-code picture takes priority, and the bar-code picture is used
                        ' only when it is absent; either one is saved under the row's user code.
                        Dim picExists As Boolean = File.Exists(ImageFilename1)
                        If picExists Then
                            ' With skipping on, a count query checks whether this user code
                            ' already has non-empty Image bytes; if it does, GoTo NextX bypasses
                            ' SaveDB and the counter. Single quotes are doubled to keep the SQL
                            ' literal intact.
                            If CheckBoxSkipDbexitpic.Checked Then
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "数据库图片存在,跳过"
                                If SQL_quiry1("select count(*) from products where DATALENGTH([Image]) > 0 and   UserCode = N'" & Replace(ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value & "", "'", "''") & "'", False, False) <> 0 Then
                                    GoTo NextX
                                End If
                            Else
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = ImageFilename1
                            End If
                            s += 1
                            SaveDB(ImageFilename1, ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value, doNoinportpic, False)
                        ElseIf File.Exists(ImageFilename2) Then
                            If CheckBoxSkipDbexitpic.Checked Then
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "数据库图片存在,跳过"
                                If SQL_quiry1("select count(*) from products where DATALENGTH([Image]) > 0 and   UserCode = N'" & Replace(ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value & "", "'", "''") & "'", False, False) <> 0 Then
                                    GoTo NextX
                                End If
                            Else
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = ImageFilename2
                            End If
                            s += 1
                            SaveDB(ImageFilename2, ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value, doNoinportpic, False)
                        Else
                            ' In debug mode, products with this bar code that have empty Image and
                            ' null Picture and Timestamp are passed to ProductOld.ProductUpLog.
                            ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "False"
                            If CheckBoxDebug.Checked Then
                                Dim xxx = SQL_quiry1("SELECT  ProductID FROM Products Where DATALENGTH([Image]) = 0 and Picture is null and Timestamp is null and BarCode=N'" & Replace(ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value & "", "'", "''") & "'", True, False)
                                If xxx.Length > 0 Then
                                    ProductOld.ProductUpLog(xxx, True)
                                End If
                            End If
                        End If
                    Catch ex As Exception
                    End Try
' Reached both after normal processing and from the skip jumps above.
NextX:
                    If CheckBoxDoEvent.Checked Then Application.DoEvents()
                    If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then Exit For
                    ' Throttles DoEvents. With a step of 5 and Percent starting at 0, Percent
                    ' counts up to 5 and DoEvents runs on every sixth row, then Percent resets.
                    If My.Settings.ProgressBarStep <> 0 Then
                        If Percent = My.Settings.ProgressBarStep Then
                            Application.DoEvents()
                            Percent = 0
                        Else
                            Percent += 1
                        End If
                    End If
                Next
            Catch ex As Exception
            End Try
            watch.Stop()
            ' The summary shows s against the loop bound, plus the minutes and seconds taken.
            If Me.CheckBox2.Checked Then
                MsgBox("导入完成。" & vbCrLf & "成功导入" & s & "/" & w & "/" & ProgressBar1.Maximum & "条记录。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟", 0 + 64, "导入导出")
            Else
                MsgBox("导入完成。" & vbCrLf & "成功导入" & s & "/" & ProgressBar1.Maximum & "条记录。   " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟", 0 + 64, "导入导出")
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & "建议重启程序重试", 0 + 64, "导入导出")
        End Try
    End Sub

    '导入单个图片到产品详细
    Private Function SaveDB(Optional filename As String = "xxx", Optional QQQUserCode As String = "xxx", Optional onlyUpsateTimestamp As Boolean = False, Optional bata As Boolean = False) As String
        ' Holds the returned SQL text, which is built only on the timestamp-only path. With bata
        ' True that text is returned unexecuted, and Mythreadrun appends it to builderScanfile.
        Dim komut20 As String = ""
        Try
            ' The hash of the original file is taken first; for non-JPEG extensions it is replaced
            ' below by the hash of the re-encoded copy.
            Dim imgmd5 = Tools.GetFileMd5Hash(filename)
            Dim myFileStream As System.IO.FileStream
            ' FileShare.Delete lets the file be renamed or deleted by others while this stream is
            ' open.
            myFileStream = New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Delete)
            Try
                If Not onlyUpsateTimestamp Then
                    Dim oldImage As Image = Me.PicturePictureBox.Image
                    ' The previous image is disposed only after the replacement is assigned, so
                    ' the PictureBox never holds a disposed image.
                    Me.PicturePictureBox.Image = Image.FromStream(myFileStream) '只为转换jpg格式，不显示，上一张图在替换后释放
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    myFileStream.Flush()
                    Dim ms As New System.IO.MemoryStream()
                    Try
                        ' JPEG encoding is retried up to twice after 500 ms pauses; a third
                        ' failure reaches the Catch that puts the error into the form title.
                        Me.PicturePictureBox.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Catch ex As Exception
                        Try
                            Threading.Thread.Sleep(500)
                            Me.PicturePictureBox.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                        Catch ex1 As Exception
                            Threading.Thread.Sleep(500)
                            Me.PicturePictureBox.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                        End Try
                    End Try
                    ms.Flush() '将stream中的数据清除到数据流中
                    Dim arrImage As Byte() = ms.ToArray()
                    myFileStream.Close()
                    myFileStream.Dispose()
                    ' An empty encoding returns "" without touching the database.
                    If arrImage.Length = 0 Then
                        Return ""
                    End If
                    Dim extension As String = filename
                    extension = System.IO.Path.GetExtension(extension)
                    ' For other extensions, the image is saved as a temp JPEG named pic + year,
                    ' month, day and ticks, and the hash of that file becomes Picture. One retry
                    ' after 1 s uses a fresh name; a second failure shows a message and keeps the
                    ' original hash.
                    If extension.ToLower() <> ".jpg" And extension.ToLower() <> "..jpg" And extension.ToLower() <> ".jpeg" Then
                        Dim aname As String = AppTempPath & "\temp\" & "pic" & Date.Today.Year & Date.Today.Month & Date.Today.Day & Now.Ticks & ".jpg"
                        Try
                            Me.PicturePictureBox.Image.Save(aname, System.Drawing.Imaging.ImageFormat.Jpeg)
                            Dim imgmd5x = Tools.GetFileMd5Hash(aname)
                            imgmd5 = imgmd5x
                        Catch ex As Exception
                            Try
                                Threading.Thread.Sleep(1000)
                                aname = AppTempPath & "\temp\" & "pic" & Date.Today.Year & Date.Today.Month & Date.Today.Day & Now.Ticks & ".jpg"
                                Me.PicturePictureBox.Image.Save(aname, System.Drawing.Imaging.ImageFormat.Jpeg)
                                Dim imgmd5x = Tools.GetFileMd5Hash(aname)
                                imgmd5 = imgmd5x
                            Catch ex1 As Exception
                                MsgBox("更新MD5出错：" & ex1.Message)
                            End Try

                        End Try
                    End If

                    Dim sqlConnection11 As SqlConnection = Nothing
                    Try
                        ' An Open failure is swallowed; ExecuteScalar then throws on the closed
                        ' connection and the outer Catch reports the error in the title.
                        sqlConnection11 = New SqlConnection(ConPublic.ConnectionString)
                        Try
                            sqlConnection11.Open()
                        Catch ex As Exception
                        End Try
                        Dim command11 As New SqlClient.SqlCommand
                        command11.Connection = sqlConnection11
                        ' CommandTimeout is in seconds, which allows very long uploads of large
                        ' images.
                        command11.CommandTimeout = 600000
                        ' If the hash helper yields "xxx", the current ticks are used as Picture
                        ' instead.
                        If imgmd5 = "xxx" Then
                            imgmd5 = Now.Ticks.ToString
                        End If
                        Dim newname = Now.Ticks.ToString
                        ' Parameterized update that writes the bytes, the hash and the current
                        ' ticks to every row sharing this UserCode.
                        command11.CommandText = "UPDATE Products  SET Image =  @bytes , Picture = @picture,Timestamp=@timestamp WHERE UserCode = @usercode "
                        command11.Parameters.Add("@bytes", SqlDbType.Binary).Value = arrImage
                        command11.Parameters.Add("@picture", SqlDbType.NVarChar).Value = imgmd5
                        command11.Parameters.Add("@timestamp", SqlDbType.NVarChar).Value = newname
                        command11.Parameters.Add("@usercode", SqlDbType.NVarChar).Value = QQQUserCode
                        command11.ExecuteScalar()
                        sqlConnection11.Close()
                    Finally
                        If sqlConnection11 IsNot Nothing Then sqlConnection11.Dispose()
                    End Try

                Else
                    ' The timestamp-only path builds literal SQL with quotes doubled, so user code
                    ' O'B becomes N'O''B'; it runs here only when bata is False.
                    myFileStream.Dispose()
                    Try
                        Try
                            If imgmd5 = "xxx" Then
                                imgmd5 = Now.Ticks
                            End If
                            Dim newname As String = Now.Ticks
                            komut20 = "UPDATE Products  SET   Picture = N'" & imgmd5 & "',Timestamp='" & newname & "' WHERE UserCode = N'" & Replace(QQQUserCode, "'", "''") & "'; "
                            If bata = False Then
                                SQL_quiry1(komut20, False, False)
                            End If
                        Catch ex As Exception
                        End Try
                    Finally
                    End Try
                End If

                ' Records the time of the latest data change after either path succeeds.
                MsSQL.SetSettings("LastUpdate", Now.Ticks.ToString, "最后更新资料时间")
            Catch ex As Exception
                myFileStream.Dispose()
                Me.Text = "商品[带图片]   " & QQQUserCode & " 更新出错Ex3：" & ex.Message
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return komut20
    End Function

    Private Sub ButtonSync_Click(sender As Object, e As EventArgs) Handles ButtonSync.Click
        ' Sending needs the upload URL; the files.php response goes into a status label before and
        ' after sending.
        If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then
            ToolStripStatusLabel3.Text = "未正确设置"
            Exit Sub
        End If
        Try
            ToolStripStatusLabel7.Text = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/files.php", "")
        Catch ex As Exception
        End Try
        委托发送数据()
    End Sub

    Private Sub 委托发送数据()
        Try
            ' Invoke runs 发送数据 on the UI thread, so a call from 异步发送数据's thread only hands the
            ' work back and waits; exceptions from Invoke are swallowed.
            Invoke(New Delegate_sql_tb(AddressOf 发送数据))
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub 异步发送数据()
        ' A background thread does not keep the process alive when the form closes.
        Dim t1 As Thread = New Thread(New ThreadStart(AddressOf 委托发送数据))
        t1.IsBackground = True
        t1.Start()
    End Sub

    Private Sub 发送数据()
        Try
            ' These steps run in this fixed order, and Recores1, which Mythreadrun increments, is
            ' read after them.
            ResetUI()
            Scanfiles()
            SyncConfig()
            Makefile()
            Updatos()
            watch.Stop()
            Me.Text = "完成"
            Try
                _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 导出完成 " & Recores1 & "张图片。  " & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)
            Catch ex As Exception
            End Try

            ' With zero pictures, the sync flag is cleared and the button is reset; the message
            ' box appears only when TimerRepeat is disabled.
            If Recores1 = 0 Then
                isSyncingHomePic = False
                Me.ButtonSync.Text = "发送数据"
                Me.ToolStripStatusLabel1.Text = "完成。图片无需同步。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 "
                If Me.TimerRepeat.Enabled = False Then
                    MsgBox("完成。" & vbCrLf & "图片无需同步。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 ", 0 + 64, "导入导出")
                End If
            Else
                ' Otherwise the button becomes a stop control, the countdown is zeroed and
                ' TimerStartUpload is enabled to begin the upload.
                Me.Text = "导出完成。" & vbCrLf & "成功导出" & Recores1 & "张图片。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 3秒后开始上传资料"

                Me.ButtonSync.Text = "停止上传"
                Me.ProgressBar1.Value = 0
                remindSecounds = 0
                Me.TimerStartUpload.Enabled = True
            End If
            Try
                ToolStripStatusLabel7.Text = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/files.php", "")
            Catch ex As Exception
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, 0 + 64, "图片导出")
        End Try
    End Sub

    Friend Sub Mythreadrun(mythreadrunpars As String())
        ' Parameter layout: 0 local file path, 1 stored Picture hash, 2 status, 3 ProductID, 4
        ' BarCode, 5 UserCode.
        Dim localFile As String = mythreadrunpars(0)
        Dim picture As String = mythreadrunpars(1)
        Dim status As String = mythreadrunpars(2)
        Dim productId As String = mythreadrunpars(3)
        Dim barCode As String = mythreadrunpars(4)
        Dim userCode As String = mythreadrunpars(5)
        If userCode = "PI-612" Then 全局调试.Log("PI-612", "", Enums.调试级别.信息)
        ' imageLength is a String that holds a length and is converted implicitly in the
        ' comparisons below. Without a local file, the setting decides whether the stored hash
        ' length or the DATALENGTH of Image stands in. For example, a 32-character hash gives 32,
        ' so the product proceeds.
        Dim imageLength As String = localFile.Length
        If Not (My.Settings.ProductNoInportImage Or ClassDDNS.云检查()) Then
        End If
        If imageLength = 0 And My.Settings.SyncSkipDBphoto Then
            imageLength = picture.Length
        ElseIf imageLength = 0 Then
            imageLength = SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where  ProductID=" & productId, True, False)
        End If
        ' An empty query result counts as no picture.
        If imageLength = "" Then imageLength = 0
        If imageLength > 0 Then
            status = If(localFile.Length > 0, "本地图片库有图片", "时间戳")
            Try
                ' The target is named after the bar code with slashes replaced, so A/B becomes
                ' A-B.jpg in ftpPath.
                Dim targetFile As String = ftpPath & "\" & barCode.Replace("/", "-").Replace("\", "-") & ".jpg"
                If localFile.Length > 0 Then
                    File.Copy(localFile, targetFile, True)
                Else
                    ' Database bytes are decoded and saved again as a JPEG file at the target.
                    Dim imageData As Object = SQL_quiryIMG(productId)
                    Dim newMd5 As String
                    If imageData IsNot Nothing Then
                        Dim bytes As Byte() = CType(imageData, Byte())
                        Using ms As New MemoryStream(bytes, True)
                            Using img As Image = Image.FromStream(ms)
                                img.Save(targetFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using
                            Threading.Thread.Sleep(50)
                        End Using
                    End If
                    newMd5 = Tools.GetFileMd5Hash(targetFile)
                    Try
                        ' A stored Picture longer than 20 characters that differs from the new
                        ' hash is cleared; an empty one then queues an UPDATE with the new hash
                        ' and a fresh timestamp.
                        If picture.Length > 20 And newMd5 <> picture Then picture = ""
                        If picture.Length = 0 Then
                            builderScanfile.Append("UPDATE Products  SET Picture = N'" & newMd5 & "',Timestamp='" & Now.Ticks & "' WHERE BarCode = N'" & Replace(barCode, "'", "''") & "'; ")
                            picture = newMd5
                        End If
                    Catch ex As Exception
                    End Try
                End If
                Try
                    status = "需要上传"
                    ' For a local file, SaveDB runs in timestamp-only, no-execute mode and returns
                    ' UPDATE text to queue. Recores1 counts each product prepared.
                    If localFile.Length > 0 Then builderScanfile.Append(SaveDB(localFile, userCode, True, True))
                    Recores1 += 1
                Catch ex As Exception
                End Try
                Try
                    ' The file is renamed to its MD5 hash plus .jpg. If that name already exists,
                    ' the bar-code copy is deleted, so products that share one picture leave a
                    ' single file.
                    Dim md5Name As String = Tools.GetFileMd5Hash(targetFile) & ".jpg"
                    If File.Exists(ftpPath & "\" & md5Name) Then
                        File.Delete(targetFile)
                    Else
                        My.Computer.FileSystem.RenameFile(targetFile, md5Name)
                    End If
                Catch ex As Exception
                End Try
            Catch ex As Exception
                ' A copy or extraction error is recorded in status, and the remaining steps for
                ' this product are skipped.
                status = "数据库有图片.ERR: " & ex.Message
            End Try
        Else
            status = "数据库无图片"
        End If
    End Sub

End Class
End Namespace
