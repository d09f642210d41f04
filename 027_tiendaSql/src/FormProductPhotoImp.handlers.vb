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
        Dim ex As String

        ' Only files directly in picpath are listed, not subfolders, with the .jpg, .jpeg and .png
        ' extensions.
        For Each file As String In My.Computer.FileSystem.GetFiles(
                picpath, FileIO.SearchOption.SearchTopLevelOnly, "*.jpg", "*.jpeg", "*.png")
            Try
                ex = file.Replace(".jpg", "").Replace(picpath, "")

                ' One tab-separated line per file: the name three times, then 0 and 0. The result
                ' is pasted into the purchase form below.
                str = str & ex & vbTab & ex & vbTab & ex & vbTab & "0" & vbTab & "0" & vbCrLf


            Catch ex1 As Exception
                MsgBox("ERROR  " + ex1.Message)
            End Try

        Next
        ' With no matching files, str stays empty, and Clipboard.SetText throws on empty text.
        My.Computer.Clipboard.SetText(str)
        MsgBox("数据已经复制,按确定打开期初商品录入窗口")
        Dim AddBatchFrmNew As New FormPurchaseDirect()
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

End Class
End Namespace
