' Compares product pictures with what a web server holds, and uploads the ones that changed. The
' picture scan walks the ProductsRemote grid one row at a time, moving the binding navigator along
' with it. For each row it hashes the local barcode JPEG, fetches the server's hash, and notes
' whether SQL holds a picture. The timestamp pass writes each database picture to ftpPath as a
' JPEG and stores its MD5 and a tick stamp in Products, skipping names found in the downloaded
' md5list. SyncHome works on a background thread: it writes the home table to home.txt, then
' uploads that file and any home JPEG whose MD5 is missing from md5listhome. The timers and
' handlers share remindSecounds, totalTime, Percent and the ButtonSync caption, which serves as
' the run state.
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing.Reader
Imports System.Drawing.Imaging
Imports System.IO
Imports System.IO.Ports
Imports System.Security.Permissions
Imports System.Text
Imports System.Threading
Imports System.Threading.Thread
Imports System.Windows.Forms.LinkLabel
Imports DORVOLIO
Imports DORVOLIO.Services
Imports DORVOLIO.Tools
Imports DORVOLIO.vb
Imports DORVOLIO.win.Util
Imports AMZWebAPI_SyncApp
Imports DSMF
Imports FluentFTP
Imports RookieControls
Imports tienda_Sql.jalvitiaDataSetTableAdapters

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click


    End Sub

    Private Sub 查询同步图片表ToolStripMenColumn1uItem_Click(sender As Object, e As EventArgs) Handles 查询同步图片表ToolStripMenuItem.Click

        ProductsRemoteDataGridView.Columns("ColumnSync").Visible = True

        Dim isReqired = False '启动

        ' The trailing "\" lets file names be appended directly. When the setting is empty,
        ' picpath keeps whatever value it had before.
        If My.Settings.ProductsPicPath.Length > 0 Then picpath = My.Settings.ProductsPicPath & "\"

        Try
            ' The stock and barcode settings are tested before the checkbox. The checkbox decides
            ' only when both are off, and its Indeterminate state falls through to the plain Fill.
            If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
                Me.ProductsRemoteTableAdapter.FillByStockOrderByBarcode(Me.JalvitiaDataSet.ProductsRemote)
            ElseIf My.Settings.remoteStockFiter Then
                Me.ProductsRemoteTableAdapter.FillByUnitsInStock(Me.JalvitiaDataSet.ProductsRemote)
            ElseIf My.Settings.FiterBarcode Then
                Me.ProductsRemoteTableAdapter.ORDERBYBarCode(Me.JalvitiaDataSet.ProductsRemote)
            ElseIf CheckBox数据库有图片.CheckState = CheckState.Checked Then
                Me.ProductsRemoteTableAdapter.FillByIMGisNotNull(Me.JalvitiaDataSet.ProductsRemote)
            ElseIf CheckBox数据库有图片.CheckState = CheckState.Unchecked Then
                Me.ProductsRemoteTableAdapter.FillByIMGisNull(Me.JalvitiaDataSet.ProductsRemote)
            Else
                Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
            End If

            Application.DoEvents()
            Try
                ' Above 50000 rows, CheckBoxDoEvent is turned on so the loop pumps messages on
                ' every row. A count that is not numeric or will not convert is skipped without
                ' error.
                If IsNumeric(Me.BindingNavigatorCountItem.Text) Then
                    If CType(Me.BindingNavigatorCountItem.Text, Double) > 50000 Then
                        CheckBoxDoEvent.Checked = True
                    End If
                End If
            Catch ex As Exception
            End Try

            ' "F" ends the scan after the grid is filled but before any row is marked.
            If GetFtpInfo("") = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If


            Dim weburl As String
            weburl = My.Settings.URL_upload_to_web_HttpPath
            ' The remote file name is appended to this as a query value, so each row costs one
            ' HTTP request.
            Dim defaultDowloadURL As String = weburl & "/?file="

            ' When CheckBox2 is unchecked, the scan restarts from the first row over the full
            ' count. When it is checked, the scan resumes from the current row. For example, with
            ' count 100 and position 40, Maximum is 60, and the bar runs from 0 at position 40 to
            ' 60 at position 100.
            If Not CheckBox2.Checked Then
                Me.BindingNavigatorMoveFirstItem.PerformClick()
                Me.ProgressBar1.Maximum = CInt(Me.BindingNavigatorCountItem.Text)
            Else
                Me.ProgressBar1.Maximum = CInt(CInt(Me.BindingNavigatorCountItem.Text) - Me.BindingNavigatorPositionItem.Text)
            End If

            ' The loop walks the rows from the current one to the last, in step with the navigator.
            ' It ends when the navigator position reaches the count on the last row.
            For indexproduct = CInt(Me.BindingNavigatorPositionItem.Text) - 1 To CInt(Me.BindingNavigatorCountItem.Text) - 1
                ' The bar counts from the row the scan started on (count minus Maximum).
                Me.ProgressBar1.Value = CInt(Me.BindingNavigatorPositionItem.Text) - (CInt(Me.BindingNavigatorCountItem.Text) - Me.ProgressBar1.Maximum)

                Dim userCodePath As String = picpath & ProductsRemoteDataGridView.Rows(indexproduct).Cells("QUserCode").Value

                Dim Pic = userCodePath & ".jpg"
                ' BarCodeLabel1 follows the navigator's current row. It names the same product as
                ' indexproduct only because the loop moves the navigator in step with the index.
                Dim PicBarcode = picpath & Me.BarCodeLabel1.Text & ".jpg"

                Dim Pic_Exist As Boolean
                Pic_Exist = System.IO.File.Exists(Pic)

                If System.IO.File.Exists(PicBarcode) Then
                    ProductsRemoteDataGridView.Rows(indexproduct).Cells("Column1").Value = PicBarcode

                    ' Slashes in the barcode become "-" so the name stays a single file under
                    ' sync/. SaveDBmd5local applies the same replacement, so the names match.
                    Dim url As String = defaultDowloadURL & "sync/" & Me.BarCodeLabel1.Text.Replace("/", "-").Replace("\", "-") & ".jpg"
                    Dim MD5Remote = GetHttpFile(url, "")
                    ' Only a match after the first character clears the response. A cleared
                    ' response never equals a real hash, so the row is marked as needing a sync.
                    If MD5Remote.IndexOf("War") > 0 Then
                        MD5Remote = ""
                    End If

                    Dim MD5Local As String = Tools.GetFileMd5Hash(PicBarcode)

                    ' The cell text is a status word followed by the local and remote hashes,
                    ' separated by " | ".
                    ProductsRemoteDataGridView.Rows(indexproduct).Cells("ColumnSync").Value = If(MD5Local = MD5Remote, "已是最新  ", "需要同步  ") & MD5Local & " | " & MD5Remote

                Else
                    ProductsRemoteDataGridView.Rows(indexproduct).Cells("Column1").Value = "本地图片不存在"
                End If

                ' When CheckBoxDoEvent is off, messages are pumped only through the
                ' ProgressBarStep counter further down.
                If CheckBoxDoEvent.Checked Then Application.DoEvents()

                Try

                    '在SQL数据库里搜所图片
                    Dim pixel = SQL_quiryIMG(ProductsRemoteDataGridView.Rows(indexproduct).Cells("ProductID1").Value)
                    ' With no picture in SQL, the row skips the ColumnDBPic mark but still reaches
                    ' CloseDB and advances.
                    If pixel Is Nothing Then GoTo CloseDB
                    If isReqired = False Then  '启动

                    End If
                    ProductsRemoteDataGridView.Rows(indexproduct).Cells("ColumnDBPic").Value = "有"
                Catch ex As Exception
                    ' isPrint records that the first log call failed. The call is then retried
                    ' once, after the picture cells have been cleared.
                    Dim isPrint As Boolean = False
                    Try
                        _log.sale(0, String.Format("{0}[系统警告] 图片导入扫描错误:", PCNameAndUid()) & ex.Message & ",禁用图片列以清理内存", 9999)
                    Catch exa As Exception
                        isPrint = True
                    End Try
                    Try
                        ' Clears the picture cells of every row scanned so far, then forces a
                        ' collection to free image memory. Errors here are ignored.
                        For indexproduct2 = 0 To indexproduct
                            ProductsRemoteDataGridView.Rows(indexproduct2).Cells("ColumnPIC").Value = Nothing
                        Next
                        GC.Collect()
                    Catch exc As Exception
                    End Try

                    Try
                        If isPrint Then
                            _log.sale(0, String.Format("{0}[系统警告] 图片导入扫描错误:", PCNameAndUid()) & ex.Message & ",禁用图片列以清理内存", 9999)
                        End If
                    Catch exa As Exception
                    End Try
                    ' The error is appended to the title, and isReqired stays True. The loop goes
                    ' on to the next row instead of stopping.
                    Me.Text = Me.Text & "    " & ex.Message
                    isReqired = True
                End Try
CloseDB:
                ' Percent is a shared counter that the timestamp pass also uses. With step 3 it
                ' goes 0, 1, 2, 3, then pumps messages and resets, so messages run every fourth
                ' row. A step of 0 turns this off.
                If Not My.Settings.ProgressBarStep = 0 Then
                    If Percent = My.Settings.ProgressBarStep Then
                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent += 1
                    End If
                End If

                ' The position and count captions are equal only on the last row, so the loop
                ' stops there instead of clicking past the end.
                If Me.BindingNavigatorCountItem.Text = Me.BindingNavigatorPositionItem.Text Then Exit For

                Me.BindingNavigatorMoveNextItem.PerformClick()
            Next
        Catch ex1 As Exception
            ' Rows marked before the failure keep their cell values.
            MsgBox(ex1.Message & vbCr & "建议重启程序重试", MsgBoxStyle.Information, Title:="图片导入")
        End Try
    End Sub

    Private Sub 上传FTP文件夹数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 上传FTP文件夹数据ToolStripMenuItem.Click
        ' All three counters are reset so the upload's countdown, skip count and success count
        ' start from zero.
        remindSecounds = 0
        upload_skip = 0
        uploadsucess = 0
        异步上传商品图片()

    End Sub

    Private Sub TimerStartUpload_Tick(sender As Object, e As EventArgs) Handles TimerStartUpload.Tick
        ' The title shows 4, 3, 2, 1 over four ticks. On the fourth tick remindSecounds reaches 4
        ' and the upload starts. Setting StopUpload starts it at once.
        Me.Text = 4 - remindSecounds & " 秒后开始上传资料"
        remindSecounds += 1
        If remindSecounds = 4 Or StopUpload Then
            remindSecounds = 0
            TimerStartUpload.Enabled = False
            异步上传商品图片()
        End If
    End Sub

    Private Sub TimerRepeat_Tick_1(sender As Object, e As EventArgs) Handles TimerRepeat.Tick
        ' The countdown is held while either caption shows that an upload or scan is running, so
        ' no new run can start over one in progress.
        If Me.ButtonSync.Text <> "停止上传" And Me.ButtonSync.Text <> "扫描文件" Then '需要同步
            totalTime -= 1
            ' Treats the remaining totalTime as seconds and shows the clock time when it will
            ' reach zero.
            Dim startFromNow As Date = DateAndTime.Now.AddSeconds(totalTime)
            Dim nextTime As String = startFromNow.ToLongTimeString
            Me.Text = "下次执行：" & nextTime & "     -" & totalTime & "s"
            ' At zero the counter reloads from totalTime2, and the sync button is clicked unless
            ' its caption shows a stop state.
            If totalTime = 0 Then
                totalTime = totalTime2
                Me.Text = "下次执行：" & DateAndTime.Now.AddMinutes(Convert.ToDouble(My.Settings.SyncTimes))
                If Me.ButtonSync.Text <> "停止上传" And Me.ButtonSync.Text <> "STOP" Then
                    Me.ButtonSync.PerformClick()
                End If

            End If
        End If

    End Sub

    Private Sub 升级图片时间戳ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 升级图片时间戳ToolStripMenuItem.Click
        Try

            Me.Text = "升级图片时间戳  "

            Try
                _log.sale(0, String.Format("--------------{0}[同步系统] 升级图片时间戳", PCNameAndUid()), 9999)
            Catch exa As Exception
            End Try

            ' The list is cleared first so that a failed download cannot leave an old one behind.
            ' With an empty list, IndexOf returns -1 for every non-empty name, so every such
            ' product is processed.
            md5listUpdateLocalFile = ""
            Me.Text = "升级图片时间戳->下载远程MD5文件 "
            If GetFtpInfo("") = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Sub
            End If

            Dim weburl As String
            weburl = My.Settings.URL_upload_to_web_HttpPath

            md5listUpdateLocalFile = GetHttpFile(weburl & "/md5list.php", "")


            ' While an upload is running, this menu item only asks it to stop and restores the
            ' caption; no scan runs. The MD5 list has already been downloaded by this point.
            If ButtonSync.Text = "停止上传" Then
                StopUpload = True
                ButtonSync.Text = "发送点货版数据"
                Exit Sub
            End If

            ' The "扫描文件" caption pauses the TimerRepeat countdown for the length of the scan.
            ButtonSync.Text = "扫描文件"

            If md5listUpdateLocalFile.Length = 0 Then ToolStripStatusLabel1.Text = "时间戳下载失败或者不存在"
            Try
                Me.Text = "升级图片时间戳->读取商品信息 "
                Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            Catch exc As Exception
            End Try
            watch.Reset()
            watch.Start()

            Me.BindingNavigatorMoveFirstItem.PerformClick()
            Me.ProgressBar1.Maximum = CInt(Me.BindingNavigatorCountItem.Text)

            ' ftpPath is emptied and recreated so it holds only this pass's JPEGs. If the delete
            ' fails, the old files stay.
            If Not System.IO.Directory.Exists(ftpPath) Then
                System.IO.Directory.CreateDirectory(ftpPath)
            Else
                Try
                    My.Computer.FileSystem.DeleteDirectory(ftpPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    System.IO.Directory.CreateDirectory(ftpPath)
                Catch ex As Exception
                End Try
            End If

            RecoresUpdateLocalFile = 0
            ' The loop bound is inclusive, one step beyond the last row. The check on the
            ' navigator captions ends the loop at the last row first. With no rows, Rows(0) throws
            ' and the outer catch reports it.
            For indexproduct = 0 To Me.ProgressBar1.Maximum
                Application.DoEvents()
                Me.ProgressBar1.Value = CInt(Me.BindingNavigatorPositionItem.Text)
                Dim ver As String = ""
                Try
                    ' Example: value 30 of Maximum 120 gives 25, which is not below 25, so the bar
                    ' shows the second band. A Maximum of 0 makes CInt overflow; that error is
                    ' caught and leaves ver empty.
                    Select Case (CInt(Me.ProgressBar1.Value / Me.ProgressBar1.Maximum * 100))
                        Case < 25 : ver = "|▁| "
                        Case < 50 : ver = "|▃| "
                        Case < 75 : ver = "|▅| "
                        Case < 90 : ver = "|▇| "
                        Case Else
                            ver = "|▇| "
                    End Select
                Catch ex As Exception
                End Try

                ' The "##%" format turns the fraction into a percentage, so 30/120 shows as "25%".
                ' upload_skip is not reset here, so it carries over from earlier runs until the
                ' upload menu resets it.
                Me.Text = "升级图片时间戳->" & ver & Format(indexproduct / Me.ProgressBar1.Maximum, "##%") & "扫描  跳过" & upload_skip

                ' A null product name throws here, and the outer catch ends the whole run.
                Dim Pname = ProductsRemoteDataGridView.Rows(indexproduct).Cells("QProductName").Value.ToString
                ' This is a plain substring search: a product name found anywhere in the
                ' downloaded list counts as already stamped.
                Dim IsRepeat = md5listUpdateLocalFile.IndexOf(Pname)
                If IsRepeat = -1 Then
                    SaveDBmd5local(indexproduct)
                Else
                    ProductsRemoteDataGridView.Rows(indexproduct).Cells("ColumnDBPic").Value = "MD5有"
                    upload_skip += 1
                End If

                If Me.BindingNavigatorCountItem.Text = Me.BindingNavigatorPositionItem.Text Then Exit For


                If Not My.Settings.ProgressBarStep = 0 Then
                    If Percent = My.Settings.ProgressBarStep Then
                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent += 1
                    End If
                End If

                Me.BindingNavigatorMoveNextItem.PerformClick()
            Next
            Me.Text = "升级图片时间戳完毕"
            Me.ButtonSync.Text = "发送点货版数据"
            ' The time is shown as the minutes and seconds parts of the stopwatch's elapsed time.
            MsgBox("完成。升级时间戳" & RecoresUpdateLocalFile & vbCrLf & "个。按确定刷新数据。  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟。 ", MsgBoxStyle.Information, "导入导出")
            Try
                ' Refilling the grid shows the Picture and Timestamp values that this pass has
                ' just written.
                Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            Catch exc As Exception

            End Try

            ' Stores the current tick count as the last update time.
            Call SetSettings("LastUpdate", DateAndTime.Now.Ticks.ToString, "最后更新资料时间")

        Catch exa As Exception
            ' A row that fails (an undecodable picture) ends the run: the button gets its caption
            ' back, so TimerRepeat syncs again, and the error is shown.
            Me.ButtonSync.Text = "发送点货版数据"
            MsgBox(exa.Message, MsgBoxStyle.Information, "导入导出")
        End Try

    End Sub

    ''' <summary>
    ''' Reads the row's picture bytes by ProductID1 and saves them as a JPEG named after
    ''' BarCodeLabel1, which is the navigator's current row. It then writes the file's MD5 and a
    ''' tick stamp into Products, matching the row by QBarCode. Bytes that cannot be decoded throw
    ''' out of this method to the caller.
    ''' </summary>
    Private Sub SaveDBmd5local(ByRef rowindex As Integer)
        Dim indexproduct As Integer = rowindex

        Dim pixel = SQL_quiryIMG(ProductsRemoteDataGridView.Rows(indexproduct).Cells("ProductID1").Value)
        If pixel Is Nothing Then Exit Sub
        ProductsRemoteDataGridView.Rows(indexproduct).Cells("ColumnDBPic").Value = "更新MD5"

        Dim Picpath2 As String = ftpPath & "\" & Me.BarCodeLabel1.Text.Replace("/", "-").Replace("\", "-") & ".jpg"

        Dim data1 = CType(pixel, Byte())
        Dim fs As MemoryStream = New MemoryStream(data1, True)

        Dim bm = Image.FromStream(fs)

        ' The picture is re-encoded as JPEG, so the stored MD5 is the hash of this file, not of
        ' the bytes held in SQL.
        bm.Save(Picpath2, ImageFormat.Jpeg)
        fs.Dispose()

        Try
            ' Single quotes in the barcode are doubled so it stays inside the N'...' literal. The
            ' counter goes up only when the call returns without throwing.
            Dim ret1 = SQL_quiry1("UPDATE Products  SET Picture = N'" & Tools.GetFileMd5Hash(Picpath2) & "',Timestamp='" & DateAndTime.Now.Ticks & "' WHERE BarCode = N'" & ProductsRemoteDataGridView.Rows(indexproduct).Cells("QBarCode").Value.ToString.Replace("'", "''") & "' ", False, False)
            RecoresUpdateLocalFile += 1
        Catch ex As Exception

        End Try


        Try
            ' If the server's list already holds this hash, the file is renamed with an
            ' ".isOldFile" suffix, replacing any earlier file of that name.
            Dim pos = md5listUpdateLocalFile.IndexOf(Tools.GetFileMd5Hash(Picpath2))
            If pos <> -1 Then
                My.Computer.FileSystem.MoveFile(Picpath2, Picpath2 & ".isOldFile", True)
            Else
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Opens the editor for the QUserCode of the row that holds the current cell.
    ''' </summary>
    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        商品编辑(ProductsRemoteDataGridView?.Rows(ProductsRemoteDataGridView.CurrentCell?.RowIndex).Cells("QUserCode")?.Value?.ToString, Nothing, Nothing, False)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Try
            ' Opens the home picture folder in the shell. Errors, such as a missing folder, are
            ' ignored.
            System.Diagnostics.Process.Start(AppPath & "\Bakup\Photo\home\")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SyncHome returns as soon as the worker thread has started, so this handler does not wait for
    ''' the upload.
    ''' </summary>
    Private Sub ButtonUploadwithDBPic_Click(sender As Object, e As EventArgs)
        ResetUI()
        SyncHome()
    End Sub

    Friend Sub SyncHome()
        Try
            ' A background thread does not keep the process alive when the form closes. Errors in
            ' starting the thread are swallowed.
            Dim BProcessthrea As New System.Threading.Thread(AddressOf SyncHomeProcess)
            BProcessthrea.IsBackground = True
            BProcessthrea.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Runs on SyncHome's thread: the form's controls are set through Invoke, on the form's own thread.</summary>
    Friend Sub SyncHomeProcess()
        Try
            If GetFtpInfo("") = "F" Then
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"))
                Exit Sub
            End If
            ' The server's hash list is downloaded once and serves both home.txt and every
            ' picture. home.txt is truncated before the rows are appended to it.
            Dim md5listhome As String = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5listhome.php", "")
            My.Computer.FileSystem.WriteAllText(AppPath & "\Bakup\Photo\home\home.txt", "", False)

            ' The flag goes back to False only after the upload loop and its message box have both
            ' finished.
            isSyncingHomePic = True

            Try
                Dim saveMfg As String = ""
                Dim sqlNewEntry As String = "SELECT [ID],[Name],[Description],[Picture],[ProductID]  FROM [home]  order by id"

                Dim sqlConnection1 As New SqlConnection(ConPublic.ConnectionString)
                sqlConnection1.Open()
                Dim cmd As New SqlClient.SqlCommand(sqlNewEntry, sqlConnection1)
                Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read()
                    Dim homeID As String = ""
                    Dim homeName As String = ""
                    Dim productID As String = ""

                    ' Null columns become empty fields. Each line reads "ID;Name;ProductID", for
                    ' example "7;Sale;1234"; Description and Picture are not written.
                    If Not reader.IsDBNull(0) Then
                        homeID = Convert.ToString(reader.GetInt32(0))
                    End If
                    If Not reader.IsDBNull(1) Then
                        homeName = reader.GetString(1)
                    End If
                    If Not reader.IsDBNull(4) Then
                        productID = reader.GetString(4)
                    End If
                    saveMfg = homeID & ";" & homeName & ";" & productID & vbCrLf

                    My.Computer.FileSystem.WriteAllText(AppPath & "\Bakup\Photo\home\home.txt", saveMfg, True)

                Loop

                ' home.txt is uploaded only when its hash is missing from md5listhome, so an
                ' unchanged home table is not sent again.
                Dim pos = md5listhome.IndexOf(Tools.GetFileMd5Hash(AppPath & "\Bakup\Photo\home\home.txt"))
                If pos = -1 Then
                    Upload("sync/home/home.txt", AppPath & "\Bakup\Photo\home\home.txt", True)
                    Try
                        _log.sale(0, String.Format("--------------{0}[同步系统] 上传数据文件home", PCNameAndUid()), 9999)
                    Catch exa As Exception
                    End Try
                End If

                ' The bar starts at 1 and takes one step a picture, so it ends at their count + 1.
                Dim homeFiles = My.Computer.FileSystem.GetFiles(AppPath & "\Bakup\Photo\home\", FileIO.SearchOption.SearchTopLevelOnly, "*.jpg")
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                     Me.ProgressBar1.Maximum = homeFiles.Count + 1
                                                                     Me.ProgressBar1.Value = 1
                                                                 End Sub))
                ' Each file has its own Try, so a failure is logged and the loop continues with
                ' the next picture.
                For Each foundFile As String In homeFiles
                    Try
                        ' shotname is the file name relative to the home folder, and it is also
                        ' the remote name under sync/home/.
                        Dim shotname As String = foundFile.Replace(AppPath & "\Bakup\Photo\home\", "")
                        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                             Me.ProgressBar1.Value += 1
                                                                             Me.ToolStripStatusLabel1.Text = "检查/上传" & shotname

                                                                             Application.DoEvents()
                                                                         End Sub))
                        '本地图片MD5和远程图片MD5
                        Dim MD5Local = Tools.GetFileMd5Hash(foundFile)

                        Dim pos2 = md5listhome.IndexOf(MD5Local)
                        ' A picture whose hash appears in the server list is skipped. Otherwise it
                        ' is uploaded, with one retry after a 1 ms sleep. A second failure falls
                        ' to the per-file catch.
                        If pos2 = -1 Then
                            Try
                                Upload("sync/home/" & shotname, foundFile, True)
                            Catch ex As Exception
                                Sleep(1)
                                Upload("sync/home/" & shotname, foundFile, True)
                            End Try
                        End If

                    Catch ex As Exception
                        Log("err " & ex.Message, "", Nothing)
                        Try
                            Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf Application.DoEvents))
                            _log.sale(0, String.Format("--------------{0}[同步系统] 上传HOME图片 Error:", PCNameAndUid()) & "文件" & foundFile & " [信息] " & ex.Message, 9999)
                        Catch exa As Exception
                        End Try
                        Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf Application.DoEvents))
                    End Try
                Next

                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.ProgressBar1.Value = Me.ProgressBar1.Maximum))
                ' This MsgBox is called on the worker thread, not through Invoke.
                MsgBox("成功上传HOME资料", MsgBoxStyle.Information, "提示")
                isSyncingHomePic = False

                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.ToolStripStatusLabel1.Text = "成功上传HOME资料"))
                sqlConnection1.Close()
                sqlConnection1.Dispose()

            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonPic2DB_Click(sender As Object, e As EventArgs) Handles ButtonPic2DB.Click
        ' The completion message appears only after SyncConfig returns.
        SyncConfig()
        MsgBox("完成", MsgBoxStyle.Information, "提示")
    End Sub

End Class
End Namespace
