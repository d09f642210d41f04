' Imports rows from a spreadsheet or delimited text file and turns them into sales orders, either
' for one file the user picks or for every matching file in the configured cus01 folder.
' uploadfile1 loads the file into Session_tbOrderBatch and shows its first table in the grid.
' ProcessStart then walks that table row by row through 生成一张单据Escus01, which opens a new order
' when the bill number changes and adds a line item through 处理商品名称数量单行Escus01. Form fields carry
' state between these calls: the current order ID, the last bill number, the bill date, the batch
' reference and the success and failure counters, which callers reset before each ProcessStart. A
' file whose rows all succeed is moved to the DONE subfolder.
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.ClassFiles
Namespace tienda_Sql
Public Class FormCusU8Main
    ''' <summary>
    ''' Resolved from the application's service provider when the form is built; used to record a
    ''' sale entry for each new order.
    ''' </summary>
    Friend __log As DORVOLIO.Services.POSLogService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()

    Dim New_OrderID As String
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    ''' <summary>
    ''' Batch reference shared by every order created in one ProcessStart run, so that the orders
    ''' from one file can be grouped.
    ''' </summary>
    Dim 批次 As String
    Dim Table As DataTable
    ''' <summary>
    ''' Column count of the loaded table; it sets how many cells are joined into the raw row text
    ''' stored with each new order.
    ''' </summary>
    Dim ColumnsTotal As Integer
    Dim sucess As Integer
    Dim unsucess As Integer
    ''' <summary>
    ''' Path of the last file passed to uploadfile1; ProcessStart moves this file, and new orders
    ''' record its DONE location.
    ''' </summary>
    Dim curFile As String = ""
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' Set by the caller; when True, getNewOrdersFX minimizes the form and writes its completion
    ''' note in the title bar instead of showing a message box.
    ''' </summary>
    Public isSilent As Boolean = False

    ''' <summary>
    ''' Bill number of the order currently being filled. Consecutive rows with the same filtered
    ''' bill number are added to New_OrderID instead of opening a new order. The value is kept
    ''' between files and runs.
    ''' </summary>
    Dim ExUKEY1 As String = ""
    ''账单日期
    Dim 账单日期 As DateTime = Nothing

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' The text box content is passed unchanged to the shell; any launch failure is only
            ' shown in a message box.
            Process.Start(TextBox1.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' 处理日志信息
    ''' </summary>
    ''' <param name="i"></param>
    Protected Sub _Log(ByVal i As String)
        ' Inserting at index 0 keeps the newest message at the top of the list.
        ListBoxLog.Items.Insert(0, i)
    End Sub

    ''' <summary>
    ''' 处理错误日志信息
    ''' </summary>
    ''' <param name="i"></param>
    Protected Sub LogErr(ByVal i As String)
        ' ProcessStart hides this list at the start of each run, so it reappears only when that
        ' run logs an error.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    ' Run the code that will generate Sales Orders from this Spreadsheet
    Protected Sub ProcessStart()
        ' Counters are not reset here; both callers zero sucess and unsucess before calling, so
        ' the summary covers one file only.
        ListBoxError.Visible = False
        Button生成单据.Enabled = False

        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)
        ' Only the first table of the loaded data set is processed, matching what the grid shows.
        Table = Session_tbOrderBatch.Tables(0)
        ColumnsTotal = Session_tbOrderBatch.Tables(0).Columns.Count
        Dim cus01orderid = Session_tbOrderBatch.Tables(0).Columns(0).Caption
        '如果是临时账单，需要一个统一参考号才能把这批订单归到一起
        批次 = 新参考号("")

        For Each row As DataRow In Table.Rows
            _Log("cus01 发货")
            生成一张单据Escus01(row)
        Next

        ' sucess counts rows that opened or extended an order, not distinct orders; a row whose
        ' line item failed can appear in both counts.
        MessageOrder1.Text = "【成功导入单据" & sucess & "】 " & If(unsucess > 0, " 【注意，导入失败单据：" & unsucess & "】，以下为失败的数据，可将失败单据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        ' In batch mode the per-file message box is skipped so the folder loop runs without user
        ' input.
        If Not isBatch Then
            ShowMessage(MessageOrder1.Text)
        End If

        Button生成单据.Enabled = False
        ' The file leaves the input folder only when no row failed. A file with failures stays
        ' where it is, so a later automatic import will process it again.
        If unsucess = 0 Then

            ''全部导入成功的文件，移动到DONE文件夹，防止重复导单
            Try
                If IO.Directory.Exists(My.Settings.cus01Dir & "\DONE") = False Then
                    IO.Directory.CreateDirectory(My.Settings.cus01Dir & "\DONE")
                End If
                ' If DONE already has a file with this name, a time stamp is added to the moved
                ' file's name so both are kept.
                Dim doneFile As String = My.Settings.cus01Dir & "\DONE\" & IO.Path.GetFileName(curFile)
                If IO.File.Exists(doneFile) Then doneFile = My.Settings.cus01Dir & "\DONE\" & IO.Path.GetFileNameWithoutExtension(curFile) & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & IO.Path.GetExtension(curFile)
                IO.File.Move(curFile, doneFile)
            Catch ex As Exception
                MessageOrder1.Text = "移动文件到完成文件夹出错," & ex.Message
                LogErr(MessageOrder1.Text)
            End Try
        End If
        ' The generate button stays available only after failures, which blocks a second import of
        ' a file that fully succeeded.
        Button生成单据.Enabled = (unsucess > 0)

    End Sub


    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        _Log($"{Now.ToString()}: 打开")
        Try

            ' Opens the dialog in the cus01 folder, and the chosen file's folder becomes that
            ' setting, which is also the folder scanned by the automatic import.
            If IO.Directory.Exists(My.Settings.cus01Dir) Then
                OpenFileDialogIMG.InitialDirectory = My.Settings.cus01Dir
            End If

            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                My.Settings.cus01Dir = IO.Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                My.Settings.Save()
                uploadfile1(OpenFileDialogIMG.FileName)
            End If

            OpenFileDialogIMG.Dispose()

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
        _Log($"{Now.ToString()}: 完成")
    End Sub

    Sub uploadfile1(photoName1 As String)
        Button生成单据.Enabled = False
        ' Cleared first so that callers can treat Nothing after the call as a failed load;
        ' getNewOrdersFX relies on this to skip a file.
        Session_tbOrderBatch = Nothing
        If photoName1.Length = 0 Then

            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")

            Return
        End If
        Dim fn As Integer
        ' The extension is everything from the last dot. A name without a dot gives -1, and
        ' Substring then throws, which the caller's handler must catch.
        fn = photoName1.LastIndexOf(".")


        Dim file_extension As String = photoName1.Substring(fn).ToLower()
        If file_extension <> ".xlsx" AndAlso file_extension <> ".xls" AndAlso file_extension <> ".csv" AndAlso file_extension <> ".txt" Then

            uptypeExcel.Text = If(My.Settings.Language = "es-ES",
            "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp." & "Su formato de archivo es:" & file_extension,
            "文件格式不正确!只能传excel格式文件。您的文件格式为：" & file_extension)
            _Log(uptypeExcel.Text)
            Return

        End If

        Dim filePath As String = ""
        filePath = photoName1

        curFile = photoName1


        If file_extension = ".csv" OrElse file_extension = ".txt" Then
            Try
                ' Text files go through ReadFile; if it throws, Session_tbOrderBatch stays Nothing
                ' and the button stays disabled.
                Session_tbOrderBatch = ReadFile(filePath, False)
                GridView1.DataSource = Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                LogErr(uptypeExcel.Text)
            End Try

            If Session_lastErrMsg IsNot Nothing AndAlso Session_lastErrMsg.ToString().Length > 0 Then
                _Log("错误：" & Session_lastErrMsg)
            End If
        Else
            ' Excel files are read through their sheet names first; an empty or missing list stops
            ' the load before ExcelDataSource is called.
            Dim SheetName_List As ArrayList = ExcelSheetName(filePath, False)
            If SheetName_List Is Nothing OrElse SheetName_List.Count = 0 Then
                uptypeExcel.Text = "系统异常导入文件格式错误/ 文件不能识别 / 数据为空。"
                LogErr(uptypeExcel.Text)
                If Session_lastErrMsg IsNot Nothing AndAlso Session_lastErrMsg.ToString().Length > 0 Then
                    _Log("错误：" & Session_lastErrMsg)
                End If
                Return
            End If
            Try
                ''if 后面要跟文件的时候需要用到
                TabPage1.Text = "数据"
                Session_tbOrderBatch = ExcelDataSource(filePath, SheetName_List, False)

                GridView1.DataSource = Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                LogErr(uptypeExcel.Text)
            End Try
        End If
    End Sub

    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click
        ' Resets the per-run state that ProcessStart accumulates into.
        Table = New DataTable()
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0

        ProcessStart()
    End Sub

    Private Sub InitGVFrontendTypeSetting()

        If Session_tbScratchCard Is Nothing Then
            Session_tbScratchCard = New DataTable()
        End If

        ' The schema is built only when the table has no columns, so repeated calls do not try to
        ' add the same column names again.
        If Session_tbScratchCard.Columns.Count = 0 Then
            ' 创建列
            Dim serialNumber As New DataColumn()
            ' Only serialNumber is numeric; every other column, prices and quantities included, is
            ' held as text.
            serialNumber.DataType = System.Type.[GetType]("System.Int32")
            serialNumber.ColumnName = "serialNumber"


            Dim UserCode As New DataColumn()
            UserCode.DataType = System.Type.[GetType]("System.String")
            UserCode.ColumnName = "UserCode"

            Dim BarCode As New DataColumn()
            BarCode.DataType = System.Type.[GetType]("System.String")
            BarCode.ColumnName = "BarCode"

            Dim ProductName As New DataColumn()
            ProductName.DataType = System.Type.[GetType]("System.String")
            ProductName.ColumnName = "ProductName"

            Dim PricePurchase As New DataColumn()
            PricePurchase.DataType = System.Type.[GetType]("System.String")
            PricePurchase.ColumnName = "PricePurchase"

            Dim UnitPriceNum As New DataColumn()
            UnitPriceNum.DataType = System.Type.[GetType]("System.String")
            UnitPriceNum.ColumnName = "UnitPrice"

            ' This column is named QuantityPerUnit2nd, while 包装2数量 below maps to QuantityPerUnit.
            Dim 包装1数量 As New DataColumn()
            包装1数量.DataType = System.Type.GetType("System.String")
            包装1数量.ColumnName = "QuantityPerUnit2nd"

            Dim 包装2数量 As New DataColumn()
            包装2数量.DataType = System.Type.GetType("System.String")
            包装2数量.ColumnName = "QuantityPerUnit"

            Dim Quantity As New DataColumn()
            Quantity.DataType = System.Type.GetType("System.String")
            Quantity.ColumnName = "Quantity"

            ' 在DataTable中添加列
            Dim column As DataColumn() =
                {serialNumber,
                 UserCode,
                 BarCode,
                 ProductName,
                 PricePurchase,
                 UnitPriceNum,
                 包装1数量,
                 包装2数量,
                 Quantity}
            Session_tbScratchCard.Columns.AddRange(column)
        End If
    End Sub

    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        getNewOrdersFX()
    End Sub

    Sub getNewOrdersFX()
        If IO.Directory.Exists(My.Settings.cus01Dir) Then
            Try
                If isSilent Then
                    WindowState = FormWindowState.Minimized
                End If
                ' Shared flag set for the whole folder scan and cleared after it, on both the
                ' normal and the exception path.
                getNewOrdersingBoson = True
                isBatch = True

                Dim fileFilters As String() = {"*.xls", "*.xlsx", "*.csv", "*.txt"}

                ' Only the top level is searched, so files already moved into DONE are not picked
                ' up again.
                Dim allFiles = My.Computer.FileSystem.GetFiles(My.Settings.cus01Dir & "\", FileIO.SearchOption.SearchTopLevelOnly, fileFilters)
                Dim i As Integer = 0
                ' 遍历文件列表
                For Each fileName As String In allFiles
                    ' The title shows the 1-based position of the file being processed.
                    Me.Text = "cus01接口:" & i + 1
                    i += 1
                    _Log("打开文件" & IO.Path.GetFileName(fileName))

                    uploadfile1(fileName)
                    ' A file that failed to load is skipped without stopping the loop.
                    If Session_tbOrderBatch Is Nothing Then
                        Continue For
                    End If
                    Table = New DataTable()
                    ColumnsTotal = 0
                    sucess = 0
                    unsucess = 0
                    ProcessStart()

                Next

            Catch ex As Exception
                MsgBox(ex.Message)
                isBatch = False
                getNewOrdersingBoson = False
            End Try
            getNewOrdersingBoson = False
            isBatch = False
            If Not isSilent Then

                MsgBox("完成")
            Else
                Me.Text = Me.Text & ". 完成"
            End If
        End If
    End Sub

    Private Sub FormCusU8Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the shared import flag so it is not left set after the form closes.
        getNewOrdersingBoson = False
    End Sub

    ''' <summary>
    ''' 检查外部单号是否已经导入
    ''' </summary>
    ''' <param name="ExUKEY"></param>
    ''' <returns></returns>
    Private Function 检查重复外部订单号(ExUKEY As String) As Boolean

        ' The lookup runs only when CheckBox重复单据 is ticked; when it is not, every bill number is
        ' treated as new.
        If CheckBox重复单据.Checked Then
            Dim cmdText = $"SELECT OrderID FROM  [Orders] where dbo.fn_parsejson(Orders.fjson, N'ExUKEY')='{ExUKEY.Replace("'", "''")}'"
            ' A non-empty result is the OrderID of an existing order whose fjson ExUKEY equals
            ' this bill number.
            cmdText = SQL_quiry1(cmdText, False, False)
            If cmdText.Length > 0 Then
                LogErr("账单号 : " & ExUKEY.ToString() & " 已经存在!!流水号 " & cmdText & ". 生成一张单据失败！ ")
                ' The failure is counted here, so the caller returns without counting it again.
                unsucess += 1
                Return True
            End If

        End If

        Return False
    End Function

    Private Sub 生成一张单据Escus01(row As DataRow)
        Try
            ' Column 0 decides how the row is handled: an empty cell skips the row without
            ' counting it, a date only updates 账单日期 and creates nothing, and any other value
            ' treats the row as order data.
            Dim value_LY_ENS = row(0)

            If value_LY_ENS IsNot Nothing AndAlso value_LY_ENS.ToString().Length = 0 Then

            ElseIf value_LY_ENS IsNot Nothing AndAlso IsDate(value_LY_ENS.ToString()) Then
                账单日期 = CDate(value_LY_ENS.ToString())
            ElseIf value_LY_ENS IsNot Nothing Then

                value_LY_ENS = Regex.Replace(value_LY_ENS.ToString(), TxtFilterRule, "")
                ' The bill number actually used comes from column 1 after filtering with
                ' TxtFilterRule; the filtered column 0 value is replaced.
                value_LY_ENS = Regex.Replace(row(1).ToString(), TxtFilterRule, "")

                ' A bill number made only of filtered characters becomes empty and counts as a
                ' failure.
                If value_LY_ENS.Length = 0 Then
                    LogErr("账单号 NULL!! 生成一张单据失败！ ")
                    unsucess += 1
                Else
                    ' Same bill number as the previous order row, so this row adds a line item to
                    ' New_OrderID. Rows must be grouped by bill number, because any other bill
                    ' number between them starts a new order.
                    If ExUKEY1 = value_LY_ENS Then
                        处理商品名称数量单行Escus01(row)
                        _Log("附加到当前单据 - ")
                        sucess += 1
                    Else
                        _Log("生成一张单据 - ")
                        If 检查重复外部订单号(value_LY_ENS.ToString()) Then
                            ' Clearing both values means later rows with the same bill number also
                            ' fail the match with ExUKEY1, go through the duplicate check again,
                            ' and each counts as a failure.
                            ExUKEY1 = ""
                            New_OrderID = ""
                            Return
                        End If

                        ' Recorded before the order is created, so if a later step throws, the
                        ' following rows with this bill number still attach to New_OrderID.
                        ExUKEY1 = value_LY_ENS
                        Dim Memo As New StringBuilder()
                        Memo.AppendLine("账单号 " & row(1).ToString())
                        Memo.AppendLine("账单日期 " & 账单日期)

                        Memo.AppendLine("姓名 " & row(2).ToString())
                        Memo.AppendLine("电话 " & row(3).ToString())
                        Memo.AppendLine("街道 " & row(5).ToString() & " " & row(6).ToString())
                        Memo.AppendLine("邮编 " & row(9).ToString())
                        Memo.AppendLine("城市 " & row(7).ToString())
                        Memo.AppendLine("省份 " & row(8).ToString())
                        ' The memo copies customer and address fields from columns 1 to 9, plus
                        ' the first item's quantity and code from columns 14 and 13.
                        Memo.AppendLine("数量+货号 " & row(14).ToString() & " x " & row(13).ToString())

                        ' Straight apostrophes in the memo are replaced with ‘ before it is passed
                        ' on.
                        New_OrderID = ClassOrders.NewOrder("新网络订单[cus01.es] 账单号 : " & value_LY_ENS.ToString() & "  [批次]" & 批次 & "   " & vbNewLine & Memo.ToString().Replace("'", "‘") _
                    , "生成网络订单号", "", 账单日期)

                        _Log("OID : " & New_OrderID)
                        _Log("账单号 : " & value_LY_ENS.ToString())
                        _Log("数量+货号 " & row(14).ToString() & " x " & row(13).ToString())

                        处理商品名称数量单行Escus01(row)
                        Dim Email = row(4).ToString().Replace("'", "‘")
                        ' The customer is keyed by the value in column 4. A row is inserted only
                        ' when no customer has that VIPID, and the same batch then selects the
                        ' CustomerID, so existing and new customers both return an ID.
                        Dim Insertsql = $"if not exists (select * from Customers where VIPID=N'{Email}') INSERT INTO  Customers" & _
                        " (CompanyName,VIPID,Address,City ,Region,PostalCode,Phone,TaxNumber,TaxType) VALUES" & _
                        $" (N'{row(2).ToString().Replace("'", "‘")}',N'{Email}',N'{row(5).ToString().Replace("'", "‘") & " " & row(6).ToString().Replace("'", "‘")}',N'{row(7).ToString().Replace("'", "‘")}',N'{row(8).ToString().Replace("'", "‘")}',N'{row(9).ToString().Replace("'", "‘")}',N'{row(3).ToString().Replace("'", "‘")}',N'{""}',{My.Settings.DefaultTaxType});" & _
                        "select CustomerID from Customers where VIPID=N'" & Email & "'"

                        Dim CustomerID As String = SQL_quiry1(Insertsql, False, False)
                        ' Links the order to the customer found above and sets its status; this
                        ' runs after the first line item is saved.
                        SQL_quiry1($"Update Orders set Status=N'服务中',CustomerID={CustomerID} where OrderID={New_OrderID}", False, False)
                        __log.sale(New_OrderID, "web新网络订单[cus01][批量]")

                        Dim sb As New System.Text.StringBuilder()
                        ' Joins the first ColumnsTotal cells with a trailing "|" after each, for
                        ' example "A|B|C|", which is stored as the raw row text.
                        For index1 As Integer = 0 To ColumnsTotal - 1
                            sb.Append(row(index1).ToString() & "|")
                        Next
                        ' Existing fjson data for the order is reused when present; otherwise a
                        ' new model is filled.
                        Dim model = DORVOLIO.vb.MsSQL.GetOrdersfjson(New_OrderID)
                        If model Is Nothing Then
                            model = New DORVOLIO.Models.OrdersfJson()
                        End If
                        Try

                            model.UKEY = 新参考号("C")
                            model.STEP = "VIP【生成网络订单】"
                            model.SupplierID = 1
                            model.ExUKEY = value_LY_ENS.ToString()
                            model.ExOID = value_LY_ENS.ToString()
                            model.ExTitle = "cus01"
                            model.PacketStatus = "收单"

                            Try
                                ' This is the path the file will have only after ProcessStart
                                ' moves it, which happens only when the whole file succeeds.
                                model.sourceFile = My.Settings.cus01Dir & "\DONE\" & IO.Path.GetFileName(curFile)
                            Catch ex1 As Exception

                            End Try
                        Catch ex As Exception

                        End Try

                        Dim row1 = sb.ToString().Replace("'", "‘")
                        ' Line breaks become "|" so the memo fits on one line in the stored
                        ' remark.
                        Dim remark = Memo.ToString().Replace(vbNewLine, "|").Replace("'", "‘")
                        model.Remark = remark
                        model.row = row1
                        DORVOLIO.vb.MsSQL.SetOrdersfjson(model, New_OrderID)

                        ' Reached only after every step above succeeds; any exception goes to the
                        ' outer handler, which counts a failure.
                        sucess += 1
                    End If
                End If

            Else
                LogErr($"账单号NULL!!  生成一张单据失败！ ")
            End If
        Catch ex As Exception
            unsucess += 1
            LogErr(" 生成一张单据失败！ " & ex.Message)
        End Try
    End Sub

    Private Sub 处理商品名称数量单行Escus01(row As DataRow)
        ' Row layout: column 15 quantity, column 14 barcode, column 12 and column 13 item codes,
        ' and column 16 price. A row with fewer columns throws here, and the caller's handler
        ' catches it.
        Dim count = row(15).ToString() ''数量

        ' A non-numeric quantity skips the line silently, without counting a failure.
        If Not IsNumeric(count) Then Return

        Dim id = row(14).ToString()
        Dim id2 = row(12).ToString()
        Dim 内部编码 = row(13).ToString()
        'price
        Dim PRICE = row(16).ToString() ''价格


        Dim num As Double = 0D
        Try
            num = Convert.ToDouble(count)
            ' Adds the line to New_OrderID, so the caller must set New_OrderID before calling. The
            ' two codes are stored together as "column13 | column12", and the price is passed as
            ' text.
            DORVOLIO.vb.OrdersOld.SaveDetailsII(New_OrderID, "0", id, 0, 0, 0, True, num, "", "", 内部编码 & " | " & id2, PRICE, "", False, False, False, "", "", "")
        Catch ex As Exception
            LogErr("条码 : " & id & " 商品明细保存失败！ " & ex.Message)
            ' The failure is counted here, but the caller still increments sucess afterwards.
            unsucess += 1
        End Try
    End Sub

    Private Sub GridView1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles GridView1.DataBindingComplete
        ' The tab title shows the grid's row count after each binding.
        TabPage1.Text = "数据" & GridView1.RowCount()
    End Sub

    Private Sub FormCusU8Main_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
