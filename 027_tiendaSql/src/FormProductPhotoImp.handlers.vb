Imports System.Data.SqlClient
Imports System.IO
Imports DORVOLIO
Imports DORVOLIO.vb
Imports NLog
Imports SaleSystemCashlogyV4
Imports System.Threading
Imports DORVOLIO.Services
Imports DORVOLIO.Tools
Imports System.Security.Cryptography
Imports System.Text
Imports System.ComponentModel
Imports System.Data.SQLite
Imports Microsoft.Extensions.DependencyInjection
Imports FluentFTP
Imports System
Imports Newtonsoft.Json
Imports DORVOLIO.Extensions
Imports System.Net.Sockets
Imports CSRedis
Imports FreeSql.DataAnnotations
Imports tienda_Sql.ModuleMain
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrintDocument
Imports System.Management
Imports System.Diagnostics.Eventing.Reader
Imports System.Drawing.Imaging
Imports System.IO.Ports
Imports System.Security.Permissions
Imports System.Threading.Thread
Imports System.Windows.Forms.LinkLabel
Imports DORVOLIO.win.Util
Imports AMZWebAPI_SyncApp
Imports DSMF
Imports RookieControls
Imports tienda_Sql.jalvitiaDataSetTableAdapters
Imports DSMF.Exportar
Imports FreeSql

Namespace tienda_Sql
Partial Class FormProductPhotoImp

    ' The handlers of this form, as its other version FormSyncApp has them.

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

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        商品编辑(ProductsRemoteDataGridView.Rows(ProductsRemoteDataGridView.CurrentCell.RowIndex).Cells("QUserCode").Value.ToString, Nothing, Nothing, False)


    End Sub

    Private Sub ProductsRemoteDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Dim str As String = ""
        Dim baseName As String
        同步目录()

        ' Only files directly in picpath are listed, not subfolders, with the .jpg, .jpeg and .png
        ' extensions.
        For Each file As String In My.Computer.FileSystem.GetFiles(
                picpath, FileIO.SearchOption.SearchTopLevelOnly, "*.jpg", "*.jpeg", "*.png")
            Try
                baseName = Path.GetFileName(file).Replace(".jpg", "")

                ' One tab-separated line per file: the name three times, then 0 and 0. The result
                ' is pasted into the purchase form below.
                str = str & baseName & vbTab & baseName & vbTab & baseName & vbTab & "0" & vbTab & "0" & vbCrLf


            Catch ex1 As Exception
                MsgBox("ERROR  " + ex1.Message)
            End Try

        Next
        ' With no matching files there is nothing to copy (Clipboard.SetText throws on empty text).
        If str = "" Then Exit Sub
        My.Computer.Clipboard.SetText(str)
        MsgBox("数据已经复制,按确定打开期初商品录入窗口")
        Dim AddBatchFrmNew As FormPurchaseDirect20 = App.serviceProvider.GetService(GetType(FormPurchaseDirect20))
        AddBatchFrmNew.Show()
        AddBatchFrmNew.Activate()
        ' Clicking the paste button lets the new form take in the clipboard text prepared above.
        AddBatchFrmNew.Button粘贴.PerformClick()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.SelectedPath = picpath
        If (FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            picpath = FolderBrowserDialog1.SelectedPath
            Try
                ' The chosen path is saved only after the folder opens. If Process.Start throws,
                ' the setting keeps its old value while picpath already holds the new one.
                System.Diagnostics.Process.Start(picpath)
                My.Settings.ProductsPicPath = picpath
                My.Settings.Save()
                InitPhotoDirs()
            Catch ex As Exception

            End Try

        End If
        FolderBrowserDialog1.Dispose()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click


    End Sub

    Private Sub 上传FTP文件夹数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 上传FTP文件夹数据ToolStripMenuItem.Click
        remindSecounds = 0
        upload_skip = 0
        uploadsucess = 0
        异步上传商品图片()

    End Sub

    Private Sub TimerStartUpload_Tick(sender As Object, e As EventArgs) Handles TimerStartUpload.Tick
        Me.Text = 4 - remindSecounds & " 秒后开始上传资料"
        remindSecounds += 1
        ' The title counts down 4, 3, 2, 1 and the upload starts on the fourth tick. If StopUpload
        ' is set, the countdown ends and the upload starts at once.
        If remindSecounds = 4 Or StopUpload Then
            remindSecounds = 0
            TimerStartUpload.Enabled = False
            异步上传商品图片()
        End If
    End Sub

    Private Sub TimerRepeat_Tick_1(sender As Object, e As EventArgs) Handles TimerRepeat.Tick
        If Me.ButtonSync.Text <> "停止上传" And Me.ButtonSync.Text <> "扫描文件" Then '需要同步
            ' totalTime counts down by one per tick. At zero it reloads from totalTime2 and starts
            ' a sync, unless one is already running, as the button text shows.
            totalTime -= 1
            Dim startFromNow As Date = DateAndTime.Now.AddSeconds(totalTime)
            Dim nextTime As String = startFromNow.ToLongTimeString
            Me.Text = "下次执行：" & nextTime & "     -" & totalTime & "s"
            If totalTime = 0 Then
                totalTime = totalTime2
                Me.Text = "下次执行：" & DateAndTime.Now.AddMinutes(Convert.ToDouble(My.Settings.SyncTimes))
                If Me.ButtonSync.Text <> "停止上传" And Me.ButtonSync.Text <> "STOP" Then
                    Me.ButtonSync.PerformClick()
                End If

            End If
        End If

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        商品编辑(ProductsRemoteDataGridView?.Rows(ProductsRemoteDataGridView.CurrentCell?.RowIndex).Cells("QUserCode")?.Value?.ToString, Nothing, Nothing, False)
    End Sub

    Private Sub ButtonPic2DB_Click(sender As Object, e As EventArgs) Handles ButtonPic2DB.Click
        SyncConfig()
        MsgBox("完成", MsgBoxStyle.Information, "提示")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Try
            ' This opens the home picture folder in Windows Explorer. A missing folder is ignored.
            System.Diagnostics.Process.Start(AppPath & "\Bakup\Photo\home\")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TimerRefreshUpload_Tick(sender As Object, e As EventArgs) Handles TimerRefreshUpload.Tick
        ' Each second: the files sent and not sent so far; at the end of the upload the button is
        ' free again and the end goes to the log.
        ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, uploadsucess + upload_skip)
        Me.Text = "上传资料 " & uploadsucess & "/" & ProgressBar1.Maximum & "   跳过" & upload_skip
        If 上传线程 IsNot Nothing AndAlso 上传线程.IsAlive Then Exit Sub
        TimerRefreshUpload.Enabled = False
        ButtonSync.Text = "发送点货版数据"
        ToolStripStatusLabel1.Text = "上传完毕。成功上传" & uploadsucess & "个文件。"
        Try
            Set_log_sale("0", "--------------(" & My.Computer.Name & ")[" & EmployeID & "][同步系统] 上传完毕 " & uploadsucess & "/" & upload_skip, 9999)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonSync_Click(sender As Object, e As EventArgs) Handles ButtonSync.Click
        ' Scan, the settings file and the data file, then the pictures after the countdown
        ' (TimerStartUpload). A click during the upload is a stop request, which scanfiles reads
        ' from the caption.
        Dim stopping As Boolean = ButtonSync.Text = "停止上传"
        同步目录()
        scanfiles()
        If stopping Then Exit Sub
        syncConfig()
        updatos()
        watch.Stop()
        If Recores1 = 0 Then
            isSyncingHomePic = False
            ButtonSync.Text = "发送点货版数据"
            ToolStripStatusLabel1.Text = "完成。图片无需同步。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 "
        Else
            Me.Text = "导出完成。成功导出" & Recores1 & "张图片。3秒后开始上传资料"
            ButtonSync.Text = "停止上传"
            ProgressBar1.Value = 0
            remindSecounds = 0
            TimerStartUpload.Enabled = True
        End If
    End Sub

    ''' <summary>The product list as shown (its filters applied) to an Excel file.</summary>
    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, ProductsRemoteDataGridView, "Products", 1, False, False, False, False, "", Nothing)
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' The products with a picture in the database; QUnitPrice then shows the picture's size.
        Try
            ProductsRemoteTableAdapter.FillByIMGisNotNull(JalvitiaDataSet.ProductsRemote)
            ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "图片大小 KB"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' The products without a picture in the database.
        Try
            ProductsRemoteTableAdapter.FillByIMGisNull(JalvitiaDataSet.ProductsRemote)
            ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        refresh_home()
    End Sub

    Private Sub 主页图片_Click(sender As Object, e As EventArgs) Handles PictureBoxAD.Click, PictureBoxOf1.Click, PictureBoxOf2.Click, PictureBoxOf3.Click, PictureBoxOf4.Click,
            PictureBoxh1.Click, PictureBoxh2.Click, PictureBoxh3.Click, PictureBoxh4.Click, PictureBoxh5.Click, PictureBoxh6.Click, PictureBoxh7.Click, PictureBoxh8.Click,
            PictureBoxs1.Click, PictureBoxs2.Click, PictureBoxs3.Click, PictureBoxs4.Click, PictureBoxs5.Click, PictureBoxs6.Click
        ' A picture of the app's home page: its Tag is the ID of its row of the home table.
        更改主页(CInt(CType(sender, Control).Tag))
    End Sub

    Private Sub 主页链接_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Link10.LinkClicked, Link11.LinkClicked, Link12.LinkClicked, Link13.LinkClicked, Link14.LinkClicked,
            Link20.LinkClicked, Link21.LinkClicked, Link22.LinkClicked, Link23.LinkClicked, Link24.LinkClicked, Link25.LinkClicked, Link26.LinkClicked, Link27.LinkClicked, Link28.LinkClicked,
            Link30.LinkClicked, Link31.LinkClicked, Link32.LinkClicked, Link33.LinkClicked, Link34.LinkClicked, Link35.LinkClicked, Link36.LinkClicked, LinkAD.LinkClicked, LinkLabel6.LinkClicked
        ' A link of the app's home page: its Tag is its row in the home grid (the ID less one).
        更改主页(CInt(CType(sender, Control).Tag) + 1)
    End Sub

    ''' <summary>
    ''' Changes the home page's entry of this ID as the grid's action column does (a category, a
    ''' picture, a product or a supplier, by the ID); an ID the grid does not hold does nothing.
    ''' </summary>
    Private Sub 更改主页(id As Integer)
        For Each r As DataGridViewRow In DataGridView1.Rows
            If Not r.IsNewRow AndAlso CStr(r.Cells("ColumnID").Value) = CStr(id) Then
                DataGridView1.CurrentCell = r.Cells(5)
                DataGridView1_CellContentClick(DataGridView1, New DataGridViewCellEventArgs(5, r.Index))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>The product list by the settings' filters (stock, barcode order), as FormSyncApp fills it.</summary>
    Private Sub 按设置填充()
        If My.Settings.ProductsPicPath.Length > 0 Then picpath = My.Settings.ProductsPicPath & "\"
        If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
            ProductsRemoteTableAdapter.FillByStockOrderByBarcode(JalvitiaDataSet.ProductsRemote)
        ElseIf My.Settings.remoteStockFiter Then
            ProductsRemoteTableAdapter.FillByUnitsInStock(JalvitiaDataSet.ProductsRemote)
        ElseIf My.Settings.FiterBarcode Then
            ProductsRemoteTableAdapter.ORDERBYBarCode(JalvitiaDataSet.ProductsRemote)
        Else
            ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
        End If
        Application.DoEvents()
        If IsNumeric(BindingNavigatorCountItem.Text) AndAlso CInt(BindingNavigatorCountItem.Text) > 50000 Then CheckBoxDoEvent.Checked = True
    End Sub

    ''' <summary>The local picture of the row (UserCode.jpg, else BarCode.jpg in picpath), "" when none.</summary>
    Private Function 本地图片(row As DataGridViewRow) As String
        For Each c In {"QUserCode", "QBarCode"}
            Dim f As String = picpath & row.Cells(c).Value & ".jpg"
            If File.Exists(f) Then Return f
        Next
        Return ""
    End Function

    ''' <summary>Marks each row with its local picture (Column1); with 数据库 also whether the database holds one (ColumnDBPic).</summary>
    Private Sub 扫描本地图片(数据库 As Boolean)
        ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        Try
            按设置填充()
            Dim n As Integer = 0
            For Each row As DataGridViewRow In ProductsRemoteDataGridView.Rows
                If row.IsNewRow Then Continue For
                Dim f = 本地图片(row)
                row.Cells("Column1").Value = If(f.Length > 0, f, "False")
                If f.Length > 0 Then n += 1
                If 数据库 Then
                    Using conn As New SqlConnection(ConPublic.ConnectionString),
                          cmd As New SqlCommand("SELECT COUNT(*) FROM Products WHERE DATALENGTH([Image]) > 0 AND UserCode = @usercode", conn)
                        cmd.Parameters.Add("@usercode", SqlDbType.NVarChar).Value = row.Cells("QUserCode").Value & ""
                        conn.Open()
                        row.Cells("ColumnDBPic").Value = If(CInt(cmd.ExecuteScalar()) > 0, "True", "False")
                    End Using
                End If
                If CheckBoxDoEvent.Checked Then Application.DoEvents()
            Next
            ToolStripStatusLabel1.Text = "扫描完毕。本地图片" & n & "个。"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonScanLocalFile_Click(sender As Object, e As EventArgs) Handles ToolStripButtonScanLocalFile.Click
        扫描本地图片(False)
    End Sub

    Private Sub ToolStripButtonScanLocalFileAndDB_Click(sender As Object, e As EventArgs) Handles ToolStripButtonScanLocalFileAndDB.Click
        扫描本地图片(True)
    End Sub

    Private Sub 查询同步图片表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询同步图片表ToolStripMenuItem.Click
        ProductsRemoteDataGridView.Columns("ColumnSync").Visible = True
        Try
            按设置填充()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>The pictures of the folder into the database, each under its product's UserCode (saveDB).</summary>
    Private Sub ButtonIMP_Click(sender As Object, e As EventArgs) Handles ButtonIMP.Click
        同步目录()
        watch.Reset()
        watch.Start()
        Dim s As Integer = 0
        Try
            ScaleImageBatch()
            For Each row As DataGridViewRow In ProductsRemoteDataGridView.Rows
                If row.IsNewRow Then Continue For
                Try
                    Dim f = 本地图片(row)
                    row.Cells("Column1").Value = If(f.Length > 0, f, "False")
                    If f.Length = 0 Then Continue For
                    ' With 跳过 checked a product that has a picture in the database keeps it.
                    saveDB(f, row.Cells("QUserCode").Value & "", Not CheckBoxSkipDbexitpic.Checked)
                    s += 1
                Catch ex As Exception
                End Try
                If CheckBoxDoEvent.Checked Then Application.DoEvents()
            Next
            watch.Stop()
            MsgBox("导入完成。" & vbCrLf & "成功导入" & s & "/" & ProductsRemoteDataGridView.Rows.Count & "条记录。   " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟", MsgBoxStyle.Information, "导入导出")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & "建议重启程序重试", MsgBoxStyle.Information, "导入导出")
        End Try
    End Sub

    ''' <summary>The data file for the app (dsorder2013.db3 in the sync folder), made as 测试DB makes it.</summary>
    Private Sub 导出数据文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出数据文件ToolStripMenuItem.Click
        同步目录()
        测试DBToolStripMenuItem_Click(sender, e)
        ToolStripStatusLabel1.Text = "导出数据文件完成"
    End Sub

    Private Sub 升级图片时间戳ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 升级图片时间戳ToolStripMenuItem.Click
        同步目录()
        Try
            Me.Text = "升级图片时间戳->下载远程MD5文件 "
            If GetFtpInfo("") = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If
            md5listUpdateLocalFile = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5list.php", "") & ""
            If md5listUpdateLocalFile.Length = 0 Then ToolStripStatusLabel1.Text = "时间戳下载失败或者不存在"
            ProductsRemoteTableAdapter.FillBySYNC(JalvitiaDataSet.ProductsRemote)
            watch.Reset()
            watch.Start()
            If Not Directory.Exists(ftpPath) Then Directory.CreateDirectory(ftpPath)
            RecoresUpdateLocalFile = 0
            For Each row As DataGridViewRow In ProductsRemoteDataGridView.Rows
                If row.IsNewRow Then Continue For
                If md5listUpdateLocalFile.IndexOf(row.Cells("QProductName").Value & "") = -1 Then
                    SaveDBmd5local(row)
                Else
                    row.Cells("ColumnDBPic").Value = "MD5有"
                    upload_skip += 1
                End If
                If CheckBoxDoEvent.Checked Then Application.DoEvents()
            Next
            watch.Stop()
            Me.Text = "升级图片时间戳完毕"
            SetSettings("LastUpdate", DateAndTime.Now.Ticks.ToString, "最后更新资料时间")
            MsgBox("完成。升级时间戳" & RecoresUpdateLocalFile & vbCrLf & "个。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 ", MsgBoxStyle.Information, "导入导出")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The row's database picture to the sync folder (BarCode.jpg), its MD5 and a new Timestamp to the
    ''' product, as FormSyncApp.SaveDBmd5local; a file whose MD5 the server lists gets .isOldFile.
    ''' </summary>
    Private Sub SaveDBmd5local(row As DataGridViewRow)
        Dim pixel = SQL_quiryIMG(row.Cells("ProductID1").Value)
        If pixel Is Nothing OrElse TypeOf pixel Is DBNull Then Exit Sub
        row.Cells("ColumnDBPic").Value = "更新MD5"
        Dim Picpath2 As String = ftpPath & "\" & (row.Cells("QBarCode").Value & "").Replace("/", "-").Replace("\", "-") & ".jpg"
        Using fs As New MemoryStream(CType(pixel, Byte())), bm = Image.FromStream(fs)
            bm.Save(Picpath2, ImageFormat.Jpeg)
        End Using
        Dim md5 = Tools.GetFileMd5Hash(Picpath2)
        Using conn As New SqlConnection(ConPublic.ConnectionString),
              cmd As New SqlCommand("UPDATE Products SET Picture = @picture, Timestamp = @timestamp WHERE BarCode = @barcode", conn)
            cmd.Parameters.Add("@picture", SqlDbType.NVarChar).Value = md5
            cmd.Parameters.Add("@timestamp", SqlDbType.VarChar).Value = CStr(DateAndTime.Now.Ticks)
            cmd.Parameters.Add("@barcode", SqlDbType.NVarChar).Value = row.Cells("QBarCode").Value & ""
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
        RecoresUpdateLocalFile += 1
        If md5listUpdateLocalFile.IndexOf(md5) <> -1 Then My.Computer.FileSystem.MoveFile(Picpath2, Picpath2 & ".isOldFile", True)
    End Sub

    ''' <summary>The app's home page (home.txt from the home table, the pictures of the home folder) to the web on a worker thread, as FormSyncApp.SyncHome.</summary>
    Private Sub ButtonUploadwithDBPic_Click(sender As Object, e As EventArgs) Handles ButtonUploadwithDBPic.Click
        Dim t As New Thread(AddressOf 上传主页)
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub 上传主页()
        Try
            If GetFtpInfo("") = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If
            Dim home As String = AppPath & "\Bakup\Photo\home\"
            Directory.CreateDirectory(home)
            Dim md5listhome As String = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5listhome.php", "") & ""
            isSyncingHomePic = True
            ' One "ID;Name;ProductID" line a row of the home table, as the app reads home.txt.
            Dim txt As New StringBuilder
            Using conn As New SqlConnection(ConPublic.ConnectionString),
                  cmd As New SqlCommand("SELECT [ID],[Name],[Description],[Picture],[ProductID]  FROM [home]  order by id", conn)
                conn.Open()
                Using reader = cmd.ExecuteReader()
                    Do While reader.Read()
                        txt.Append(If(reader.IsDBNull(0), "", Convert.ToString(reader(0))) & ";" & If(reader.IsDBNull(1), "", Convert.ToString(reader(1))) & ";" & If(reader.IsDBNull(4), "", Convert.ToString(reader(4))) & vbCrLf)
                    Loop
                End Using
            End Using
            My.Computer.FileSystem.WriteAllText(home & "home.txt", txt.ToString, False)
            If md5listhome.IndexOf(Tools.GetFileMd5Hash(home & "home.txt")) = -1 Then Upload("sync/home/home.txt", home & "home.txt", True)
            For Each foundFile As String In Directory.GetFiles(home, "*.jpg")
                Try
                    ToolStripStatusLabel1.Text = "检查/上传" & Path.GetFileName(foundFile)
                    If md5listhome.IndexOf(Tools.GetFileMd5Hash(foundFile)) = -1 Then Upload("sync/home/" & Path.GetFileName(foundFile), foundFile, True)
                Catch ex As Exception
                    Log("上传主页 " & foundFile & " " & ex.Message)
                End Try
            Next
            isSyncingHomePic = False
            ToolStripStatusLabel1.Text = "成功上传HOME资料"
            MsgBox("成功上传HOME资料", MsgBoxStyle.Information, "提示")
        Catch ex As Exception
            isSyncingHomePic = False
            Log("上传主页 " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The pictures of the app's home page from the local home folder (where 路径 opens and 上传 sends
    ''' from) into its picture boxes: a box's Tag is the ID of its home row, whose Description names the
    ''' file; a box whose file is not there is emptied.
    ''' </summary>
    Private Sub ButtonLoadFromLocalPIC_Click(sender As Object, e As EventArgs) Handles ButtonLoadFromLocalPIC.Click
        If JalvitiaDataSet.home.Rows.Count = 0 Then refresh_home()
        Dim home As String = AppPath & "\Bakup\Photo\home\"
        For Each r As DataRow In JalvitiaDataSet.home.Rows
            Dim f As String = home & r("Description") & ""
            For Each pic In SplitContainer1.Panel1.Controls.OfType(Of PictureBox)()
                If CStr(pic.Tag) <> CStr(r("ID")) Then Continue For
                ' Read without holding the file, so that it stays free to be replaced while it is shown.
                pic.Image = If(File.Exists(f), FileToImage(f), Nothing)
            Next
        Next
    End Sub

    ''' <summary>The app's order site (the web address its data is sent to) in the browser.</summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then ToolStripStatusLabel3.Text = "未正确设置" : Exit Sub
        Try
            System.Diagnostics.Process.Start(My.Settings.URL_upload_to_web_HttpPath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
End Namespace
