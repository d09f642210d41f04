' Runs the sync form's handlers for server picture checks, picture downloads, grid queries and
' spreadsheet exports. The two download handlers fill the ProductsRemote table through a table
' adapter query and walk the grid rows by index. For each row they download a JPEG named by its
' QProductName cell into picpath, under a file name built from QBarCode, and write a status back
' into the row. Both handlers use the Percent counter, the watch stopwatch and ProgressBar1, and
' stop early unless URL_upload_to_web_HttpPath is set and GetFtpInfo("") returns something other
' than "F". The export handlers run a settings query into FAMILY.xls or Product.xls under ftpPath
' and then open that folder.
Imports System.Data.SqlClient
Imports DSMF.Exportar

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

#Region "显示需要上传的图片"

    ''' <summary>
    ''' Reads the server's version text into serverVer and the status label, then shows the
    ''' md5list.php URL with the start of its reply in a message box; any exception is swallowed, so
    ''' nothing is shown on failure.
    ''' </summary>
    Private Sub 服务器图像MD5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 服务器图像MD5ToolStripMenuItem.Click

        Me.Text = "扫描服务器图像MD5 "
        Try

            ' Both checks run before any HTTP request: an empty path or "F" from GetFtpInfo ends
            ' the handler with a status message.
            If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then ToolStripStatusLabel3.Text = "未正确设置" : Exit Sub
            If GetFtpInfo("") = "F" Then ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。" : Exit Sub
            Dim pathImg As String = My.Settings.URL_upload_to_web_HttpPath + "/md5list.php"
            Dim pathImgUrl As String = My.Settings.URL_upload_to_web_HttpPath
            Dim data As String
            serverVer = GetHttpFile(pathImgUrl + "/ver", "")
            ToolStripStatusLabel3.Text = serverVer
            data = GetHttpFile(pathImg, "")
            ' The length is capped at the reply length, so an 80-character reply shows all 80
            ' characters, and a 500-character reply shows the first 200, without Substring
            ' throwing.
            MsgBox(pathImg & vbCrLf & data.Substring(0, If(data.Length > 200, 200, data.Length)))

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Lets the user pick the picture export folder, starting from the current picpathexp1; on OK
    ''' the folder is opened, stored in settings and InitPhotoDirs is rerun.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        FolderBrowserDialog1.SelectedPath = picpathexp1
        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            picpathexp1 = FolderBrowserDialog1.SelectedPath
            Try
                ' Process.Start runs first, so if opening the folder throws, the setting is not
                ' saved and InitPhotoDirs is not called, although picpathexp1 already holds the
                ' new path.
                System.Diagnostics.Process.Start(picpathexp1)
                My.Settings.ProductsPicPathExp = picpathexp1
                My.Settings.Save()
                ModuleMain.InitPhotoDirs()
            Catch ex As Exception

            End Try
        End If
        FolderBrowserDialog1.Dispose()
    End Sub

    ''' <summary>
    ''' Opens picpathexp1 in the shell; unlike Button2, a failure here is shown to the user.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Try

            System.Diagnostics.Process.Start(picpathexp1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub
#End Region

    ''' <summary>
    ''' Downloads each product picture from the server's sync folder, using the table filled by
    ''' FillByPic2Name, and records per row whether it was downloaded, already existed or failed.
    ''' </summary>
    Private Sub 下载服务器图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 下载服务器图片ToolStripMenuItem.Click
        Try


            Me.Text = "扫描文件 "

            Try
                ' Start and end are logged through _log.sale with a fixed amount of 9999; a
                ' logging failure is ignored so it cannot stop the download.
                _log.sale(0, String.Format("--------------{0}[同步系统] 下载http缓存文件", PCNameAndUid()), 9999D)
            Catch ex As Exception

            End Try

            If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then ToolStripStatusLabel3.Text = "未正确设置" : Exit Sub
            If GetFtpInfo("") = "F" Then ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。" : Exit Sub

            Dim url1 As String = My.Settings.URL_upload_to_web_HttpPath
            Try
                ' If the fill fails, the error is shown and the handler ends before the timer or
                ' progress bar are touched.
                Me.ProductsRemoteTableAdapter.FillByPic2Name(Me.JalvitiaDataSet.ProductsRemote)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            ' The stopwatch is reset first so the elapsed time logged at the end covers only this
            ' run.
            watch.Reset()
            watch.Start()
            BindingNavigatorMoveFirstItem.PerformClick()
            ' Maximum is the row count minus one so that the loop index 0..Maximum covers every
            ' row: 100 rows give Maximum 99. An empty table gives -1, which ProgressBar rejects,
            ' and the outer Catch then ends the handler silently.
            ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - 1
            Application.DoEvents()
            For i As Integer = 0 To ProgressBar1.Maximum
                ' Rows with an empty QProductName get a note in Column1 and skip both the progress
                ' update and the download.
                If ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString = "" Then

                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "无图片"
                Else
                    ' A ProgressBarStep of 0 turns progress updates off. Otherwise Percent climbs
                    ' by one per row and the display refreshes only when it equals the step, then
                    ' resets; with step 10, counting from 0, every 11th downloadable row
                    ' refreshes.
                    If My.Settings.ProgressBarStep <> 0 Then

                        If Percent = My.Settings.ProgressBarStep Then
                            ProgressBar1.Value = i
                            Dim v As String = ""

                            Try
                                ' The bar glyph comes from the rounded percentage: i = 30 of
                                ' Maximum 99 gives 30, the second band. With a single row Maximum
                                ' is 0, the division gives 0/0, and the caught conversion leaves v
                                ' empty.
                                Dim a As Integer = CInt(i / ProgressBar1.Maximum * 100)
                                Select Case a
                                    Case Is < 25
                                        v = "|▁| "
                                    Case Is < 50
                                        v = "|▃| "
                                    Case Is < 75
                                        v = "|▅| "
                                    Case Is < 90
                                        v = "|▇| "
                                    Case Else
                                        v = "|▇| "
                                End Select
                            Catch ex As Exception

                            End Try


                            ' "##%" renders the ratio as a percentage, so 30/99 becomes "30%".
                            Me.Text = v & (Format((i / ProgressBar1.Maximum), "##%")) & "扫描/下载/"
                            Application.DoEvents()

                            Percent = 0
                        Else
                            Percent += 1
                        End If
                    End If
                    ' Slashes and backslashes in the barcode become hyphens, so the file stays
                    ' directly in picpath: barcode "A/1" gives picpath & "A-1.jpg". The remote
                    ' file is QProductName & ".jpg" under the server's /sync/ folder.
                    Dim ftpfile As String = picpath & ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value.ToString.Replace("/", "-").Replace("\", "-") & ".jpg"
                    Dim httpfile As String = url1 & "/sync/" & ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString & ".jpg"
                    ' Checked before the download so the Catch can tell an existing local file
                    ' from a real failure.
                    Dim existedBefore As Boolean = My.Computer.FileSystem.FileExists(ftpfile)
                    Try

                        ' Overwrite is off, the timeout is 3000 ms and no dialog is shown. An
                        ' existing target file throws here and is marked as existing; any other
                        ' failure such as a timeout or a missing remote file is marked as failed.
                        My.Computer.Network.DownloadFile(httpfile, ftpfile, Nothing, Nothing, False, 3000, False, FileIO.UICancelOption.DoNothing)
                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "已下载"
                    Catch ex As Exception
                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = If(existedBefore, "已存在", "下载失败")

                    End Try
                End If
                ' The loop indexes grid rows directly and never moves the navigator. This test
                ' therefore holds only when the shown position equals the count, for example a
                ' one-row table, where it ends the loop after that row.
                If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then Exit For
            Next
            ' Sets the bar to full after the loop, including when it ended through Exit For.
            ProgressBar1.Value = ProgressBar1.Maximum
            Me.Text = "下载http缓存文件完毕"
            Try
                ' Whole minutes from TotalMinutes, so hours are counted in the minutes.
                _log.sale(0, String.Format("--------------{0}[同步系统] 下载http缓存文件完毕。", PCNameAndUid()) & Math.Floor(watch.Elapsed.TotalMinutes) & ":" & watch.Elapsed.Seconds & "分钟", 9999D)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FTP设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FTP设置ToolStripMenuItem.Click
        FormFTPconfig.Show()
    End Sub

    Private Sub 批量缩小图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 批量缩小图片ToolStripMenuItem.Click
        FormScaleImage.Show()
    End Sub

    Private Sub 上传FTP文件夹数据ToolStripMenuItem_DisplayStyleChanged(sender As Object, e As EventArgs) Handles 上传FTP文件夹数据ToolStripMenuItem.DisplayStyleChanged

    End Sub

    ''' <summary>
    ''' Replaces this label's text with the reply from files.php; request errors are ignored and
    ''' leave the text unchanged.
    ''' </summary>
    Private Sub ToolStripStatusLabel7_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel7.Click
        If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then ToolStripStatusLabel3.Text = "未正确设置" : Exit Sub
        Try

            ToolStripStatusLabel7.Text = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath + "/files.php", "")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the grid. With CheckBoxsyncNoPhoto ticked it uses FillByIMGisNotNull, ticks the
    ''' database-picture box and relabels the QUnitPrice column as picture size in KB. Otherwise the
    ''' remoteStockFiter and FiterBarcode settings pick one of four queries.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If CheckBoxsyncNoPhoto.Checked Then
            ProductsRemoteTableAdapter.FillByIMGisNotNull(Me.JalvitiaDataSet.ProductsRemote)
            Me.CheckBox数据库有图片.CheckState = System.Windows.Forms.CheckState.Checked
            ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "图片大小 KB"
        Else
            ' Both filters on means stock filtering ordered by barcode; either one alone picks its
            ' own query, and neither falls back to a plain Fill.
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
    ''' After confirmation, sets MarketingNO to 7 on the N products with the highest ProductID,
    ''' where N is the number typed in TextBoxIndexNewCount: 20 marks the 20 highest IDs.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click

        If IsNumeric(TextBoxIndexNewCount.Text) Then
            If MsgBoxDS("改变id最后" & TextBoxIndexNewCount.Text & "为热销", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = DORVOLIO.Enums.对话框结果.确定 Then
                ' The count text is inserted directly into the TOP clause, so it only reaches SQL
                ' after the IsNumeric check above has passed.
                SQL_quiry1("UPDATE Products set [MarketingNO]=7 where [ProductID] in (select top " & TextBoxIndexNewCount.Text & " [ProductID] from [Products]  order by [ProductID] desc)", False, False)
                MsgBox("请打开商品列表确认状态")
            End If
        Else
            MsgBox("设置错误，可能新品限制数量不是数字")
        End If
    End Sub


    ''' <summary>
    ''' Exports the ExpFamily query to FAMILY.xls in ftpPath with the ExpExcelCfg1 settings; the
    ''' Excel variant differs only in passing False as the fourth argument.
    ''' </summary>
    Private Sub ButtonPresExpFamily_Click(sender As Object, e As EventArgs) Handles ButtonPresExpFamily.Click
        DORVOLIO.ClassExpToFile.Sql2csv(My.Settings.ExpFamily, ConPublic.ConnectionString, ftpPath & "\FAMILY.xls", True, My.Settings.ExpExcelCfg1)
        Process.Start(ftpPath)
    End Sub

    Private Sub ButtonPresExpFamilyExcel_Click(sender As Object, e As EventArgs) Handles ButtonPresExpFamilyExcel.Click
        DORVOLIO.ClassExpToFile.Sql2csv(My.Settings.ExpFamily, ConPublic.ConnectionString, ftpPath & "\FAMILY.xls", False, My.Settings.ExpExcelCfg1)
        Process.Start(ftpPath)
    End Sub


    Private Sub ButtonPresExpProduct_Click(sender As Object, e As EventArgs) Handles ButtonPresExpProduct.Click
        ' When a name is typed and httpUrl is empty, httpUrl is built from a fixed template with
        ' the placeholder segment replaced by TextBox1's text; a non-empty httpUrl is kept.
        If TextBox1.TextLength > 0 And httpUrl.TextLength = 0 Then httpUrl.Text = "http://shop.example/sync/demo/sync".Replace("demo", TextBox1.Text)

        DORVOLIO.ClassExpToFile.Sql2csv(My.Settings.ExpProduct.Replace("http://URL", httpUrl.Text), ConPublic.ConnectionString, ftpPath & "\Product.xls", True, My.Settings.ExpExcelCfg1)
        Process.Start(ftpPath)
    End Sub

    Private Sub ButtonPresExpProductExcel_Click(sender As Object, e As EventArgs) Handles ButtonPresExpProductExcel.Click
        If TextBox1.TextLength > 0 And httpUrl.TextLength = 0 Then httpUrl.Text = "http://shop.example/sync/demo/sync".Replace("demo", TextBox1.Text)
        DORVOLIO.ClassExpToFile.Sql2csv(My.Settings.ExpProduct.Replace("http://URL", httpUrl.Text), ConPublic.ConnectionString, ftpPath & "\Product.xls", False, My.Settings.ExpExcelCfg1)
        Process.Start(ftpPath)
    End Sub


    Private Sub 导出需要上传的图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出需要上传的图片ToolStripMenuItem.Click
        Scanfiles()
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        If MsgBoxDS("复位语句吗?", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = DORVOLIO.Enums.对话框结果.确定 Then
            TextBoxExpProduct.Text = "SELECT   Products.ProductID + 10 AS ID, 1 AS [Active (0/1)], Products.ProductName, Categories.CategoryName, Products.UnitPrice," &
                                    "1 AS [Tax rules ID], Products.UnitPrice2 AS [Wholesale price], 1 AS [On sale (0/1)], '' AS [Discount amount]," &
                                    "Products.Discount / 100 AS [Discount percent], Products.DtoStartDate, Products.DtoExipDate," &
                                    "Products.BarCode AS [Reference #],'' AS [Supplier reference #], '' AS Supplier, '' AS Manufacturer, '' as barcode, '' AS UPC, 1 AS Ecotax, 1 AS Width," &
                                    "1 AS Height, 1 AS Depth, 1 AS Weight, Products.UnitsInStock, 1 AS [Minimal quantity], 'both' AS Visibility," &
                                    "'' AS [Additional shipping cost], '' AS Unity, '' AS [Unit price], '' AS [Short description], '' AS Description," &
                                    "Products.ProductName AS Tags, Products.ProductName AS MetaTitle, Products.ProductName AS Metakeywords," &
                                    "Products.ProductName AS Metadescription, replace(Products.ProductName,' ','-') AS URLrewritten, 'In Stock' AS [Text when in stock]," &
                                    "'Current supply Ordering availlable' AS [Text when backorder allowed], '' AS [Available for order 0 = No]," &
                                    "'' AS [Product available date], '' AS [Product creation date], '' AS [Show price 0 = No]," &
                                    "'http://URL/' + convert(nvarchar(max), Products.Picture)+'.jpg'  AS 'Image URLs', '' AS [Image alt texts], 0 AS [Delete existing images 0 = No]," &
                                    "'' AS [Feature(Name:Value:Position)], 0 AS 'Available online only 0 = No', 'new' AS Condition,0 AS [Customizable 0 ], 0 AS [Uploadable files 0 = No], 0 AS [Text fields 0 = No]," &
                                    "0 AS [Out of stock], 0 AS [ID / Name of shop], 0 AS [Advanced stock management], 0 AS [Depends On Stock],0 AS Warehouse FROM Products LEFT OUTER JOIN" &
                                    " Categories ON Products.CategoryID = Categories.CategoryID ORDER BY ID"
            ' Unlike the export buttons, this overwrites httpUrl whenever TextBox1 has text, even
            ' if httpUrl already holds a value.
            If TextBox1.TextLength > 0 Then httpUrl.Text = "http://shop.example/sync/demo/sync".Replace("demo", TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Works like the other picture download handler, except that the table comes from
    ''' FillByRemark2ProductName and the QProductName cell is used as the whole download address.
    ''' </summary>
    Private Sub 用备注字段下载服务器图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 用备注字段下载服务器图片ToolStripMenuItem.Click
        Try


            Me.Text = "扫描文件 "

            Try
                _log.sale(0, String.Format("--------------{0}[同步系统] 下载http缓存文件", PCNameAndUid()), 9999D)
            Catch ex As Exception

            End Try

            If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then ToolStripStatusLabel3.Text = "未正确设置" : Exit Sub
            If GetFtpInfo("") = "F" Then ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。" : Exit Sub

            Dim url1 As String = My.Settings.URL_upload_to_web_HttpPath
            Try
                Me.ProductsRemoteTableAdapter.FillByRemark2ProductName(Me.JalvitiaDataSet.ProductsRemote)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            watch.Reset()
            watch.Start()
            BindingNavigatorMoveFirstItem.PerformClick()
            ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - 1
            Application.DoEvents()
            For i As Integer = 0 To ProgressBar1.Maximum
                If ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString = "" Then

                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "无图片"
                Else
                    If My.Settings.ProgressBarStep <> 0 Then

                        If Percent = My.Settings.ProgressBarStep Then
                            ProgressBar1.Value = i
                            Dim v As String = ""

                            Try
                                Dim a As Integer = CInt(i / ProgressBar1.Maximum * 100)
                                Select Case a
                                    Case Is < 25
                                        v = "|▁| "
                                    Case Is < 50
                                        v = "|▃| "
                                    Case Is < 75
                                        v = "|▅| "
                                    Case Is < 90
                                        v = "|▇| "
                                    Case Else
                                        v = "|▇| "
                                End Select
                            Catch ex As Exception

                            End Try


                            Me.Text = v & (Format((i / ProgressBar1.Maximum), "##%")) & "扫描/下载/"
                            Application.DoEvents()

                            Percent = 0
                        Else
                            Percent += 1
                        End If
                    End If
                    Dim ftpfile As String = picpath & ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value.ToString.Replace("/", "-").Replace("\", "-") & ".jpg"
                    ' No server path is prefixed here, so the cell must already hold a full
                    ' address without the ".jpg" ending.
                    Dim httpfile As String = ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString & ".jpg"
                    Dim existedBefore As Boolean = My.Computer.FileSystem.FileExists(ftpfile)
                    Try

                        ' Uses the same download options as the other handler: no overwrite, a
                        ' 3000 ms timeout and no dialog, with the same existing or failed marking
                        ' in the Catch.
                        My.Computer.Network.DownloadFile(httpfile, ftpfile, Nothing, Nothing, False, 3000, False, FileIO.UICancelOption.DoNothing)
                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "已下载"
                    Catch ex As Exception
                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = If(existedBefore, "已存在", "下载失败")

                    End Try
                End If
                If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then Exit For
            Next
            ProgressBar1.Value = ProgressBar1.Maximum
            Me.Text = "下载http缓存文件完毕"
            Try
                ' The duration is logged as whole minutes from TotalMinutes, then the seconds
                ' part.
                _log.sale(0, String.Format("--------------{0}[同步系统] 下载http缓存文件完毕。", PCNameAndUid()) & Math.Floor(watch.Elapsed.TotalMinutes) & ":" & watch.Elapsed.Seconds & "分钟", 9999D)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonMysql_Click(sender As Object, e As EventArgs) Handles ButtonMysql.Click
        FormMysql.Show()
    End Sub

    ''' <summary>
    ''' Runs the same family export as ButtonPresExpFamily, to the same FAMILY.xls, and opens
    ''' ftpPath.
    ''' </summary>
    Private Sub ButtonCfgTest_Click(sender As Object, e As EventArgs) Handles ButtonCfgTest.Click
        ' Passes True as the fourth argument, the same as ButtonPresExpFamily, so the output
        ' matches that button's rather than the Excel variant's.
        DORVOLIO.ClassExpToFile.Sql2csv(My.Settings.ExpFamily, ConPublic.ConnectionString, ftpPath & "\FAMILY.xls", True, My.Settings.ExpExcelCfg1)
        Process.Start(ftpPath)
    End Sub
End Class
End Namespace
