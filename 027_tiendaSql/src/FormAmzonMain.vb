' Imports order report files (Excel, CSV or tab text) picked by hand or found in the configured
' folder, shows them in a grid, and turns their rows into orders with detail lines, a customer and
' a JSON record. uploadfile1 loads a file into ClassFiles.Session_tbOrderBatch and remembers it in
' curFile. ProcessStart then walks that table and sends each row to one of two builders, chosen by
' the first column's caption. A builder either opens a new order or, when the row repeats the
' previous row's order number, adds a line to the order held in New_OrderID. Callers must zero
' sucess and unsucess before ProcessStart, because those counters decide whether the file is moved
' into the DONE subfolder.
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.win.ComponentModel
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormAmzonMain
    ''' <summary>
    ''' Resolved from the application service provider when the form is constructed, and used to
    ''' record a sale entry for each new order.
    ''' </summary>
    Friend __log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    ''' <summary>
    ''' The order that detail lines are written to. ClassOrders.NewOrder sets it when a row opens an
    ''' order, and both line methods read it for that row and every following row with the same
    ''' number. A rejected duplicate clears it.
    ''' </summary>
    Private New_OrderID As String
    ''' <summary>
    ''' Pattern of characters stripped from an order number: everything except ASCII letters,
    ''' digits, CJK characters in U+4E00–U+9FA5 and . - ( ) { } [ ] &lt; &gt; @ # $ % * / \. For
    ''' example, "402-123 456" becomes "402-123456" because the space is removed.
    ''' </summary>
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    ''' <summary>
    ''' Produced by ModuleMain.新参考号 once per ProcessStart call and written into the note of every
    ''' order created in that pass.
    ''' </summary>
    Dim 批次 As String
    Dim Table As DataTable
    ''' <summary>
    ''' Column count of the loaded table. The builders join this many cells with "|" to keep a raw
    ''' copy of each row.
    ''' </summary>
    Dim ColumnsTotal As Integer

    ''' <summary>
    ''' Per-file tallies that callers zero before ProcessStart. Any value of unsucess above zero
    ''' keeps the file out of DONE and leaves the generate button enabled.
    ''' </summary>
    Dim sucess As Integer
    Dim unsucess As Integer
    ''' <summary>
    ''' Full path of the last file accepted by uploadfile1. ProcessStart moves this file, and the
    ''' builders record its DONE path.
    ''' </summary>
    Dim curFile As String = ""
    ''' <summary>
    ''' True during a folder run, so that ProcessStart skips its per-file message box.
    ''' </summary>
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' When set, a folder run minimizes the form and reports completion in the title bar instead of
    ''' in a message box.
    ''' </summary>
    Friend isSilent As Boolean = False
    ''' <summary>
    ''' Cleaned order number of the last row that opened an order. It is not reset between files or
    ''' runs, so a row whose number equals it is appended to New_OrderID instead of being checked
    ''' and created anew.
    ''' </summary>
    Dim ExUKEY1 As String = ""
    ''' <summary>
    ''' Fetched from WebPost once when the form is constructed. The line methods divide GBP amounts
    ''' by it, and the rate menu item refreshes it.
    ''' </summary>
    Dim GBP2EUR As Double = WebPost.GetCurrency("GBP")
    ''' <summary>
    ''' The HiDpi adjustment runs after InitializeComponent because it walks controls that exist
    ''' only once the designer code has created them.
    ''' </summary>
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何 初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Passes whatever TextBox1 holds to the shell, so a path or URL opens in its
            ' associated program; any failure is shown as a message.
            Process.Start(TextBox1.Text)
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Protected Sub _Log(i As String)
        ' Inserting at index 0 keeps the newest entry at the top.
        ListBoxLog.Items.Insert(0, i)

    End Sub
    Protected Sub LogErr(i As String)
        ' The error list is hidden at the start of each ProcessStart and shown again by the first
        ' error logged.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    ''' <summary>
    ''' Runs one import pass over the loaded table. The caller must first zero the counters and load
    ''' ClassFiles.Session_tbOrderBatch; if the table is Nothing, the first access throws to the
    ''' caller.
    ''' </summary>
    Protected Sub ProcessStart()
        ListBoxError.Visible = False
        Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)

        Table = ClassFiles.Session_tbOrderBatch.Tables(0)
        ColumnsTotal = ClassFiles.Session_tbOrderBatch.Tables(0).Columns.Count
        ' The caption of the first column chooses the builder for the whole table.
        ' "amazon-order-id" sends every row to 生成一张单据EsAmazon, and any other caption sends every
        ' row to 生成一张单据EsAmazon自发货.
        Dim key1 As String = ClassFiles.Session_tbOrderBatch.Tables(0).Columns(0).Caption
        批次 = ModuleMain.新参考号("")
        For Each row As DataRow In Table.Rows
            If key1 = "amazon-order-id" Then
                _Log("amazon 发货")
                生成一张单据EsAmazon(row)
            Else
                _Log("自发货")
                生成一张单据EsAmazon自发货(row)
            End If
        Next
        ' The failure part of the summary appears only when unsucess is above zero.
        MessageOrder1.Text = "【成功导入单据" & sucess & "】 " & If(unsucess > 0, " 【注意，导入失败单据：" & unsucess & "】，以下为失败的数据，可将失败单据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        ' In a folder run the box is skipped, so later files are processed without waiting for the
        ' user.
        If Not isBatch Then
            ModuleMain.ShowMessage(MessageOrder1.Text)
        End If
        Button生成单据.Enabled = False
        ' Only an error-free file is moved. Rows skipped for their status do not raise unsucess,
        ' so they do not block the move.
        If unsucess = 0 Then
            Try
                If Not IO.Directory.Exists(My.MySettings.Default.AmazonDir & "\DONE") Then
                    IO.Directory.CreateDirectory(My.MySettings.Default.AmazonDir & "\DONE")
                End If
                ' When a file with the same name is already in DONE, a time stamp is added to the
                ' moved file's name so both are kept.
                Dim doneFile As String = My.MySettings.Default.AmazonDir & "\DONE\" & IO.Path.GetFileName(curFile)
                If IO.File.Exists(doneFile) Then doneFile = My.MySettings.Default.AmazonDir & "\DONE\" & IO.Path.GetFileNameWithoutExtension(curFile) & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & IO.Path.GetExtension(curFile)
                IO.File.Move(curFile, doneFile)
            Catch ex As Exception
                MessageOrder1.Text = "移动文件到完成文件夹出错," & ex.Message
                LogErr(MessageOrder1.Text)
            End Try
        End If
        ' The button stays enabled only when some rows failed, so the same table can be run again;
        ' after an error-free pass it is disabled.
        Button生成单据.Enabled = (unsucess > 0)
    End Sub

    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        Try

            ' A stored folder is applied only if it still exists. Picking a file saves its folder
            ' back to the settings, which also makes it the folder that 全自动导入 scans.
            If IO.Directory.Exists(My.MySettings.Default.AmazonDir) Then
                OpenFileDialogIMG.InitialDirectory = My.MySettings.Default.AmazonDir
            End If
            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                My.MySettings.Default.AmazonDir = IO.Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                My.MySettings.Default.Save()
                uploadfile1(OpenFileDialogIMG.FileName)
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            ' Any exception from the dialog or from uploadfile1 ends up here; the language of the
            ' message follows the Language setting.
            If My.MySettings.Default.Language = "es-ES" Then
                MsgBox("Formato err")
            Else

                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
    End Sub

    Public Sub uploadfile1(photoName1 As String)
        Button生成单据.Enabled = False
        ' Clearing the session table first means any failed load below leaves it Nothing, which
        ' getNewOrdersFX checks to skip the file.
        ClassFiles.Session_tbOrderBatch = Nothing
        If (photoName1.Length = 0) Then

            uptypeExcel.Text = If(My.MySettings.Default.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")
            Exit Sub
        End If
        '////判断文件格式
        '////截取文件后缀名
        Dim m1 As Integer = photoName1.LastIndexOf(".")
        ' The extension is taken from the last dot. For example, "C:\in\report.v2.TXT" gives
        ' ".TXT", which is lowered to ".txt". A path with no dot gives -1, and Substring then
        ' throws.
        Dim filetype As String = photoName1.Substring(m1)
        filetype = filetype.ToLower()

        If (filetype <> ".xlsx" AndAlso filetype <> ".xls" AndAlso filetype <> ".csv" AndAlso filetype <> ".txt") Then
            uptypeExcel.Text = If(My.MySettings.Default.Language = "es-ES", "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp.Su formato de archivo es:" & filetype, "文件格式不正确!只能传excel格式文件。您的文件格式为：" & filetype)
            _Log(uptypeExcel.Text)
            Exit Sub
        End If
        Dim fn As String = photoName1
        ' curFile is set only for files that pass the extension check.
        curFile = photoName1
        If filetype = ".csv" OrElse filetype = ".txt" Then


            Try

                ' CSV and text files are read by ClassFiles.ReadFile. The grid shows the first
                ' table, and a non-empty Session_lastErrMsg is logged afterwards even when the
                ' read succeeded.
                ClassFiles.Session_tbOrderBatch = ClassFiles.ReadFile(fn, False)
                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception

                uptypeExcel.Text = ("系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message)
                LogErr(uptypeExcel.Text)
            End Try
            If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                LogErr("错误：" & ClassFiles.Session_lastErrMsg)
            End If
        Else

            ' For Excel files the sheet list is fetched first. A missing or empty list ends the
            ' load and leaves the session table Nothing.
            Dim sheetlist As ArrayList = ClassFiles.ExcelSheetName(fn, False)
            If sheetlist Is Nothing OrElse sheetlist.Count = 0 Then
                uptypeExcel.Text = ("系统异常导入文件格式错误/ 文件不能识别 / 数据为空。")
                LogErr(uptypeExcel.Text)
                If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                    LogErr("错误：" & ClassFiles.Session_lastErrMsg)
                End If
                Exit Sub
            End If
            Try
                TabPage1.Text = ("数据")


                ' Only Tables(0) of the result is bound and later processed.
                ClassFiles.Session_tbOrderBatch = ClassFiles.ExcelDataSource(fn, sheetlist, False)
                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = ("系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message)
                LogErr(uptypeExcel.Text)
            End Try
        End If
    End Sub

    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click
        ' The counters and working table are zeroed before each manual run, so the move decision
        ' in ProcessStart reflects only this pass.
        Table = New DataTable
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0
        ProcessStart()


    End Sub


    ''' <summary>
    ''' Creates ClassFiles.Session_tbScratchCard when it is Nothing and adds its nine columns only
    ''' while it has none, so repeated calls leave an existing schema unchanged. serialNumber is
    ''' Int32, and every other column is a string.
    ''' </summary>
    Private Sub InitGVFrontendTypeSetting()
        If ClassFiles.Session_tbScratchCard Is Nothing Then ClassFiles.Session_tbScratchCard = New DataTable

        If ClassFiles.Session_tbScratchCard.Columns.Count = 0 Then

            Dim col As New DataColumn
            col.DataType = Type.GetType("System.Int32")
            col.ColumnName = "serialNumber"

            Dim col1 As New DataColumn
            col1.DataType = Type.GetType("System.String")
            col1.ColumnName = "UserCode"

            Dim col2 As New DataColumn
            col2.DataType = Type.GetType("System.String")
            col2.ColumnName = "BarCode"

            Dim col3 As New DataColumn
            col3.DataType = Type.GetType("System.String")
            col3.ColumnName = "ProductName"

            Dim col4 As New DataColumn
            col4.DataType = Type.GetType("System.String")
            col4.ColumnName = "PricePurchase"


            Dim col5 As New DataColumn
            col5.DataType = Type.GetType("System.String")
            col5.ColumnName = "UnitPrice"


            Dim col6 As New DataColumn
            col6.DataType = Type.GetType("System.String")
            col6.ColumnName = "QuantityPerUnit2nd"

            Dim col7 As New DataColumn
            col7.DataType = Type.GetType("System.String")
            col7.ColumnName = "QuantityPerUnit"

            Dim col8 As New DataColumn
            col8.DataType = Type.GetType("System.String")
            col8.ColumnName = "Quantity"


            ClassFiles.Session_tbScratchCard.Columns.AddRange(New DataColumn() {col, col1, col2, col3, col4, col5, col6, col7, col8})


        End If


    End Sub

    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        getNewOrdersFX()
    End Sub

    ''' <summary>
    ''' Processes each top-level .xls, .xlsx, .csv and .txt file in AmazonDir in turn. ProcessStart
    ''' moves finished files into the DONE subfolder, which the top-level search does not enter, so
    ''' a later run skips them. Nothing happens when the folder does not exist.
    ''' </summary>
    Friend Sub getNewOrdersFX()


        If IO.Directory.Exists(My.MySettings.Default.AmazonDir) Then


            Try
                If isSilent Then
                    WindowState = FormWindowState.Minimized
                End If
                ' getNewOrdersingBoson is set for the length of the run. It is cleared on the
                ' error path, after the loop and when the form closes.
                getNewOrdersingBoson = True
                ' isBatch suppresses the per-file summary box in ProcessStart.
                isBatch = True
                Dim ext As String() = {"*.xls", "*.xlsx", "*.csv", "*.txt"}
                Dim fil = My.Computer.FileSystem.GetFiles(My.MySettings.Default.AmazonDir & "\", FileIO.SearchOption.SearchTopLevelOnly, ext)
                Dim i As Integer = 0
                ' A file that fails to load, leaving Session_tbOrderBatch Nothing, is skipped. Any
                ' other exception from a file ends the loop for all remaining files.
                For Each file In fil
                    ' The title bar shows the 1-based number of the file being processed.
                    Text = "Amazon接口:" & (i + 1)
                    i += 1
                    _Log("打开文件" & IO.Path.GetFileName(file))
                    uploadfile1(file)
                    If ClassFiles.Session_tbOrderBatch Is Nothing Then Continue For
                    ' Each file starts with zeroed counters, so failures in one file do not stop
                    ' another file from being moved.
                    Table = New DataTable
                    ColumnsTotal = 0
                    sucess = 0
                    unsucess = 0
                    ProcessStart()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
                ' isBatch is also cleared after the Try block, so later manual imports show the
                ' summary message box.
                isBatch = False
                getNewOrdersingBoson = False
            End Try
            getNewOrdersingBoson = False
            isBatch = False
            If Not isSilent Then
                MsgBox("完成")
            Else
                Text += ". 完成"
            End If

        End If

    End Sub

    Private Sub FormAmzonMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the flag that getNewOrdersFX sets, in case the form closes during a run.
        getNewOrdersingBoson = False
    End Sub


    ''' <summary>
    ''' Returns True and counts a failure when the duplicate box is ticked and an existing order's
    ''' fjson ExUKEY equals the given number; with the box unticked, every number passes. Single
    ''' quotes are doubled before the value goes into the SQL text. Any non-empty result from
    ''' SQL_quiry1 counts as a match and is logged as the existing order's number.
    ''' </summary>
    Private Function 检查重复外部订单号(ExUKEY As String) As Boolean
        If CheckBox重复单据.Checked Then
            Dim sqlstr As String = String.Format("SELECT OrderID FROM  [Orders] where dbo.fn_parsejson(Orders.fjson, N'ExUKEY')='{0}'", ExUKEY.Replace("'", "''"))

            sqlstr = ModuleMain.SQL_quiry1(sqlstr, False, False)
            If sqlstr.Length > 0 Then
                LogErr("账单号 : " & ExUKEY.ToString & " 已经存在!!流水号 " & sqlstr & ". 生成一张单据失败！ ")
                unsucess += 1
                Return True
            End If
        End If
        Return False
    End Function
    '生成一张单据
    Private Sub 生成一张单据EsAmazon(row As DataRow)
        ' Builds an order from one row of a table whose first column is amazon-order-id. Only rows
        ' whose column 14 reads "Shipped" are used; other rows log their column 14 value and are
        ' left uncounted.
        Try

            Dim ExUKEY As Object = row(0)
            If ExUKEY IsNot Nothing AndAlso row(14).ToString = "Shipped" Then
                ' After cleaning, the number is compared with ExUKEY1. A match means an earlier
                ' row already opened this order, so only a detail line is added and the row counts
                ' as a success.
                ExUKEY = Regex.Replace(ExUKEY.ToString, TxtFilterRule, "")
                If ExUKEY.Length = 0 Then
                    LogErr("账单号 NULL!! 生成一张单据失败！ ")
                    unsucess += 1
                    Exit Sub
                End If

                If ExUKEY1 = ExUKEY Then
                    处理商品名称数量单行EsAmazon(row)
                    _Log("附加到当前单据 - ")
                    sucess += 1
                    Return
                End If
                _Log("生成一张单据 - ")


                ' A rejected duplicate clears ExUKEY1 and New_OrderID. A following row with the
                ' same number is therefore checked again and counted as another failure, not
                ' attached.
                If 检查重复外部订单号(ExUKEY.ToString) Then
                    ExUKEY1 = ""
                    Me.New_OrderID = ""
                    Exit Sub
                End If
                ExUKEY1 = ExUKEY
                '新订单信息
                Dim str2 As New Text.StringBuilder()

                ' The note reads columns up to 28 before any order is created. A row with fewer
                ' columns throws here and is counted as a failure without leaving a partial order.
                str2.AppendLine("账单号 " & ExUKEY.ToString)
                str2.AppendLine("账单日期 " & row(2).ToString)
                str2.AppendLine("销售渠道 " & row(6).ToString)
                str2.AppendLine("发货方式 " & row(9).ToString)
                str2.AppendLine("邮编 " & row(27).ToString)
                str2.AppendLine("城市 " & row(25).ToString)

                str2.AppendLine("省份 " & row(26).ToString)
                str2.AppendLine("收货国家 " & row(28).ToString)

                str2.AppendLine("数量+货号 " & row(15).ToString & " x " & row(11).ToString)
                str2.AppendLine("币种 " & row(16).ToString)

                ' Single quotes in the note are replaced with ‘ before it is passed on. The
                ' returned id becomes New_OrderID for this row and the rows that follow.
                Me.New_OrderID = ClassOrders.NewOrder("新网络订单[amazon.es] 账单号 : " & ExUKEY.ToString & "  [批次]" & 批次 & "   " & vbCrLf & str2.ToString.Replace("'", "‘"), "生成网络订单号", "", Nothing)
                _Log("OID : " & New_OrderID)
                _Log("账单号 : " & ExUKEY.ToString)

                _Log("数量+货号 " & row(15).ToString & " x " & row(11).ToString)
                处理商品名称数量单行EsAmazon(row)
                ' The customer is keyed by a VIPID equal to the sales channel in column 6. It is
                ' inserted only if missing, and its CustomerID is read back in the same batch, so
                ' repeated channels reuse one customer.
                Dim sql = String.Format("if not exists (select * from Customers where VIPID=N'{0}') INSERT INTO  Customers " &
                            "(CompanyName,VIPID,TaxType) VALUES (" &
                            "N'{0}',N'{0}',{1});select CustomerID from Customers where VIPID=N'{0}'",
                            row(6).ToString.Replace("'", "‘"),
                            My.MySettings.Default.DefaultTaxType)
                Dim CustomerID As String = ModuleMain.SQL_quiry1(sql, False, False)
                ' The new order then gets its working status and is linked to that customer.
                ModuleMain.SQL_quiry1(String.Format("Update Orders set Status=N'服务中',CustomerID={1} where OrderID={0}", New_OrderID, CustomerID), False, False)
                __log.sale(New_OrderID, "web新网络订单[Amazon][批量]")
                Dim text3 As New System.Text.StringBuilder()
                ' Every column below ColumnsTotal is joined with "|". For example, cells A, B and
                ' C give "A|B|C|".
                For i As Integer = 0 To ColumnsTotal - 1
                    text3.Append(row(i).ToString & "|")
                Next

                ' Existing JSON data for the order is reused when present, so fields set elsewhere
                ' are kept and only the ones below are overwritten.
                Dim ofj As OrdersfJson = MsSQL.GetOrdersfjson(New_OrderID)
                If ofj Is Nothing Then
                    ofj = New OrdersfJson
                End If

                Try
                    ofj.UKEY = ModuleMain.新参考号("C")
                    ofj.STEP = "VIP【生成网络订单】"
                    ofj.SupplierID = 1
                    ofj.ExUKEY = ExUKEY.ToString
                    ofj.ExOID = ExUKEY.ToString
                    ofj.ExTitle = "amazon"
                    ofj.PacketStatus = "收单"
                    ' These reads have their own Try, so a missing column leaves the customer
                    ' fields unset instead of failing the order.
                    Try
                        ofj.cSaleschannel = row(6).ToString
                        ofj.cCurrency = row(16).ToString
                        ofj.cPostcode = row(27).ToString
                        ofj.cCity = row(25).ToString
                        ofj.cCountry = row(28).ToString
                    Catch ex As Exception

                    End Try
                    Try
                        ' Records the path that ProcessStart gives the file when it moves it after
                        ' an error-free pass.
                        ofj.sourceFile = My.MySettings.Default.AmazonDir & "\DONE\" & IO.Path.GetFileName(curFile)
                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try
                Dim rowstr As String = text3.ToString.Replace("'", "‘")
                ' The note is flattened to one line by turning each CRLF into "|", and quotes are
                ' replaced as in the order text.
                Dim remak As String = str2.ToString.Replace(vbCrLf, "|").Replace("'", "‘")
                ofj.Remark = remak
                ofj.row = rowstr
                MsSQL.SetOrdersfjson(ofj, New_OrderID)
                ' A failure inside the line method raises unsucess, but the row still counts here
                ' too, so one row can raise both counters.
                sucess += 1

            ElseIf ExUKEY IsNot Nothing Then
                LogErr("账单号 : " & ExUKEY & "  " & row(14).ToString & " : O列不是 [已发货 Shipped] 生成一张单据失败！ ")
            Else
                LogErr("账单号NULL!!  生成一张单据失败！ ")
            End If

        Catch ex As Exception
            ' Any other exception, such as one from a database call, counts the row as failed; by
            ' then the order may already exist.
            LogErr(" 生成一张单据失败！ " & ex.Message)
            unsucess += 1
        End Try


    End Sub


    ''' <summary>
    ''' Builds an order from one row of a table whose first column has any caption other than
    ''' amazon-order-id. A row is used when column 3 is non-empty. The flow matches 生成一张单据EsAmazon,
    ''' except that the sales channel and customer are always "Amazon.es", the name, street and
    ''' phone columns go into the note, and ShipFromMe is set.
    ''' </summary>
    Private Sub 生成一张单据EsAmazon自发货(row As DataRow)
        Try

            Dim ExUKEY As Object = row(0)
            If ExUKEY IsNot Nothing AndAlso row(3).ToString.Length > 0 Then
                ExUKEY = Regex.Replace(ExUKEY.ToString, TxtFilterRule, "")
                If ExUKEY.Length = 0 Then
                    LogErr("自发货账单号 NULL!! 生成一张自发货单据失败！ ")
                    unsucess += 1
                    Exit Sub
                End If

                ' Same attach rule as the other builder: a number equal to ExUKEY1 only adds a
                ' line to New_OrderID.
                If ExUKEY1 = ExUKEY Then
                    处理商品名称数量单行EsAmazon自发货(row)
                    _Log("附加到自发货当前单据 - ")
                    sucess += 1
                    Return
                End If
                _Log("生成一张自发货单据 - ")


                If 检查重复外部订单号(ExUKEY.ToString) Then
                    ExUKEY1 = ""
                    Me.New_OrderID = ""
                    Exit Sub
                End If
                ExUKEY1 = ExUKEY
                '新订单信息
                Dim str2 As New Text.StringBuilder()


                ' The note reads up to column 29 before the order is created. The line method
                ' later reads columns 32 and 34 outside its Try, so a row of 30 to 34 columns
                ' fails only after the order has been written.
                str2.AppendLine("账单号 " & ExUKEY.ToString)
                str2.AppendLine("账单日期 " & row(3).ToString)
                str2.AppendLine("销售渠道 Amazon.es")
                str2.AppendLine("自发货 [是]")
                str2.AppendLine("发货方式 " & row(6).ToString)
                str2.AppendLine("联系方式 " & row(4).ToString)
                str2.AppendLine("姓名 " & row(21).ToString)
                str2.AppendLine("街道 " & row(22).ToString)
                str2.AppendLine("街道2 " & row(23).ToString)
                str2.AppendLine("邮编 " & row(27).ToString)
                str2.AppendLine("城市 " & row(25).ToString)

                str2.AppendLine("省份 " & row(26).ToString)
                str2.AppendLine("收货国家 " & row(28).ToString)
                Dim 电话 = row(29).ToString
                str2.AppendLine("电话 " & 电话)
                str2.AppendLine("数量+货号 " & row(11).ToString & " x " & row(8).ToString)
                str2.AppendLine("币种 " & row(12).ToString)

                Me.New_OrderID = ClassOrders.NewOrder("新网络订单[amazon.es] 账单号 : " & ExUKEY.ToString & "  [批次]" & 批次 & "   " & vbCrLf & str2.ToString.Replace("'", "‘"), "生成网络订单号", "", Nothing)
                _Log("OID : " & New_OrderID)
                _Log("账单号 : " & ExUKEY.ToString)

                _Log("数量+货号 " & row(11).ToString & " x " & row(8).ToString)
                处理商品名称数量单行EsAmazon自发货(row)
                ' A single customer with VIPID Amazon.es serves every order created on this path.
                Dim sql = String.Format("if not exists (select * from Customers where VIPID=N'{0}') INSERT INTO  Customers " &
                            "(CompanyName,VIPID,TaxType) VALUES (" &
                            "N'{0}',N'{0}',{1});select CustomerID from Customers where VIPID=N'{0}'",
                            "Amazon.es".ToString,
                            My.MySettings.Default.DefaultTaxType)
                Dim CustomerID As String = ModuleMain.SQL_quiry1(sql, False, False)
                ModuleMain.SQL_quiry1(String.Format("Update Orders set Status=N'服务中',CustomerID={1} where OrderID={0}", New_OrderID, CustomerID), False, False)
                __log.sale(New_OrderID, "web新网络订单[Amazon][批量]")

                Dim text3 As New System.Text.StringBuilder()
                For i As Integer = 0 To ColumnsTotal - 1
                    text3.Append(row(i).ToString & "|")
                Next

                Dim ofj As OrdersfJson = MsSQL.GetOrdersfjson(New_OrderID)
                If ofj Is Nothing Then
                    ofj = New OrdersfJson
                End If

                Try
                    ofj.UKEY = ModuleMain.新参考号("C")
                    ofj.STEP = "VIP【生成网络订单】"
                    ofj.SupplierID = 1
                    ofj.ExUKEY = ExUKEY.ToString
                    ofj.ExOID = ExUKEY.ToString
                    ofj.ExTitle = "amazon"
                    ofj.PacketStatus = "收单"
                    ' ShipFromMe is set only on this path.
                    ofj.ShipFromMe = True
                    Try
                        ofj.cPhone = 电话
                        ofj.cName = row(21).ToString
                        ofj.cSaleschannel = "Amazon.es".ToString
                        ofj.cCurrency = row(12).ToString
                        ofj.cPostcode = row(27).ToString
                        ofj.cCity = row(25).ToString
                        ofj.cCountry = row(28).ToString
                    Catch ex As Exception

                    End Try
                    Try
                        ofj.sourceFile = My.MySettings.Default.AmazonDir & "\DONE\" & IO.Path.GetFileName(curFile)
                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try

                Dim rowstr As String = text3.ToString.Replace("'", "‘")
                Dim remak As String = str2.ToString.Replace(vbCrLf, "|").Replace("'", "‘")
                ofj.Remark = remak
                ofj.row = rowstr
                MsSQL.SetOrdersfjson(ofj, New_OrderID)
                sucess += 1

            ElseIf ExUKEY IsNot Nothing Then
                ' Rows with an empty column 3 are logged without counting as failures.
                LogErr("自发货账单号 : " & ExUKEY & "  " & row(3).ToString & " : D列不是[已付款] 生成一张单据失败！ ")
            Else
                LogErr("自发货账单号NULL  生成一张单据失败！ ")
            End If

        Catch ex As Exception
            LogErr(" 生成一张单据失败！ " & ex.Message)
            unsucess += 1
        End Try


    End Sub

    ''' <summary>
    ''' Adds one detail line to New_OrderID from an amazon-order-id row. The amount in 朝鲜 is (column
    ''' 17 + column 19 − column 23 − column 24) / column 15. For example, 30, 5, 2 and an empty cell
    ''' over 3 give (30 + 5 − 2 − 0) / 3 = 11. Column 11 is passed as the second argument, and
    ''' column 10 as the name text.
    ''' </summary>
    Private Sub 处理商品名称数量单行EsAmazon(row As DataRow)


        Dim BarCode As String = row(15).ToString
        Dim ProductName As String = row(10).ToString
        Dim UnitPrice As String = row(11).ToString
        Dim Quantity As String = row(17).ToString
        Dim PostageCost As String = row(19).ToString
        Dim PromotionDiscount As String = row(23).ToString

        Dim GiftWrapCost As String = row(24).ToString
        Dim 朝鲜 = 0.0
        Dim cur = row(16).ToString
        ' A non-numeric Quantity or BarCode makes CDbl throw. The Catch then logs the line and
        ' counts a failure, and the order itself is still completed.
        Try

            ' Only these three are guarded; a non-numeric value is replaced with 0, which CDbl
            ' then reads back.
            If Not IsNumeric(PostageCost) Then PostageCost = 0
            If Not IsNumeric(PromotionDiscount) Then PromotionDiscount = 0
            If Not IsNumeric(GiftWrapCost) Then GiftWrapCost = 0


            朝鲜 = (CDbl(Quantity) + CDbl(PostageCost) - CDbl(PromotionDiscount) - CDbl(GiftWrapCost)) / CDbl(BarCode)
            ' With GBP conversion enabled and column 16 equal to "GBP", the original amount is
            ' appended to the name text and the amount becomes amount / GBP2EUR, rounded to two
            ' places by FormatNumber and converted back to Double. For example, 11 at a rate of
            ' 1.1 becomes 10, and the name ends in " (11 GBP)".
            If My.MySettings.Default.AmazonOrderGBP2EUR AndAlso row(16).ToString = "GBP" Then
                ProductName &= " (" & 朝鲜 & " GBP)"
                朝鲜 = FormatNumber(朝鲜 / GBP2EUR, 2)


            End If
            ' New_OrderID must already hold the order opened by the first row with this number,
            ' because this call writes the line against it.
            DORVOLIO.vb.OrdersOld.SaveDetailsII(New_OrderID, UnitPrice, BarCode, 0, 0, 0, True, 朝鲜, "", "", ProductName, "", "", False, False, False, "", "", "")

        Catch ex As Exception
            LogErr(" 生成一张单据失败！ " & ex.Message)
            unsucess += 1
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of the previous method for the other table layout. Here the amount is (column 13
    ''' + column 15 + column 32 + column 34) / column 11, with the last three taken as 0 when
    ''' non-numeric. For example, 20, 4, an empty cell and 1 over 2 give (20 + 4 + 0 + 1) / 2 =
    ''' 12.5. Column 8 is the second argument, column 10 carries the GBP note, and column 12 decides
    ''' the currency. The reads come before the Try, so a short row throws to the caller.
    ''' </summary>
    Private Sub 处理商品名称数量单行EsAmazon自发货(row As DataRow)


        Dim BarCode As String = row(11).ToString
        Dim ProductName As String = row(8).ToString
        Dim UnitPrice As String = row(10).ToString
        Dim Quantity As String = row(13).ToString
        Dim PostageCost As String = row(15).ToString
        Dim PromotionDiscount As String = row(32).ToString

        Dim GiftWrapCost As String = row(34).ToString
        Dim 朝鲜 = 0.0

        Try

            If Not IsNumeric(PostageCost) Then PostageCost = 0
            If Not IsNumeric(PromotionDiscount) Then PromotionDiscount = 0
            If Not IsNumeric(GiftWrapCost) Then GiftWrapCost = 0


            朝鲜 = (CDbl(Quantity) + CDbl(PostageCost) + CDbl(PromotionDiscount) + CDbl(GiftWrapCost)) / CDbl(BarCode)
            If My.MySettings.Default.AmazonOrderGBP2EUR AndAlso row(12).ToString = "GBP" Then
                UnitPrice &= " (" & 朝鲜 & " GBP)"
                朝鲜 = FormatNumber(朝鲜 / GBP2EUR, 2)


            End If
            DORVOLIO.vb.OrdersOld.SaveDetailsII(New_OrderID, ProductName, BarCode, 0, 0, 0, True, 朝鲜, "", "", UnitPrice, "", "", False, False, False, "", "", "")

        Catch ex As Exception
            LogErr(" 生成一张单据失败！ " & ex.Message)
            unsucess += 1
        End Try

    End Sub

    Private Sub FormAmzonMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The rate appears in the menu only when GBP conversion is enabled; the rate itself is
        ' fetched regardless when the form is built.
        If My.MySettings.Default.AmazonOrderGBP2EUR Then

            获取汇率ToolStripMenuItem.Text = "汇率:" & GBP2EUR
        End If
    End Sub

    Private Sub GridView1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles GridView1.DataBindingComplete
        ' The tab caption shows the bound row count after each binding.
        TabPage1.Text = "数据" & GridView1.RowCount
    End Sub


    Private Sub 获取汇率ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 获取汇率ToolStripMenuItem.Click

        ' Refreshes the rate that later line conversions in this form divide by.
        GBP2EUR = WebPost.GetCurrency("GBP")
        获取汇率ToolStripMenuItem.Text = "汇率:" & GBP2EUR
        MsgBox(GBP2EUR)

    End Sub

    Dim res1
    ''' <summary>
    ''' Loads a text file straight into the grid and TextBox1 through ClassFiles.loadTxt2DGV and
    ''' keeps its result in res1. It does not touch Session_tbOrderBatch, so the generate button
    ''' still works on the table that uploadfile1 loaded.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            If IO.Directory.Exists(My.MySettings.Default.AmazonDir) Then
                OpenFileDialogIMG.InitialDirectory = My.MySettings.Default.AmazonDir
            End If
            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                My.MySettings.Default.AmazonDir = IO.Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                Dim path1 As String = OpenFileDialogIMG.FileName
                My.MySettings.Default.Save()
                res1 = ClassFiles.loadTxt2DGV(path1, GridView1, TextBox1, "")
                Text = "行数：" & GridView1.RowCount
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception


            MsgBox("文件不存在或者格式不能识别" & ex.Message)

        End Try
    End Sub
End Class
End Namespace
