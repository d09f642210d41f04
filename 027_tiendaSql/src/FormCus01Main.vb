' Imports order rows from Excel, CSV or text files into the Orders database. A file is loaded into
' ClassFiles.Session_tbOrderBatch and shown in the grid, then each row becomes either a new order
' or an extra line of the order currently open. Consecutive rows with the same bill number share
' one order, tracked through ExUKEY1 and New_OrderID, while sucess and unsucess count results and
' are reset before each run. Files are picked one at a time or processed in bulk from the folder
' in My.Settings.cus01Dir. A file whose run has no failures is moved to a DONE subfolder there.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports DORVOLIO
Imports DORVOLIO.vb
Imports System.Text
Imports System.Text.RegularExpressions
Namespace tienda_Sql
Public Class FormCus01Main
#Region "定义变量"
    ''' <summary>
    ''' Order ID that lines are currently added to; it is set when a new bill number starts an order
    ''' and cleared when that bill number is already in the database.
    ''' </summary>
    Dim New_OrderID As String
    '订单过滤规则
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    '批次
    Dim 批次 As String
    '读取导入文件,转为datatable
    Dim Table As DataTable
    'Row列数
    Dim ColumnsTotal As Integer
    '成功单据数
    Dim sucess As Integer
    '失败单据数
    Dim unsucess As Integer
    ''' <summary>
    ''' Path of the file last passed to uploadfile1; ProcessStart moves this file to DONE after a
    ''' run with no failures.
    ''' </summary>
    Dim curFile As String = ""
    ''' <summary>
    ''' True only while getNewOrdersFX runs, so ProcessStart skips its per-file message box.
    ''' </summary>
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' Public so a caller can set it before getNewOrdersFX; it then minimizes the form and reports
    ''' completion in the title bar instead of a message box.
    ''' </summary>
    Public isSilent As Boolean = False
    '账单号
    Dim ExUKEY1 As String = ""
    '账单日期
    Dim 账单日期 As Date = Nothing

#End Region


    ''' <summary>
    ''' Passes the text box content to the shell, which opens it with its associated program; any
    ''' failure is shown rather than thrown.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Process.Start(TextBox1.Text)
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    '日志
    Protected Sub _Log(ByVal i As String)
        ' Inserting at index 0 keeps the newest entry at the top of the list.
        ListBoxLog.Items.Insert(0, i)
    End Sub
    Protected Sub LogErr(ByVal i As String)
        ' The error list is hidden at the start of each run and shown only once something is
        ' logged to it.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    ''' <summary>
    ''' Processes every row of the loaded table in order. Callers must reset the counters first,
    ''' because the summary and the decision to move the file read them afterwards.
    ''' </summary>
    Protected Sub ProcessStart()
        ListBoxError.Visible = False
        Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)
        Table = ClassFiles.Session_tbOrderBatch.Tables(0)
        ColumnsTotal = ClassFiles.Session_tbOrderBatch.Tables(0).Columns.Count
        Dim colName0 = ClassFiles.Session_tbOrderBatch.Tables(0).Columns(0).Caption
        批次 = 新参考号("")
        For Each _Row As DataRow In Table.Rows
            _Log("cus01 发货")
            生成一张单据Escus01(_Row)
        Next
        ' For example, with 5 successes and 2 failures the text reports both numbers and adds the
        ' hint about exporting failed rows; with no failures the hint is left out.
        MessageOrder1.Text = "【成功导入单据" + sucess.ToString + "】 " + If(unsucess > 0, " 【注意，导入失败单据：" + unsucess.ToString + "】，以下为失败的数据，可将失败单据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        If Not isBatch Then
            ShowMessage(MessageOrder1.Text)
        End If
        Button生成单据.Enabled = False
        ' A file with any failed row stays in place, so it is picked up again by the next folder
        ' run.
        If unsucess = 0 Then
            Try
                If My.Computer.FileSystem.DirectoryExists(My.Settings.cus01Dir + "\DONE") = False Then
                    My.Computer.FileSystem.CreateDirectory(My.Settings.cus01Dir + "\DONE")
                End If
                ' If DONE already has a file with this name, a time stamp is added to the moved
                ' file's name so both are kept.
                Dim doneFile As String = My.Settings.cus01Dir + "\DONE\" + Path.GetFileName(curFile)
                If My.Computer.FileSystem.FileExists(doneFile) Then doneFile = My.Settings.cus01Dir + "\DONE\" + Path.GetFileNameWithoutExtension(curFile) + "_" + DateTime.Now.ToString("yyyyMMddHHmmssfff") + Path.GetExtension(curFile)
                My.Computer.FileSystem.MoveFile(curFile, doneFile)
            Catch ex As System.Exception
                MessageOrder1.Text = "移动文件到完成文件夹出错," + ex.Message
                LogErr(MessageOrder1.Text)
            End Try
        End If
        ' The button is re-enabled only when rows failed, so the same loaded table can be run
        ' again.
        Button生成单据.Enabled = (unsucess > 0)
    End Sub
    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        _Log(String.Format("{0}: 打开", Now.ToString))
        Try
            If My.Computer.FileSystem.DirectoryExists(My.Settings.cus01Dir) Then
                OpenFileDialogIMG.InitialDirectory = My.Settings.cus01Dir
            End If
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The chosen folder is saved so that the next dialog and the bulk import both
                ' start there.
                My.Settings.cus01Dir = Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                My.Settings.Save()
                uploadfile1(OpenFileDialogIMG.FileName)
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As System.Exception
            ' Both an exception from the dialog and one from loading the file end up here, with
            ' the message chosen by language setting.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
        _Log(String.Format("{0}: 完成", Now.ToString))
    End Sub
    Sub uploadfile1(ByVal photoName1 As String)
        Button生成单据.Enabled = False
        ' Cleared first so a caller can test for Nothing afterwards and know that loading failed;
        ' getNewOrdersFX relies on this to skip the file.
        ClassFiles.Session_tbOrderBatch = Nothing
        If photoName1.Length = 0 Then
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")
            Return
        End If
        ' The extension is taken from the last dot and lower-cased, so ".XLSX" and ".xlsx" are
        ' both accepted.
        Dim dotnum As Integer = photoName1.LastIndexOf(".")
        Dim name As String = photoName1.Substring(dotnum)
        name = name.ToLower
        If name <> ".xlsx" AndAlso name <> ".xls" AndAlso name <> ".csv" AndAlso name <> ".txt" Then
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp.Su formato de archivo es:" + name, "文件格式不正确!只能传excel格式文件。您的文件格式为：" + name)
            _Log(uptypeExcel.Text)
            Return
        End If
        Dim myfile As String = photoName1
        curFile = photoName1
        ' CSV and text files are read directly; only Excel files go through the sheet-name lookup
        ' below.
        If name = ".csv" OrElse name = ".txt" Then
            Try
                ClassFiles.Session_tbOrderBatch = ClassFiles.ReadFile(myfile, False)
                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As System.Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                LogErr(uptypeExcel.Text)
            End Try
            If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                _Log("错误：" + ClassFiles.Session_lastErrMsg)
            End If

            Return
        End If
        ' An empty or missing sheet list means the workbook could not be opened or has no sheets,
        ' so loading stops before any table is built.
        Dim arrList As ArrayList = ClassFiles.ExcelSheetName(myfile, False)
        If arrList Is Nothing OrElse arrList.Count = 0 Then
            '文件打开失败 或者该文件无数据
            uptypeExcel.Text = "系统异常导入文件格式错误/ 文件不能识别 / 数据为空。"
            LogErr(uptypeExcel.Text)
            If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                _Log("错误：" + ClassFiles.Session_lastErrMsg)
            End If

            Return
        End If

        Try
            TabPage1.Text = "数据"
            ' All sheets found are passed in, but only Tables(0) is displayed and processed later.
            ClassFiles.Session_tbOrderBatch = ClassFiles.ExcelDataSource(myfile, arrList, False)
            GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
            GridView1.Refresh()
            Button生成单据.Enabled = True
        Catch ex As System.Exception
            uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
            LogErr(uptypeExcel.Text)
        End Try
    End Sub
    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click
        ' Resets all per-run state so counts from an earlier run do not carry into this one's
        ' summary.
        Table = New DataTable
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0
        ProcessStart()
    End Sub
    Private Sub InitGVFrontendTypeSetting()
        ' Builds the column layout only once: the table is created if missing, and columns are
        ' added only while it has none, so repeated calls add no duplicate columns.
        If ClassFiles.Session_tbScratchCard Is Nothing Then
            ClassFiles.Session_tbScratchCard = New System.Data.DataTable
        End If
        If ClassFiles.Session_tbScratchCard.Columns.Count = 0 Then
            Dim sN As DataColumn = New Data.DataColumn
            ' serialNumber is the only integer column; the other eight are strings.
            sN.DataType = System.Type.GetType("System.Int32")
            sN.ColumnName = "serialNumber"

            Dim UserCode As DataColumn = New Data.DataColumn
            UserCode.DataType = System.Type.GetType("System.String")
            UserCode.ColumnName = "UserCode"
            Dim BarCode As DataColumn = New Data.DataColumn
            BarCode.DataType = System.Type.GetType("System.String")
            BarCode.ColumnName = "BarCode"
            Dim ProductName As DataColumn = New Data.DataColumn
            ProductName.DataType = System.Type.GetType("System.String")
            ProductName.ColumnName = "ProductName"

            Dim PricePurchase As DataColumn = New Data.DataColumn
            PricePurchase.DataType = System.Type.GetType("System.String")
            PricePurchase.ColumnName = "PricePurchase"

            Dim UnitPrice As DataColumn = New Data.DataColumn
            UnitPrice.DataType = System.Type.GetType("System.String")
            UnitPrice.ColumnName = "UnitPrice"

            Dim QuantityPerUnit2nd As DataColumn = New Data.DataColumn
            QuantityPerUnit2nd.DataType = System.Type.GetType("System.String")
            QuantityPerUnit2nd.ColumnName = "QuantityPerUnit2nd"

            Dim QuantityPerUnit As DataColumn = New Data.DataColumn
            QuantityPerUnit.DataType = System.Type.GetType("System.String")
            QuantityPerUnit.ColumnName = "QuantityPerUnit"

            Dim Quantity As DataColumn = New Data.DataColumn
            Quantity.DataType = System.Type.GetType("System.String")
            Quantity.ColumnName = "Quantity"
            Dim objs() As DataColumn = {sN, UserCode, BarCode, ProductName, PricePurchase, UnitPrice, QuantityPerUnit2nd, QuantityPerUnit, Quantity}
            ClassFiles.Session_tbScratchCard.Columns.AddRange(objs)
        End If
    End Sub

    ''' <summary>
    ''' 根据文件夹生成多张单据
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        getNewOrdersFX()
    End Sub
    Sub getNewOrdersFX()
        ' Without an existing import folder nothing happens, not even the completion message.
        If My.Computer.FileSystem.DirectoryExists(My.Settings.cus01Dir) = False Then
            Return
        End If
        Try
            If isSilent Then
                '静默批量处理界面最小化
                Me.WindowState = FormWindowState.Minimized
            End If

            ' Flag is raised for the length of the run and cleared on every exit path, including
            ' when the form closes.
            getNewOrdersingBoson = True
            isBatch = True
            Dim sfiles As String() = New String() {"*.xls", "*.xlsx", "*.csv", "*.txt"}
            ' Only files directly in the folder are taken, not files in subfolders, so files
            ' already moved to DONE are not imported again.
            Dim files = My.Computer.FileSystem.GetFiles(
My.Settings.cus01Dir + "\", FileIO.SearchOption.SearchTopLevelOnly, sfiles)
            Dim count As Integer = 0
            For Each fls As String In files
                Me.Text = "cus01接口:" + (count + 1).ToString
                count += 1
                _Log("打开文件" + System.IO.Path.GetFileName(fls))
                uploadfile1(fls)
                ' A file that failed to load leaves the session table as Nothing and is skipped
                ' without stopping the loop.
                If ClassFiles.Session_tbOrderBatch Is Nothing Then
                    Continue For
                End If
                Table = New DataTable
                ColumnsTotal = 0
                sucess = 0
                unsucess = 0
                ProcessStart()
            Next
        Catch ex As System.Exception
            MsgBox(ex.Message)
            isBatch = False
            getNewOrdersingBoson = False
        End Try

        getNewOrdersingBoson = False
        isBatch = False
        If isSilent Then
            Me.Text = Me.Text + ". 完成"
        Else
            MsgBox("完成")
        End If

    End Sub
    Private Sub FormCus01Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        getNewOrdersingBoson = False

    End Sub
    Private Function 检查重复外部订单号(ExUKEY As String) As Boolean
        ' The database check runs only when the duplicate checkbox is ticked; otherwise every bill
        ' number counts as new.
        If CheckBox重复单据.Checked Then

            ' Looks up orders whose stored JSON has the same ExUKEY value that the row handler
            ' writes for each new order.
            Dim sql As String = String.Format("SELECT OrderID FROM  [Orders] where dbo.fn_parsejson(Orders.fjson, N'ExUKEY')='{0}'", ExUKEY)
            sql = SQL_quiry1(sql, False, False)
            ' A non-empty result is the existing order ID; the bill is then counted as a failure
            ' and reported with that ID.
            If sql.Length > 0 Then
                LogErr("账单号 : " + ExUKEY.ToString + " 已经存在!!流水号 " + sql + ". 生成一张单据失败！ ")
                unsucess += 1
                Return True
            End If
        End If
        Return False
    End Function
    '账单号|客户姓名|客户电话|客户邮箱|Street|Street2|City|State|Zip Code|订单状态|订单日期|付款日期|物流日期|到货日期|交货日期|完成日期|物流|代码条码|数量|单价|总金额|活动名称Id|商品名称Id|颜色|型号|客户留言
    'OrderID 	域名|网址	账单号	帐单日期	姓名	电话	Street  	Street2  City  	State  	Zip Code  	客户备注	代码条码	数量	描述	单价	购买链接	商品名称Id	活动名称Id  Model_ID	客户Id
    Private Sub 生成一张单据Escus01(ByVal row As DataRow)
        ' Turns one data row into a new order or a line of the current one, and updates the
        ' counters either way.
        Try
            Dim ExUKEY = row(0)
            ' A row whose first cell is empty is skipped without being counted as success or
            ' failure.
            If ExUKEY IsNot Nothing AndAlso ExUKEY.ToString.Length = 0 Then
                Return
            ElseIf ExUKEY IsNot Nothing AndAlso IsDate(ExUKEY.ToString) Then
                账单日期 = CDate(ExUKEY.ToString)
            ElseIf ExUKEY IsNot Nothing Then
                ' 只写文本
                ExUKEY = Regex.Replace(ExUKEY.ToString, TxtFilterRule, "")
                ' The filtered value of the second column replaces the first cell's value, so the
                ' bill number comes from row(1).
                ExUKEY = Regex.Replace(row(1).ToString, TxtFilterRule, "")
                If ExUKEY.Length = 0 Then
                    LogErr("账单号 NULL!! 生成一张单据失败！ ")
                    unsucess += 1
                    Return
                End If
                ' Consecutive rows with the same bill number add a line to the open order, and
                ' each such row also counts as a success.
                If ExUKEY1 = ExUKEY Then
                    '为同一张订单
                    处理商品名称数量单行Escus01(row)
                    _Log("附加到当前单据 - ")
                    sucess += 1
                    Return
                End If
                '新的订单
                _Log("生成一张单据 - ")
                If 检查重复外部订单号(ExUKEY.ToString) Then
                    ' Clearing the current bill means each later row with the same number is
                    ' checked again and counted as another failure.
                    ExUKEY1 = ""
                    New_OrderID = ""
                    Return
                End If
                Dim Customer_ID As String
                ExUKEY1 = ExUKEY
                ' These lines become both the order's description text and, joined with "|", the
                ' Remark stored in its JSON.
                Dim stringBuilder As New StringBuilder()
                '账单号 账单日期 C姓名 D电话 F街道 G街道二 H城市 I省份 J邮编 K客户留言 L订单号
                stringBuilder.AppendLine("账单号 " + row(1).ToString)
                stringBuilder.AppendLine("账单日期 " + CStr(账单日期))
                stringBuilder.AppendLine("姓名 " + row(2).ToString)
                stringBuilder.AppendLine("电话 " + row(3).ToString)
                stringBuilder.AppendLine("街道 " + row(5).ToString + " " + row(6).ToString)
                stringBuilder.AppendLine("邮编 " + row(9).ToString)
                stringBuilder.AppendLine("城市 " + row(7).ToString)
                stringBuilder.AppendLine("省份 " + row(8).ToString)
                stringBuilder.AppendLine("数量+货号 " + row(14).ToString + " x " + row(13).ToString)

                ' Single quotes are replaced with a typographic quote so they cannot end the SQL
                ' string literals the text is placed in.
                New_OrderID = ClassOrders.NewOrder("新网络订单[cus01.es] 账单号 : " + ExUKEY.ToString + "  [批次]" + 批次 + "   " + vbNewLine + stringBuilder.ToString.Replace("'", "‘"), "生成网络订单号", "", 账单日期)
                _Log("OID : " + New_OrderID)
                _Log("账单号 : " + ExUKEY.ToString)
                _Log("数量+货号 " + row(14).ToString + " x " + row(13).ToString)


                处理商品名称数量单行Escus01(row)
                ' Inserts the customer only if no row has this VIPID (column 4), then selects its
                ' CustomerID in the same batch, so existing customers are reused.
                Dim sqlStockQuery12 As String = String.Format("if not exists (select * from Customers where VIPID=N'{0}') INSERT INTO  Customers (CompanyName,VIPID,Address,City ,Region,PostalCode,Phone,TaxNumber,TaxType) VALUES (N'{1}',N'{0}',N'{2}',N'{3}',N'{4}',N'{5}',N'{6}',N'{7}',{8});select CustomerID from Customers where VIPID=N'{0}'",
                                        row(4).ToString.Replace("'", "‘"), row(2).ToString.Replace("'", "‘"), row(5).ToString.Replace("'", "‘") + " " + row(6).ToString.Replace("'", "‘"), row(7).ToString.Replace("'", "‘"), row(8).ToString.Replace("'", "‘"), row(9).ToString.Replace("'", "‘"), row(3).ToString.Replace("'", "‘"), "", My.Settings.DefaultTaxType)
                Customer_ID = SQL_quiry1(sqlStockQuery12, False, False)
                ' The new order is marked as in service and linked to the customer found or
                ' created above.
                SQL_quiry1(String.Format("Update Orders set Status=N'服务中',CustomerID={1} where OrderID={0}", New_OrderID, Customer_ID), False, False)

                Orders.Set_log_sale_local(New_OrderID, "web新网络订单[cus01][批量]", 9999, "")
                '描述1 包含 客户的备注信息。
                Dim stringBuilder1 As New StringBuilder()
                ' Every cell of the row is joined with a trailing "|", for example "A", "B", "C"
                ' becomes "A|B|C|", and stored later under "row".
                For i As Integer = 0 To ColumnsTotal - 1
                    stringBuilder1.Append(row(i).ToString + "|")
                Next

                Dim fjson As String = ""
                Try
                    Dim fjsonobj As JObject = New JObject()
                    ' ExUKEY written here is the value the duplicate check searches for in later
                    ' imports.
                    fjsonobj.Add(New JProperty("UKEY", 新参考号("C")))
                    fjsonobj.Add(New JProperty("STEP", "VIP【生成网络订单】"))
                    fjsonobj.Add(New JProperty("SupplierID", 1))
                    fjsonobj.Add(New JProperty("ExUKEY", ExUKEY.ToString))
                    fjsonobj.Add(New JProperty("ExOID", ExUKEY.ToString))
                    fjsonobj.Add(New JProperty("ExTitle", "cus01"))
                    fjsonobj.Add(New JProperty("PacketStatus", "收单"))
                    Try

                    Catch ex As System.Exception
                    End Try
                    Try
                        ' The path is built from the file's original name before the move, so it
                        ' names where the file is expected to end up.
                        fjsonobj.Add(New JProperty("sourceFile", My.Settings.cus01Dir + "\DONE\" + Path.GetFileName(curFile)))
                    Catch ex As System.Exception
                    End Try
                    fjson = JsonConvert.SerializeObject(fjsonobj).Replace("'", "‘")
                Catch ex As System.Exception
                End Try
                ' If building the JSON failed, fjson is still an empty string and that empty value
                ' is written.
                Dim sqlfjsonStr As String = "update Orders set fjson=N'" + fjson + "' where OrderID=" + New_OrderID
                SQL_quiry1(sqlfjsonStr, False, False)

                Dim OrderDetails_Description1 As String = stringBuilder1.ToString.Replace("'", "‘")
                Dim Remark As String = stringBuilder.ToString.Replace(vbNewLine, "|").Replace("'", "‘")
                Try
                    Dim fjsonobj As JObject = New JObject()
                    fjsonobj.Add(New JProperty("Remark", Remark))
                    fjsonobj.Add(New JProperty("row", OrderDetails_Description1))
                    ' Adds Remark and row to the order's JSON, given a query that reads the
                    ' current fjson and an update statement for the result.
                    FjsonaddII(fjsonobj, "SELECT fjson FROM Orders where  OrderID =" + New_OrderID, " UPDATE Orders SET fjson = N'fjsonnew'  WHERE ([OrderID] = " + New_OrderID + ")", Nothing)
                Catch ex As System.Exception
                End Try
                sucess += 1
            ElseIf ExUKEY IsNot Nothing Then
                LogErr("账单号 : " + ExUKEY + "  " + row(14).ToString + " : O列不是 [已发货 Shipped] 生成一张单据失败！ ")
            Else
                LogErr("账单号NULL!!  生成一张单据失败！ ")
            End If
        Catch ex As System.Exception
            LogErr(" 生成一张单据失败！ " + ex.Message)
        End Try

    End Sub

    Private Sub 处理商品名称数量单行Escus01(ByVal row As DataRow)
        Dim plaformNumber As String

        ' Column 15 is the quantity; a non-numeric value such as a header title makes the row add
        ' no line.
        plaformNumber = row(15).ToString
        If Not IsNumeric(plaformNumber) Then
            '不加载标题
            Return
        End If
        Dim Code As String = row(14).ToString '条码
        Dim OrderDetails_Description As String = row(12).ToString
        Dim Model_Name2 As String = row(16).ToString '型号，额外附件 指定号码。 
        Dim Product_Number As Double = 0

        Try
            ' For example "2" becomes 2.0 and is passed on as "2"; column 13 is put in front of
            ' the description from column 12.
            Product_Number = CDbl(plaformNumber)
            ' The code in column 14 must convert to an integer; anything else throws and is logged
            ' as a failed line.
            Orders.SaveDetailsII(New_OrderID, "0", CInt(Code), 0, 0, 0, True, CStr(Product_Number), "", "", row(13).ToString + " | " + OrderDetails_Description, Model_Name2, "", False)
        Catch ex As System.Exception
            LogErr("条码 : " + Code + " 商品明细保存失败！ " + ex.Message)
            unsucess += 1
        End Try
    End Sub

    Private Sub GridView1_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles GridView1.DataBindingComplete
        ' The tab shows the grid's row count after each binding, for example "数据12".
        TabPage1.Text = "数据" + GridView1.RowCount.ToString
    End Sub

    Private Sub FormCus01Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
