' Compares, renames and exports the product pictures kept in a local folder against the
' ProductsRemote grid, and stores the sync options. The scan handlers fill the grid through
' ProductsRemoteTableAdapter, then walk it by clicking the BindingNavigator so that loop index i
' and the navigator position stay on the same row. Each step writes its outcome into the row's
' Column1, and the full scan also writes ColumnDBPic. They share picpath (the picture folder plus
' a trailing backslash), Percent (a DoEvents throttle) and the CheckBox数据库有图片 state, which the
' view buttons set and the full scan reads. 处理本地图片_自动命名为编号JPG and 复制为新文件 do the per-row file work
' for the scan and for export.
Imports System
Imports System.Data.SqlClient
Imports DORVOLIO.vb
Imports DORVOLIO.Tools
Imports Newtonsoft.Json
Imports System.IO
Imports DORVOLIO.Services
Imports DORVOLIO.Extensions
Imports System.Net.Sockets
Imports CSRedis
Imports FreeSql.DataAnnotations
Imports tienda_Sql.ModuleMain
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrintDocument
Imports System.Management

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits Form

    'savesetting
    Private Sub SavingCfg1()
        ' Each option goes to SetSettings as key, control value and description, and the title bar
        ' shows which quarter is running. One Try covers every call, so after a failing call the
        ' later settings are not written and no message appears.
        Try
            Me.Text = "保存设置.......请稍等....1/4..."
            SetSettings("DianHuoJxEmpSetPW", DianHuoJxEmpSetPW.Text, "点货定制版-推销员解锁码")
            SetSettings("IndexNewCount", TextBoxIndexNewCount.Text, "点货定制版-首页新品展示个数")

            SetSettings("VerticalIndustry", CheckBoxVerticalIndustry.Checked, "点货定制版-启用垂直门户首页")

            SetSettings("TextBoxYunA0", TextBoxYunA0.Text, "点货定制版-A0")
            SetSettings("TextBoxYunA01", TextBoxYunA01.Text, "点货定制版-A01")

            SetSettings("TextBoxYunA1", TextBoxYunA1.Text, "点货定制版-A1")
            SetSettings("TextBoxYunA11", TextBoxYunA11.Text, "点货定制版-A11")

            Me.Text = "保存设置.......请稍等....2/4..."
            SetSettings("TextBoxYunA2", TextBoxYunA2.Text, "点货定制版-A2")
            SetSettings("TextBoxYunA21", TextBoxYunA21.Text, "点货定制版-A21")
            SetSettings("TextBoxYunA3", TextBoxYunA3.Text, "点货定制版-A3")
            SetSettings("TextBoxYunA31", TextBoxYunA31.Text, "点货定制版-A31")

            SetSettings("TextBoxYunS0", TextBoxYunS0.Text, "点货定制版-S0")
            SetSettings("TextBoxYunS01", TextBoxYunS01.Text, "点货定制版-S01")
            SetSettings("TextBoxYunS", TextBoxYunS.Text, "点货定制版-S")

            Me.Text = "保存设置.......请稍等....3/4..."
            SetSettings("TextBoxAbout", TextBoxAbout.Text, "点货定制版-关于我们")

            SetSettings("syncNoPhoto", CheckBoxsyncNoPhoto.Checked, "点货定制版-不同步无图片商品")


            SetSettings("SyncOutOfStock", CheckBoxSyncOutOfStock.Checked, "点货定制版-过滤无库存的商品")
            SetSettings("SyncPrice0", CheckBoxSyncPrice0.Checked, "点货定制版-过滤售价0的商品")
            SetSettings("SyncStatus", CheckBoxSyncStatus.Checked, "点货定制版-过滤状态")
            SetSettings("SyncStatusText", ComboBoxStatus.Text, "点货定制版-过滤状态文本")

            SetSettings("SyncPrice2", CheckBoxSyncPrice2.Checked, "点货定制版-上传价格2")
            SetSettings("SyncOutOfStock2Status", CheckBoxOutOfStock2Status.Checked, "点货定制版-库存<=0的商品状态转为断货")

            SetSettings("SyncAutoStatusNew", CheckBoxAutoStatusNew.Checked, "点货定制版-自动商品状态转为新品")
            SetSettings("SyncStock2StatusNormal", CheckBoxStock2StatusNormal.Checked, "点货定制版-库存>0的商品状态转为正常")
            SetSettings("SyncClientLastOrder", CheckBoxSyncClientLastOrder.Checked, "点货定制版-上传客户最后一次订单记录")

            Me.Text = "保存设置.......请稍等....4/4..."
            SetSettings("CheckBoxName2CodeName", CheckBoxName2CodeName.Checked, "点货定制版-商品名格式为: 编号 - 商品名")
            SetSettings("CheckBoxSyncNoStockInCataNoUpload", CheckBoxSyncNoStockInCataNoUpload.Checked, "点货定制版-不上传无商品的类别")
            SetSettings("CheckBoxName1and2", CheckBoxName1and2.Checked, "点货定制版-商品名格式为: 商品名 - 商品名2")

        Catch ex As Exception

        End Try

    End Sub

    '同步本地图片
    Private Sub ToolStripButtonScan_Click(sender As Object, e As EventArgs) Handles ToolStripButtonScanLocalFileAndDB.Click
        ' The column header is reset because ToolStripButton3 relabels it for the picture-size
        ' view.
        ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        Dim bkperror As Boolean = False
        ' picpath changes only when the setting is non-empty; otherwise the earlier value is kept.
        ' The trailing backslash lets codes be appended directly as file names.
        If My.Settings.ProductsPicPath.Length > 0 Then
            picpath = My.Settings.ProductsPicPath & "\"
        End If


        Try
            ' Stock filter plus barcode order use the combined query, and either setting alone
            ' wins over the picture filter. CheckBox数据库有图片 is consulted only when both settings
            ' are off, and its Indeterminate state loads every row.
            If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
                ProductsRemoteTableAdapter.FillByStockOrderByBarcode(JalvitiaDataSet.ProductsRemote)
            Else
                If My.Settings.remoteStockFiter Then
                    '过滤库存<=0
                    ProductsRemoteTableAdapter.FillByUnitsInStock(JalvitiaDataSet.ProductsRemote)

                ElseIf My.Settings.FiterBarcode Then
                    ProductsRemoteTableAdapter.ORDERBYBarCode(JalvitiaDataSet.ProductsRemote)


                ElseIf CheckBox数据库有图片.CheckState = CheckState.Checked Then
                    ProductsRemoteTableAdapter.FillByIMGisNotNull(JalvitiaDataSet.ProductsRemote)

                ElseIf CheckBox数据库有图片.CheckState = CheckState.Unchecked Then
                    ProductsRemoteTableAdapter.FillByIMGisNull(JalvitiaDataSet.ProductsRemote)
                Else
                    ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)

                End If
            End If

            Application.DoEvents()
            Try
                ' The navigator count is text, so IsNumeric guards the numeric comparison. Above
                ' 50000 rows, DoEvents is forced on every row.
                If IsNumeric(BindingNavigatorCountItem.Text) Then
                    If BindingNavigatorCountItem.Text > 50000 Then
                        CheckBoxDoEvent.Checked = True
                    End If

                End If
            Catch ex As Exception

            End Try


            ' Unchecked restarts from the first row. Checked continues from the current row, so
            ' the rows from it to the last are walked, and the bar counts from it.
            If CheckBox2.Checked = False Then
                BindingNavigatorMoveFirstItem.PerformClick()
                ProgressBar1.Maximum = BindingNavigatorCountItem.Text
            Else
                ' Example: Count 100 at position 40 gives Maximum 61, so rows 40 to 100 are
                ' walked.
                ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - BindingNavigatorPositionItem.Text + 1
            End If

            ' The start index is Count minus Maximum, which is 0 for a full run and position minus
            ' 1 for a resumed one (39 in the example). The navigator position is always i + 1,
            ' because each pass ends with MoveNext.
            For i = CInt(BindingNavigatorCountItem.Text) - ProgressBar1.Maximum To CInt(BindingNavigatorCountItem.Text) - 1
                ' The bar value is the position minus the start index. In the example it runs from
                ' 40 - 39 = 1 up to 100 - 39 = 61, which equals Maximum.
                ProgressBar1.Value = BindingNavigatorPositionItem.Text - (CInt(BindingNavigatorCountItem.Text) - ProgressBar1.Maximum)


                Dim unicode As String = ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value

                Dim unicodesmall As String = ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value.ToString

                Dim filename = picpath & unicode
                Dim filenamebarcode = picpath & unicodesmall

                Dim filenamejpg = filename + ".jpg"
                Dim filenamebarcodejpg = filenamebarcode + ".jpg"


                ' The user-code name is tried before the barcode name, and only the first variant
                ' found is renamed. RenameFile takes a bare new name, so the file stays in
                ' picpath.
                Try
                    If File.Exists(filename + ".jpeg") Then
                        My.Computer.FileSystem.RenameFile(filename + ".jpeg", unicode + ".jpg")
                    ElseIf File.Exists(filename + ".JPG") Then
                        My.Computer.FileSystem.RenameFile(filename + ".JPG", unicode + ".jpg")
                    ElseIf File.Exists(filename + ".JPEG") Then
                        My.Computer.FileSystem.RenameFile(filename + ".JPEG", unicode + ".jpg")

                    ElseIf File.Exists(filenamebarcode + ".jpeg") Then
                        My.Computer.FileSystem.RenameFile(filenamebarcode + ".jpeg", unicodesmall + ".jpg")
                    ElseIf File.Exists(filenamebarcode + ".JPG") Then
                        My.Computer.FileSystem.RenameFile(filenamebarcode + ".JPG", unicodesmall + ".jpg")
                    ElseIf File.Exists(filenamebarcode + ".JPEG") Then
                        My.Computer.FileSystem.RenameFile(filenamebarcode + ".JPEG", unicodesmall + ".jpg")

                    End If
                Catch ex As Exception

                End Try

                Dim 存在QUserCode = File.Exists(filenamejpg)

                ' The user-code .jpg hash wins; the barcode .jpg is used only when the first is
                ' absent.
                If 存在QUserCode Then
                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = GetFileMd5Hash(filenamejpg)
                ElseIf File.Exists(filenamebarcodejpg) Then

                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = GetFileMd5Hash(filenamebarcodejpg)
                Else
                    ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "本地图片不存在"


                End If

                If CheckBoxDoEvent.Checked Then
                    Application.DoEvents()
                End If


                Try

                    ' The stored Picture value for the row's ProductID is fetched and compared
                    ' with the local MD5. A match is shown as 一致, and a mismatch leaves the raw
                    ' database value beside Column1.
                    ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = SQL_quiry1("SELECT Picture  FROM Products where  ProductID=" & ProductsRemoteDataGridView.Rows(i).Cells("ProductID1").Value, True, False)

                    If ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value Then

                        ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = "一致"
                    End If
                Catch ex As Exception
                    ' Set when the first log write throws, so the write can be tried once more
                    ' after memory is freed.
                    Dim 清理内存失败 As Boolean = False
                    Try
                        _log.sale(0, String.Format("{0}[系统警告] 图片导入扫描错误:", PCNameAndUid()) & ex.Message & ",禁用图片列以清理内存", 9999)

                    Catch exx As Exception
                        清理内存失败 = True


                    End Try


                    ' Clears the ColumnPIC cells of every row scanned so far and forces a garbage
                    ' collection before the walk goes on.
                    Try
                        For ii = 0 To i
                            ProductsRemoteDataGridView.Rows(ii).Cells("ColumnPIC").Value = Nothing
                        Next
                        GC.Collect()

                    Catch err2 As Exception

                    End Try


                    Try
                        If 清理内存失败 Then
                            _log.sale(0, String.Format("{0}[系统警告] 图片导入扫描错误:", PCNameAndUid()) & ex.Message & ",禁用图片列以清理内存", 9999)

                        End If
                    Catch err3 As Exception

                    End Try


                    ' Messages pile up in the title bar. bkperror records the failure, but the
                    ' loop keeps going with the next row.
                    Me.Text = Me.Text + "    " + ex.Message
                    bkperror = True

                End Try

                ' With ProgressBarStep 10, Percent counts 0 to 10, so DoEvents runs once every 11
                ' rows; a step of 0 turns the throttle off.
                If My.Settings.ProgressBarStep <> 0 Then
                    If Percent = My.Settings.ProgressBarStep Then
                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent += 1
                    End If
                End If
                ' The walk stops on the last row before MoveNext would be clicked again.
                If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then
                    Exit For
                End If

                BindingNavigatorMoveNextItem.PerformClick()
            Next
        Catch ex As Exception
            ' A failure outside the per-row handling ends the whole scan and shows one message.
            MsgBox(ex.Message & vbCr & "建议重启程序重试", MsgBoxStyle.Information, "图片导入")
        End Try

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start(picpath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        FormProductExport.Show()

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButtonScanLocalFile.Click
        ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        If My.Settings.ProductsPicPath.Length > 0 Then
            picpath = My.Settings.ProductsPicPath & "\"
        End If

        Try

            ' The picture-filter check box is put in its neutral state to match the unfiltered
            ' load below, so a later full scan also loads every row.
            CheckBox数据库有图片.CheckState = CheckState.Indeterminate

            If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
                ProductsRemoteTableAdapter.FillByStockOrderByBarcode(JalvitiaDataSet.ProductsRemote)
            Else
                If My.Settings.remoteStockFiter Then

                    '过滤库存<=0
                    ProductsRemoteTableAdapter.FillByUnitsInStock(JalvitiaDataSet.ProductsRemote)
                ElseIf My.Settings.FiterBarcode Then
                    ProductsRemoteTableAdapter.ORDERBYBarCode(JalvitiaDataSet.ProductsRemote)

                Else
                    ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
                End If
            End If

            Application.DoEvents()
            Try
                If IsNumeric(BindingNavigatorCountItem.Text) Then
                    If BindingNavigatorCountItem.Text > 50000 Then
                        CheckBoxDoEvent.Checked = True
                    End If

                End If
            Catch ex As Exception

            End Try

            ' Start row and bar range follow the same rule as the full scan: unchecked restarts
            ' from row 1, checked resumes at the current row.
            If CheckBox2.Checked = False Then
                BindingNavigatorMoveFirstItem.PerformClick()
                ProgressBar1.Maximum = BindingNavigatorCountItem.Text

            Else
                ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - BindingNavigatorPositionItem.Text + 1

            End If

            For i = CInt(BindingNavigatorCountItem.Text) - ProgressBar1.Maximum To CInt(BindingNavigatorCountItem.Text) - 1

                ProgressBar1.Value = BindingNavigatorPositionItem.Text - (CInt(BindingNavigatorCountItem.Text) - ProgressBar1.Maximum)
                处理本地图片_自动命名为编号JPG(i)
                If CheckBoxDoEvent.Checked Then
                    Application.DoEvents()
                End If


                ' Unlike the full scan, the last-row check runs here before the Percent throttle.
                If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then
                    Exit For
                End If


                If My.Settings.ProgressBarStep <> 0 Then
                    If Percent = My.Settings.ProgressBarStep Then
                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent += 1
                    End If
                End If

                BindingNavigatorMoveNextItem.PerformClick()
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "建议重启程序重试", MsgBoxStyle.Information, "导入导出")
        End Try

    End Sub
    ''' <summary>
    ''' Finds row j's picture by QUserCode or else QBarCode under picpath. With no target folder it
    ''' renames the file to QUserCode.jpg; with a folder it copies the file there through 复制为新文件.
    ''' Either way it writes the path or 本地图片不存在 into Column1.
    ''' </summary>
    Private Sub 处理本地图片_自动命名为编号JPG(j As Integer, Optional 目标文件夹 As String = Nothing)

        Dim unicode As String = ProductsRemoteDataGridView.Rows(j).Cells("QUserCode").Value

        Dim unicodesmall As String = ProductsRemoteDataGridView.Rows(j).Cells("QBarCode").Value.ToString

        Dim filename = picpath & unicode
        Dim filenamebarcode = picpath & unicodesmall

        Dim filenamejpg = filename + ".jpg"
        Dim filenamebarcodejpg = filenamebarcode + ".jpg"


        Try
            ' Only the lowercase .jpeg variants are renamed here, unlike the six cases in the full
            ' scan.
            If File.Exists(filename + ".jpeg") Then
                My.Computer.FileSystem.RenameFile(filename + ".jpeg", unicode + ".jpg")

            ElseIf File.Exists(filenamebarcode + ".jpeg") Then
                My.Computer.FileSystem.RenameFile(filenamebarcode + ".jpeg", unicodesmall + ".jpg")

            End If
        Catch ex As Exception

        End Try


        Dim 存在QUserCode = File.Exists(filenamejpg)

        If 目标文件夹 Is Nothing Then
            '只改名
            If 存在QUserCode Then
                ProductsRemoteDataGridView.Rows(j).Cells("Column1").Value = filenamejpg

                Try
                    ' The detour through a .chg name lets the final name take exactly the spelling
                    ' unicode & ".jpg", even when the file on disk differs only in letter case.
                    My.Computer.FileSystem.RenameFile(filenamejpg, unicode + ".chg")
                    My.Computer.FileSystem.RenameFile(filename + ".chg", unicode + ".jpg")

                Catch ex As Exception

                End Try
            ElseIf File.Exists(filenamebarcodejpg) Then

                ProductsRemoteDataGridView.Rows(j).Cells("Column1").Value = filenamebarcodejpg

                Try
                    ' A barcode-named picture ends up under the QUserCode name. This branch runs
                    ' only when no QUserCode .jpg exists, so it does not collide with one.
                    My.Computer.FileSystem.RenameFile(filenamebarcodejpg, unicodesmall + ".chg")
                    My.Computer.FileSystem.RenameFile(filenamebarcode + ".chg", unicode + ".jpg")

                Catch ex As Exception

                End Try
            Else

                ProductsRemoteDataGridView.Rows(j).Cells("Column1").Value = "本地图片不存在"


            End If


        Else
            '复制
            If 存在QUserCode Then
                复制为新文件(filenamejpg, j, 目标文件夹)

            ElseIf File.Exists(filenamebarcodejpg) Then

                复制为新文件(filenamebarcodejpg, j, 目标文件夹)


            Else

                ProductsRemoteDataGridView.Rows(j).Cells("Column1").Value = "本地图片不存在"



            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the export file name from row j according to the selected radio button, then copies
    ''' filenamesource into 目标文件夹 under that name.
    ''' </summary>
    Sub 复制为新文件(filenamesource As String, j As Integer, Optional 目标文件夹 As String = "")
        Try
            ' Barcode is the default when no radio button is checked. In every case / \ and *
            ' become -, so "A/B*1" gives A-B-1.jpg.
            Dim 商品编号 = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QBarCode").Value.ToString.Replace("/", "-").Replace("\", "-").Replace("*", "-"))

            If RadioButton1.Checked Then
                Dim s = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QBarCode").Value)


                商品编号 = s.Replace("/", "-").Replace("\", "-").Replace("*", "-")
                ' The chosen format is stored in My.Settings each time, with 1 to 4 matching the
                ' radio buttons; nothing here calls Save.
                My.Settings.ProductExportFormat = 1

            ElseIf RadioButton2.Checked Then
                Dim s = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QUserCode").Value)

                商品编号 = s.Replace("/", "-").Replace("\", "-").Replace("*", "-")
                My.Settings.ProductExportFormat = 2

            ElseIf RadioButton3.Checked Then
                Dim s = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QUserCode").Value)
                Dim s2 = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QUnitPrice").Value)

                商品编号 = s.Replace("/", "-").Replace("\", "-").Replace("*", "-") & " " & FormatNumber_SaleDiamelBits(s2)

                My.Settings.ProductExportFormat = 3
            ElseIf RadioButton4.Checked Then
                Dim s = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QBarCode").Value)
                Dim s2 = CStr(ProductsRemoteDataGridView.Rows(j).Cells("QUnitPrice").Value)

                商品编号 = s.Replace("/", "-").Replace("\", "-").Replace("*", "-") & " " & FormatNumber_SaleDiamelBits(s2)

                My.Settings.ProductExportFormat = 4

            End If
            ' CopyFile without an overwrite flag throws when the target exists, and the Catch
            ' below skips that row silently. With the default empty folder, Path.Combine returns
            ' the bare name.
            My.Computer.FileSystem.CopyFile(
                filenamesource, System.IO.Path.Combine(目标文件夹, 商品编号 & ".jpg"))


        Catch ex As Exception

        End Try

    End Sub

        ''' <summary>
        ''' Shows only products that have a stored picture. The check box is marked so a later full
        ''' scan uses the same filter, and the QUnitPrice header is relabelled as picture size in KB
        ''' for this view.
        ''' </summary>
        Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click


        Try
            ProductsRemoteTableAdapter.FillByIMGisNotNull(JalvitiaDataSet.ProductsRemote)
            CheckBox数据库有图片.CheckState = CheckState.Checked
            ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "图片大小 KB"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click

        Try

            ' The opposite view; the header goes back to price, and the Unchecked state makes a
            ' full scan load the same rows.
            ProductsRemoteTableAdapter.FillByIMGisNull(JalvitiaDataSet.ProductsRemote)
            ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"

            CheckBox数据库有图片.CheckState = CheckState.Unchecked
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the product editor for the QUserCode of the row holding the current cell.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        商品编辑(ProductsRemoteDataGridView.Rows(ProductsRemoteDataGridView.CurrentCell.RowIndex).Cells("QUserCode").Value.ToString, Nothing, Nothing, False)


    End Sub

    Private Sub ProductsRemoteDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick

    End Sub


    Private Sub ProductsRemoteDataGridView_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellMouseEnter
        Try
            ' Row index -1 is the header row, which has no product.
            If e.RowIndex = -1 Then Exit Sub
            ' The stored Image size is checked first, so the full bytes are fetched only when
            ' there is something to show; an empty result counts as size 0.
            Dim picsize = SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where ProductID=" & ProductsRemoteDataGridView.Rows(e.RowIndex).Cells("ProductID1").Value, True, False)

            If picsize = "" Then
                picsize = 0
            End If
            If picsize <= 0 Then Exit Sub

            Dim imgrow As Object = SQL_quiryIMG(ProductsRemoteDataGridView.Rows(e.RowIndex).Cells("ProductID1").Value.ToString)
            If Not imgrow Is Nothing Then


                Dim img As Byte()
                img = imgrow

                ' The bytes are decoded into the preview box. Any failure in this handler is
                ' swallowed, so hovering never raises a message.
                Dim ms As New System.IO.MemoryStream(img, True) 'DB中取图片
                PicturePictureBox.Image = Image.FromStream(ms)
                ms.Dispose()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProductsRemoteDataGridView_CellMouseLeave(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellMouseLeave
        Try
            ' Clears the preview whenever the pointer leaves a cell; the next CellMouseEnter loads
            ' the new row's picture.
            PicturePictureBox.Image = Nothing

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Dim str As String = ""
        Dim ex As String

        ' Only the top level of picpath is searched, for .jpg, .jpeg and .png files.
        For Each file As String In My.Computer.FileSystem.GetFiles(
                picpath, FileIO.SearchOption.SearchTopLevelOnly, "*.jpg", "*.jpeg", "*.png")
            Try
                ' Only the text ".jpg" is removed, so "123.jpg" gives 123, while "a.png" keeps its
                ' extension.
                ex = Path.GetFileName(file).Replace(".jpg", "")

                ' Each file becomes one tab-separated line: the name three times, then 0 and 0.
                str = str & ex & vbTab & ex & vbTab & ex & vbTab & "0" & vbTab & "0" & vbCrLf


            Catch ex1 As Exception
                MsgBox("ERROR  " + ex1.Message)
            End Try

        Next
        ' With no matching files, str stays empty: there is nothing to copy, and Clipboard.SetText
        ' would throw on empty text.
        If str = "" Then
            MsgBox("无图片")
            Exit Sub
        End If
        ' The clipboard must be filled before the purchase form's paste button is clicked below.
        My.Computer.Clipboard.SetText(str)
        MsgBox("数据已经复制,按确定打开期初商品录入窗口")
        ' The form comes from the app's service provider, is shown and activated, and then its
        ' paste button is clicked to load the copied lines.
        Dim AddBatchFrmNew As FormPurchaseDirect20 = App.serviceProvider.GetService(GetType(FormPurchaseDirect20))
        AddBatchFrmNew.Show()
        AddBatchFrmNew.Activate()
        AddBatchFrmNew.Button粘贴.PerformClick()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.SelectedPath = picpath
        If (FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' The chosen path is stored without a trailing backslash; the scan handlers add one
            ' when they rebuild picpath from the setting.
            picpath = FolderBrowserDialog1.SelectedPath
            Try
                ' Opening the folder comes first in the same Try, so if it throws, the setting is
                ' neither saved nor followed by InitPhotoDirs.
                System.Diagnostics.Process.Start(picpath)
                My.Settings.ProductsPicPath = picpath
                My.Settings.Save()
                InitPhotoDirs()
            Catch ex As Exception

            End Try

        End If
        FolderBrowserDialog1.Dispose()
    End Sub
End Class

End Namespace
