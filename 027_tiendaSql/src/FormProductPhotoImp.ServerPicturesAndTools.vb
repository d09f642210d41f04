' Provides the maintenance tools of the product photo form. They build a test SQLite database in
' the ftpPath folder, then copy it and show its MD5. They save a chosen tablet background picture
' as PNG, open and remember export folders, and download a JPG over HTTP for each row of the
' remote product grid. They also query the server for its version and lists, reload the remote
' product table under the saved filter settings, and mark the newest products. The handlers share
' form state: ftpPath, picpath, picpathexp1, myStream, watch, Percent, serverVer and My.Settings.
' The download handler only works after GetFtpInfo reports a connection and FillBySYNC has filled
' the grid it walks.
Imports tienda_Sql.jalvitiaDataSetTableAdapters
Imports System.IO

Namespace tienda_Sql
Partial Public Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    Private Delegate Sub Delegate_sql_tb()
    Private Delegate Sub SavingCfgDelegate()
    Private Delegate Sub calc_sizeDelegate()
    Private Delegate Sub initDelegate()

    ''' <summary>
    ''' Rebuilds the test database from empty on each click. It creates the folder and file if
    ''' needed, drops and recreates three tables, and inserts 2001 Categories rows in one
    ''' transaction. It then copies the file to dsorder2013copy.db3 and shows the MD5 of the
    ''' original.
    ''' </summary>
    Private Sub 测试DBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 测试DBToolStripMenuItem.Click
        Dim i As Integer

        ' Becomes True only when the file already existed or was just created, and it gates the
        ' whole schema and insert step below.
        Dim IsFilecreated As Boolean = False
        Dim md5 As String
        If Not My.Computer.FileSystem.DirectoryExists(ftpPath) Then
            My.Computer.FileSystem.CreateDirectory(ftpPath)
        End If

        Try
            ' An existing file is kept as it is; its tables are dropped and recreated further down
            ' instead.
            If Not File.Exists(ftpPath & "\dsorder2013.db3") Then
                SQLite.SQLiteConnection.CreateFile(ftpPath & "\dsorder2013.db3")
            End If
            IsFilecreated = True
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("SQLite no esta valido", MsgBoxStyle.OkOnly)
            Else
                MsgBox("SQLite文件不存在或者格式不能识别", MsgBoxStyle.OkOnly)
            End If

        End Try

        ' With FailIfMissing=false, opening the connection creates the file if it is absent, so
        ' the connection can still open when CreateFile above failed.
        Using conn As SQLite.SQLiteConnection = New SQLite.SQLiteConnection("Data Source=" & ftpPath & "\dsorder2013.db3;Pooling=true;FailIfMissing=false")
            Using Cmd As SQLite.SQLiteCommand = conn.CreateCommand
                If IsFilecreated Then
                    Try  'SQLite works
                        If conn.State <> ConnectionState.Open Then conn.Open()
                        ' Each table is dropped before it is created, so running the test again
                        ' starts from empty tables instead of failing on CREATE TABLE.
                        Cmd.CommandText = "drop table if exists [Products];" : Cmd.ExecuteNonQuery()
                        Cmd.CommandText = "drop table if exists [abouttxt];" : Cmd.ExecuteNonQuery()
                        Cmd.CommandText = "drop table if exists [Categories];" : Cmd.ExecuteNonQuery()
                        'from sql server
                        Cmd.CommandText = "CREATE TABLE Products (ProductID integer PRIMARY KEY AUTOINCREMENT, UserCode, BarCode, ProductName,ProductName2, PricePurchase real, UnitPrice real, UnitPrice2 real,  ProductName3,  MarketingNO,  Tax,  QuantityPerUnit integer,  QuantityPerUnit2nd integer,  Picture,  UnitsInStock integer,  CategoryID integer,  ImagePath,  'timestamp',  BaleVolume real,  SupplierID,  Discount,  Remark,  CategoryDescription,  CategoryName,  CategoryName2,CompanyName);" : Cmd.ExecuteNonQuery()
                        ' CategoryID is an integer primary key, so the explicit ids 0 to 2000
                        ' inserted below become the row keys, and inserting a repeated id would
                        ' fail.
                        Cmd.CommandText = "CREATE TABLE Categories ( CategoryID integer PRIMARY KEY, CategoryName text, Description text, CategoryName2 text,Reserve_function Text)" : Cmd.ExecuteNonQuery()

                        Cmd.CommandText = "CREATE TABLE abouttxt (ID integer PRIMARY KEY, Name text, details, details2)" : Cmd.ExecuteNonQuery()


                        ' BEGIN and COMMIT wrap every insert of the loop in a single transaction,
                        ' so the rows are written together instead of each insert committing on
                        ' its own.
                        Cmd.CommandText = "BEGIN"
                        Cmd.ExecuteNonQuery()
                        Cmd.CommandText = "insert into Categories (CategoryID, CategoryName , Description , CategoryName2 ,Reserve_function) values(@CategoryID, @CategoryName , @Description , @CategoryName2 ,@Reserve_function)"

                        ' The loop runs to Maximum inclusive, so it inserts 2001 rows with ids 0
                        ' to 2000, and i always stays inside the progress bar's range.
                        ProgressBar1.Maximum = 2000
                        For i = 0 To ProgressBar1.Maximum

                            ProgressBar1.Value = i
                            Cmd.Parameters.Add("@CategoryID", DbType.Int32).Value = i
                            ' Names are built from the counter: at i = 5 the row gets
                            ' CategoryName5 and Description5, with empty strings in the other two
                            ' text columns.
                            Cmd.Parameters.Add("@CategoryName", DbType.String).Value = "CategoryName" & i
                            Cmd.Parameters.Add("@Description", DbType.String).Value = "Description" & i
                            Cmd.Parameters.Add("@CategoryName2", DbType.String).Value = ""
                            Cmd.Parameters.Add("@Reserve_function", DbType.String).Value = ""
                            Cmd.ExecuteNonQuery()
                        Next
                        Cmd.CommandText = "COMMIT"
                        Cmd.ExecuteNonQuery()
                        Cmd.Dispose()
                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                            conn.Dispose()
                        End If
                    Catch ex As Exception
                        ' Any schema or insert error is shown, and the copy and MD5 below are
                        ' skipped.
                        IsFilecreated = False
                        MsgBox("创建测试数据库出错。 " & ex.Message)
                        Exit Sub
                    End Try
                End If
            End Using
        End Using
        ' Runs a collection and waits for pending finalizers, so that objects still holding the
        ' database file can let go of it before it is copied and hashed.
        GC.Collect() : GC.WaitForPendingFinalizers()
        Try
            ' Overwrite is True, so a copy left by an earlier run is replaced; a failure is shown,
            ' and the MD5 step still runs.
            My.Computer.FileSystem.CopyFile(ftpPath & "\dsorder2013.db3", ftpPath & "\dsorder2013copy.db3", True)
        Catch ex As Exception
            MsgBox("CopyFile出错。 " & ex.Message)
        End Try

        md5 = ""
        Try
            ' Hashes the original file, not the copy, and the hash is shown only in a message box.
            md5 = getFileMd5Hash(ftpPath & "\dsorder2013.db3")
            MsgBox(md5)
        Catch ex As Exception
            MsgBox("获取MD5码出错。 " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Shows the MD5 of the test database in the status bar, or an error text in its place when the
    ''' file cannot be read.
    ''' </summary>
    Private Sub 点货数据时间戳ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 点货数据时间戳ToolStripMenuItem.Click


        Dim md5_sqlite3_db As String = ""
        Try
            md5_sqlite3_db = getFileMd5Hash(ftpPath & "\dsorder2013.db3")
        Catch ex As Exception
            md5_sqlite3_db = "获取dsorder2013.db3 MD5码出错"
        End Try
        ToolStripStatusLabel2.Text = md5_sqlite3_db


    End Sub

    ''' <summary>
    ''' Loads a picture the user picks into the background preview and writes it to the path in
    ''' loadingbgipad, replacing any file already there.
    ''' </summary>
    Private Sub ButtonSetIPadBG_Click(sender As Object, e As EventArgs) Handles ButtonSetIPadBG.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' FileShare.Delete lets other processes delete or rename the file while this
                ' stream has it open.
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                ' Image.FromStream needs its stream open for the life of the image, so the picture
                ' is copied into a new bitmap and the stream is closed right after decoding.
                Try
                    Using img As Image = Image.FromStream(myStream)
                        PictureBoxBGiPad.Image = New Bitmap(img)
                    End Using
                Catch ex As Exception
                    ' Rethrows, so the Finally block closes the stream first and the outer catch
                    ' then shows the format message.
                    Throw
                Finally
                    myStream.Close()
                End Try

                Dim dest As String = loadingbgipad
                If My.Computer.FileSystem.FileExists(dest) Then
                    My.Computer.FileSystem.DeleteFile(dest)
                End If
                ' Always written as PNG, whatever the format of the picked file. If decoding
                ' failed above, the outer catch has already shown the format message and nothing
                ' was deleted.
                PictureBoxBGiPad.Image.Save(dest, Imaging.ImageFormat.Png)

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



    ''' <summary>
    ''' The upload button only calls syncCatalogPhoto; the actual upload happens there.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles ButtonUploadIPadBG.Click
        syncCatalogPhoto()
    End Sub

    ''' <summary>
    ''' Creates a new FormCleanOldSyncFiles on every call and shows it without blocking this form.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim f As New FormCleanOldSyncFiles
        f.Show()
    End Sub


    ''' <summary>
    ''' Opens the export folder in the shell. It uses the DianHuoExpCSVPath setting when that is set
    ''' and exists, otherwise Desktop\pedido, which is created if missing; any error at all is
    ''' ignored.
    ''' </summary>
    Friend Shared Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Try
            Dim picExportPath As String
            picExportPath = My.Computer.FileSystem.SpecialDirectories.Desktop & "\pedido"

            Try
                ' And evaluates both sides, and any exception in this block falls back to
                ' Desktop\pedido.
                If My.Settings.DianHuoExpCSVPath.Length > 0 And My.Computer.FileSystem.DirectoryExists(My.Settings.DianHuoExpCSVPath) Then
                    picExportPath = My.Settings.DianHuoExpCSVPath
                End If
                If Not My.Computer.FileSystem.DirectoryExists(picExportPath) Then
                    My.Computer.FileSystem.CreateDirectory(picExportPath)
                End If
            Catch ex As Exception
                ' The fallback path is not created in this branch; if it is missing, Process.Start
                ' fails and the outer catch ignores the error.
                picExportPath = My.Computer.FileSystem.SpecialDirectories.Desktop & "\pedido"
            End Try

            System.Diagnostics.Process.Start(picExportPath)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Uses the same folder choice as the link label to set the browser's starting folder, then
    ''' opens and remembers whatever folder the user confirms.
    ''' </summary>
    Friend Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim picExportPath As String
        picExportPath = My.Computer.FileSystem.SpecialDirectories.Desktop & "\pedido"

        Try
            If My.Settings.DianHuoExpCSVPath.Length > 0 And My.Computer.FileSystem.DirectoryExists(My.Settings.DianHuoExpCSVPath) Then
                picExportPath = My.Settings.DianHuoExpCSVPath
            End If
            If Not My.Computer.FileSystem.DirectoryExists(picExportPath) Then
                My.Computer.FileSystem.CreateDirectory(picExportPath)
            End If
        Catch ex As Exception
            picExportPath = My.Computer.FileSystem.SpecialDirectories.Desktop & "\pedido"
        End Try


        FolderBrowserDialog1.SelectedPath = picExportPath
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            picExportPath = FolderBrowserDialog1.SelectedPath
            Try
                System.Diagnostics.Process.Start(picExportPath)
                ' The setting is saved only after Process.Start returns without error, because
                ' both steps share one Try.
                My.Settings.DianHuoExpCSVPath = picExportPath
                My.Settings.Save()
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Every time the second tab (index 1) is selected, ComboBox4 is refreshed from the saved
    ''' supplier name, and any unsaved text in it is overwritten.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        If TabControl1.SelectedIndex = 1 Then
            ComboBox4.Text = My.Settings.DianHuoOnlyDownloadOneSupName
        End If
    End Sub

    ''' <summary>
    ''' Opens the ftpPath working folder in the shell, just as ToolStripSplitButton1 does.
    ''' </summary>
    Private Sub 临时文件夹ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 临时文件夹ToolStripMenuItem.Click
        Dim tempPath As String
        tempPath = ftpPath
        System.Diagnostics.Process.Start(tempPath)
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        Dim tempPath As String
        tempPath = ftpPath
        System.Diagnostics.Process.Start(tempPath)
    End Sub

    ''' <summary>
    ''' Checks the connection, stores the server version read from /ver in serverVer and shows it,
    ''' then shows the start of the md5list.php response; errors are ignored.
    ''' </summary>
    Private Sub 服务器图像MD5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 服务器图像MD5ToolStripMenuItem.Click
        Me.Text = "扫描服务器图像MD5 "
        Try
            If ModuleMain.GetFtpInfo() = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If
            Dim url As String
            url = My.Settings.URL_upload_to_web_HttpPath & "/md5list.php"
            Dim str1 As String
            Dim url1 As String
            url1 = My.Settings.URL_upload_to_web_HttpPath
            serverVer = ModuleMain.getReg(url1 & "/ver", "")
            ToolStripStatusLabel3.Text = serverVer
            str1 = ModuleMain.getReg(url, "")
            ' Shows at most 200 characters: a 350-character reply is cut to its first 200, while a
            ' 120-character reply is shown in full.
            MsgBox(url & vbCrLf & str1.Substring(0, IIf(str1.Length > 200, 200, str1.Length)))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick the photo export folder, opens it, saves it to ProductsPicPathExp, and
    ''' only then calls initPhotoDirs, so that it sees the new setting.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        FolderBrowserDialog1.SelectedPath = picpathexp1
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            picpathexp1 = FolderBrowserDialog1.SelectedPath
            Try
                System.Diagnostics.Process.Start(picpathexp1)
                My.Settings.ProductsPicPathExp = picpathexp1
                My.Settings.Save()
                ModuleMain.initPhotoDirs()
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Opens the export folder and shows the exception text if the shell cannot open it.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try

            System.Diagnostics.Process.Start(picpathexp1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    ''' <summary>
    ''' For each row that FillBySYNC loads into the remote product grid, downloads
    ''' /sync/&lt;QProductName&gt;.jpg into picpath under the row's barcode. It marks each row's
    ''' result in the grid and logs the elapsed time at the end.
    ''' </summary>
    Private Sub 下载服务器图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下载服务器图片ToolStripMenuItem.Click
        Try
            Me.Text = "扫描文件 "
            'Log
            Try
                ' A logging failure is ignored, so it cannot stop the download.
                ModuleMain.Set_log_sale("0", "--------------(" & My.Computer.Name & ")[" & ModuleMain.EmployeID & "][同步系统] 下载http缓存文件", 9999)
            Catch ex As Exception
            End Try
            If ModuleMain.GetFtpInfo() = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If

            Dim url1 As String
            url1 = My.Settings.URL_upload_to_web_HttpPath
            Try
                ' If the fill fails, the error is shown and nothing is downloaded, since the loop
                ' below reads only these grid rows.
                Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The stopwatch times only the download loop, and its reading goes into the closing
            ' log entry.
            watch.Reset()
            watch.Start()
            Me.BindingNavigatorMoveFirstItem.PerformClick()
            ' Maximum is the row count minus one, so the loop visits grid rows 0 to count-1: with
            ' 50 rows it covers 0 to 49.
            ProgressBar1.Maximum = CInt(Me.BindingNavigatorCountItem.Text) - 1

            Application.DoEvents()

            For i As Integer = 0 To ProgressBar1.Maximum
                ' A row with an empty QProductName is labelled as having no picture and makes no
                ' request.
                If ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString = "" Then
                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "无图片"
                Else
                    ' Progress is throttled. Percent counts up to ProgressBarStep and is reset to
                    ' 0 when it reaches it, so with a step of 10 the UI refreshes on every 11th
                    ' row that has a picture. A step of 0 turns the refresh off.
                    If My.Settings.ProgressBarStep <> 0 Then
                        If Percent = My.Settings.ProgressBarStep Then
                            ProgressBar1.Value = i
                            Dim strperc As String = ""
                            Try
                                Dim progressint As Integer
                                ' The division is floating point and is then rounded into an
                                ' Integer: i = 30 with Maximum = 99 gives 30, which falls in the
                                ' "< 50" case. With Maximum = 0, 0/0 cannot be converted, and the
                                ' empty catch leaves strperc empty.
                                progressint = i / ProgressBar1.Maximum * 100
                                Select Case progressint
                                    Case Is < 25
                                        strperc = "|▁| "
                                    Case Is < 50
                                        strperc = "|▃| "
                                    Case Is < 75
                                        strperc = "|▅| "
                                    Case Is < 90
                                        strperc = "|▇| "
                                    ' From 90 percent upward the same glyph is used as for 75 to
                                    ' 89.
                                    Case Else
                                        strperc = "|▇| "

                                End Select
                            Catch ex As Exception

                            End Try
                            ' The "##%" format multiplies by 100, so 30/99 shows as 30%.
                            Me.Text = strperc & Format(i / ProgressBar1.Maximum, "##%") & "扫描/下载/"
                            Application.DoEvents()
                            Percent = 0
                        Else
                            Percent += 1
                        End If
                    End If
                    ' Slashes in the barcode become '-' so that it forms a single file name;
                    ' "A/12" gives A-12.jpg. picpath is joined directly, so it needs a trailing
                    ' separator.
                    Dim file_name As String = picpath & ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value.ToString.Replace("/", "-").Replace("\", "-") & ".jpg"
                    Dim remoteurl As String = url1 & "/sync/" & ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString & ".jpg"
                    ' Checked before the download so the catch can tell an already present file
                    ' apart from a failed request.
                    Dim existedBefore As Boolean = File.Exists(file_name)
                    Try
                        ' Overwrite is False, so an existing local file raises an exception. The
                        ' catch labels it as existing only if the file was there before the
                        ' download; other failures such as a timeout after 3000 ms or a missing
                        ' remote file are labelled as failed.
                        My.Computer.Network.DownloadFile(remoteurl, file_name, Nothing, Nothing, False, 3000, False, FileIO.UICancelOption.DoNothing)
                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "已下载"
                    Catch ex As Exception
                        If existedBefore Then
                            ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "已存在"
                        Else
                            ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "下载失败"
                        End If
                    End Try

                End If
                If Me.BindingNavigatorCountItem.Text = Me.BindingNavigatorPositionItem.Text Then
                    Exit For
                End If
            Next
            ' The bar is set to full even when the loop ended early.
            ProgressBar1.Value = ProgressBar1.Maximum
            Me.Text = "下载http缓存文件完毕"
            Try
                ' Whole minutes from TotalMinutes, so hours are counted in the minutes.
                ModuleMain.Set_log_sale("0", "--------------(" & My.Computer.Name & ")[" & ModuleMain.EmployeID & "][同步系统] 下载http缓存文件完毕。" & Math.Floor(watch.Elapsed.TotalMinutes) & ":" & watch.Elapsed.Seconds & "分钟", 9999)
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub


    Private Sub FTP设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FTP设置ToolStripMenuItem.Click
        FormFTPconfig.Show()
    End Sub

    Private Sub 批量缩小图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 批量缩小图片ToolStripMenuItem.Click
        FormScaleImage.Show()
    End Sub


    Private Sub 上传FTP文件夹数据ToolStripMenuItem_DisplayStyleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上传FTP文件夹数据ToolStripMenuItem.DisplayStyleChanged


    End Sub

    ''' <summary>
    ''' Shows the raw files.php response from the server in the status label; errors are ignored.
    ''' </summary>
    Private Sub ToolStripStatusLabel7_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel7.Click
        Try
            ToolStripStatusLabel7.Text = ModuleMain.getReg(My.Settings.URL_upload_to_web_HttpPath & "/files.php", "")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the remote product table. With CheckBoxsyncNoPhoto checked, it loads only rows with
    ''' an image, ticks CheckBox1 and relabels the QUnitPrice column as picture size in KB.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click

        If CheckBoxsyncNoPhoto.Checked Then
            Me.ProductsRemoteTableAdapter.FillByIMGisNotNull(Me.JalvitiaDataSet.ProductsRemote)
            CheckBox1.CheckState = Windows.Forms.CheckState.Checked
            ProductsRemoteDataGridView.Columns.Item("QUnitPrice").HeaderText = "图片大小 KB"
        Else
            ' When both filter settings are on, the stock-and-barcode query wins; otherwise each
            ' setting alone picks its own query, and with neither on it falls back to the plain
            ' Fill.
            If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
                Me.ProductsRemoteTableAdapter.FillByStockOrderByBarcode(Me.JalvitiaDataSet.ProductsRemote)

            ElseIf My.Settings.remoteStockFiter Then
                Me.ProductsRemoteTableAdapter.FillByUnitsInStock(Me.JalvitiaDataSet.ProductsRemote)

            ElseIf My.Settings.FiterBarcode Then
                Me.ProductsRemoteTableAdapter.ORDERBYBarCode(Me.JalvitiaDataSet.ProductsRemote)
            Else
                Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
            End If


        End If

    End Sub

    ''' <summary>
    ''' After a confirmation dialog, sets MarketingNO to 7 on the N products with the highest
    ''' ProductID, where N comes from TextBoxIndexNewCount; a non-numeric entry only shows an error.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click


        If IsNumeric(TextBoxIndexNewCount.Text) Then
            If MsgBoxDS("改变id最后" & TextBoxIndexNewCount.Text & "为热销", "SYSTEM INFO", "", "", "False", "", "", "", "", 232) Then
                ' CLng turns the entry into a whole number before it is put into the SQL text, so
                ' "12.6" selects the top 13.
                SQL_quiry1("update    [Products] set [MarketingNO]=7 where [ProductID] in (select top " & CLng(TextBoxIndexNewCount.Text) & " [ProductID] from [Products]  order by [ProductID] desc)", False)
                MsgBox("请打开商品列表确认状态")
            End If

        Else
            MsgBox("设置错误，可能新品限制数量不是数字")
        End If

    End Sub
End Class
End Namespace
