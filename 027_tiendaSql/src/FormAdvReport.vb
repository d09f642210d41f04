' Runs ad hoc SQL sales reports and a category or supplier sales ranking, shows the results in
' grids, and prints or exports them. A JSON menu file becomes one menu item per query, and each
' item keeps its SQL in Tag. Choosing an item stores that SQL in sqlstr0 and hands it to sql_tb.
' Clicking a ranking row stores a product-detail query in sqlstr0 and runs it through 读取数据. Both
' paths replace the "daterange" placeholder with a BETWEEN clause built from UcTwoDates1, can
' splice in the advanced filter held in FormAdvReportsqlstrAdv and FormAdvReportsqlstrAdvWhere,
' and run the result through _state.fsql.Ado. lastIndex records which view was used last, so the
' query button reruns the right one.
Imports System.IO
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Namespace tienda_Sql
Public Class FormAdvReport

    Private ReadOnly prn_string As String
    Private ReadOnly prn_string_head As String = My.Settings.CompanyName
    Private ReadOnly prn_string_head2 As String
    ''' <summary>
    ''' Lets the worker thread started by downloadDatas marshal sql_tb back onto the UI thread
    ''' through Me.Invoke.
    ''' </summary>
    Private Delegate Sub Delegate_sql_tb()
    ''' <summary>
    ''' Final SQL after the filter splice, the date substitution and AdvJSON; it is rebuilt from
    ''' sqlstr0 on every run.
    ''' </summary>
    Friend sqlstr As String = ""
    ''' <summary>
    ''' Query template with a literal "daterange" placeholder. Menu items, the ranking view and grid
    ''' cell clicks set it, and ButtonOrderMonthF reruns it.
    ''' </summary>
    Friend sqlstr0 As String = ""
    Friend sqlstr1 As String = ""
    Friend sqlstr2 As String = ""
    ''' <summary>
    ''' Scratch text for the query after the advanced FROM/WHERE splice.
    ''' </summary>
    Friend sqlstr3 As String = ""
    ''' <summary>
    ''' Description1 from the loaded JSON; it prefixes the form caption as "title : item text".
    ''' </summary>
    Friend title As String = ""
    Friend exitme As Boolean = False

    ''' <summary>
    ''' Both services come from App.serviceProvider when the form is built, and GetRequiredService
    ''' throws if either is not registered. _state.fsql.Ado executes every report query.
    ''' </summary>
    Friend _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()

    ''' <summary>
    ''' Set to 1 by the ranking view and 0 by a JSON menu item, and starts at 0. ButtonOrderMonthF
    ''' uses it to decide what to refresh.
    ''' </summary>
    Private lastIndex As Integer

    ''' <summary>
    ''' Bound as UcTwoDates1's query button. It reruns the last JSON menu query when the ranking
    ''' view was not the last one shown and a query exists, and otherwise refreshes the ranking. On
    ''' first load sqlstr0 is empty, so the ranking runs.
    ''' </summary>
    Friend Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        If (lastIndex <> 1 AndAlso sqlstr0.Length > 0) Then
            sqlstr = sqlstr0
            downloadDatas()
        Else
            类别排行ToolStripMenuItem.PerformClick()
        End If
    End Sub
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    ''' <summary>
    ''' The menu is rebuilt before the query button is pressed, so menu-based queries are available
    ''' at once. CheckBoxAll is forced off when AuthoritysOld.ReportHide is false, which keeps the
    ''' ranking on the table-adapter path.
    ''' </summary>
    Private Sub FormAdvReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UcTwoDates1.Btn查询按钮 = Me.ButtonOrderMonthF
        刷新ToolStripMenuItem.PerformClick()

        If AuthoritysOld.ReportHide Then
            CheckBoxAll.Visible = True
            CheckBoxAll.Checked = My.Settings.OrderReportFillAll
        Else
            CheckBoxAll.Visible = False
            CheckBoxAll.Checked = False
        End If
        ButtonOrderMonthF.PerformClick()
    End Sub
    ''' <summary>
    ''' Adds up the GTotal cell of each row. A row whose value cannot be converted, such as DBNull,
    ''' is skipped silently, and a grid with no rows shows 0.
    ''' </summary>
    Private Sub Total(DataGridView As DataGridView)
        Dim sum As Double
        For Each row In DataGridView.Rows
            Try
                sum += Convert.ToDouble(row.Cells("GTotal").Value)
            Catch ex As Exception
            End Try
        Next
        LabelTotal.Text = FormatNumber_SaleDiamelBits(sum.ToString).ToString
    End Sub
    ''' <summary>
    ''' With the PrnA4 setting on, only a message appears and nothing prints. The form closes in
    ''' both cases.
    ''' </summary>
    Private Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click
        '结账小票机
        If My.Settings.PrnA4 Then

            MsgBox("错误代码 功能目前无法使用")

        Else

            PrnDay()

        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a fixed-width text ticket from the category grid and LabelTotal, then sends it to the
    ''' LPT or the other ticket printer together with the selected date range.
    ''' </summary>
    Private Sub PrnDay()
        Dim PrintError As Boolean = False

        Dim LabelTotalName As String = "Total"
        Dim boolPrnOK As Boolean = True

        Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords '机打宽度

        Dim prnString As String = ""

        Dim padstr As String = ""
        ' A divider line exactly PrnOneLineWords wide; a width of 32 gives 32 dashes.
        padstr = padstr.PadRight(PrnOneLineWords, "-")

        Dim padstr2 As String = ""
        padstr2 = padstr2.PadRight(PrnOneLineWords, "=")

        Try
            Try

                prnString &= "Familia.               Total  " + vbCrLf

                prnString &= padstr & vbCrLf

                Dim fi As Integer
                ' A row that fails to format is skipped, so the ticket still prints with the
                ' remaining rows.
                For fi = 0 To Sales_by_CategoryDataGridView.RowCount - 1
                    Try

                        Dim pName = Convert.ToString(Sales_by_CategoryDataGridView.Rows(fi).Cells("GCategoryName").Value)
                        Dim pTotal = FormatNumber_SaleDiamelBits(Sales_by_CategoryDataGridView.Rows(fi).Cells("GTotal").Value.ToString).ToString

                        ' The columns are 22 characters left-aligned, then the name and the total
                        ' right-aligned in 10 each, for 42 characters in all. PadRight and PadLeft
                        ' never truncate, so a longer value pushes the later columns right.
                        pid = pid.PadRight(22, " ")
                        Dim pName2 = pName.ToString
                        pName2 = pName2.PadLeft(10, " ")
                        pTotal = pTotal.PadLeft(10, " ")
                        prnString &= pid & pName2 & pTotal & vbCrLf

                    Catch ex As Exception

                    End Try
                Next


            Catch ex As Exception
                MsgBox("Ticket Details")

            End Try

            prnString &= padstr & vbCrLf

            Try
                If My.Settings.prnLPT Then
                    Dim labeltot2 = LabelTotalName + "     " + LabelTotal.Text
                    labeltot2 = LabelTotalName + "     " + LabelTotal.Text
                    ' Convert.ToInt32 rounds half of the line width to even: 32 gives 16, and 33
                    ' gives 16.5 rounded to 16. The label is only padded when it is shorter than
                    ' that width.
                    labeltot2 = labeltot2.PadLeft(Convert.ToInt32(PrnOneLineWords / 2), " ")
                    prnString &= ClassPrintTicket.EscNew + labeltot2 + vbCrLf
                Else

                    Dim labeltot2 = LabelTotalName + "     " + LabelTotal.Text
                    labeltot2 = LabelTotalName + "     " + LabelTotal.Text
                    labeltot2 = labeltot2.PadLeft(Convert.ToInt32(PrnOneLineWords / 2), " ")
                    ' Adds ESC|2C and ESC|bC, which in the UnifiedPOS escape convention select
                    ' double-width and bold text for the total line.
                    prnString &= ClassPrintTicket.EscNew & ChrW(27) & "|2C" & ChrW(27) & "|bC" & labeltot2 & vbCrLf
                End If
            Catch ex As Exception
                MsgBox("Ticket Total")
            End Try

            boolPrnOK = True
        Catch ex As Exception
            MsgBox("Ticket Details")
            boolPrnOK = False
        End Try

        ' The printed text is the C.I.F. tax number header, then the body, then the
        ' PrnTicketIvaInclu footer. The start and end dates are passed as date-only values.
        If My.Settings.prnLPT Then
            If boolPrnOK Then FormTicketLPT.PrintTicket("C.I.F.: " & My.Settings.TaxNo & vbCrLf & prnString & My.Settings.PrnTicketIvaInclu & vbCrLf, UcTwoDates1.DateTimePickerMonthF.Value.Date, UcTwoDates1.DateTimePickerMonthF_end.Value.Date, PrintError, 0, "")
        Else
            If boolPrnOK Then FormTicketHead.PrintTicket("C.I.F.: " & My.Settings.TaxNo & vbCrLf & prnString & My.Settings.PrnTicketIvaInclu & vbCrLf, UcTwoDates1.DateTimePickerMonthF.Value.Date, UcTwoDates1.DateTimePickerMonthF_end.Value.Date, PrintError, 0, "")
        End If

    End Sub

    ''' <summary>
    ''' Opens 商品编辑 for the UserCode of the current product row. There is no Try here, so an
    ''' exception is raised if no cell is current.
    ''' </summary>
    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        商品编辑(Order_Top_ProductsDataGridView.Rows(Order_Top_ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode").Value.ToString, Nothing, Nothing, False)

    End Sub
    ''' <summary>
    ''' Runs on the worker thread, but Invoke runs sql_tb synchronously on the UI thread, so the
    ''' query itself executes on the UI thread. Exceptions, such as those raised when the form is
    ''' already disposed, are swallowed.
    ''' </summary>
    Private Sub Start_Delegate_sql_tb()
        Try
            Me.Invoke(New Delegate_sql_tb(AddressOf sql_tb))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the result grid before the query starts, so the user sees the "读取中..." text in place.
    ''' </summary>
    Friend Sub downloadDatas()
        DgvSqlstr.Visible = True
        Dim Thread_sql_tb As New Threading.Thread(AddressOf Start_Delegate_sql_tb) With {
            .IsBackground = True  '设置为后台线程
        }
        Thread_sql_tb.Start() '采用异步的方法启动线程，这样目标才能获取实时的数据
    End Sub

    Friend Sub sql_tb()
        Try
            ' Stops when there is no query at all. Otherwise the template in sqlstr0 takes
            ' priority over any older sqlstr.
            If sqlstr.Length = 0 AndAlso sqlstr0.Length = 0 Then Exit Sub
            If sqlstr0.Length > 0 Then sqlstr = sqlstr0
            ' Keeps the select list before the first "FROM", replaces everything up to the first
            ' "WHERE" with FormAdvReportsqlstrAdv, and then puts the advanced condition first. For
            ' example, "SELECT a FROM T WHERE (x)" with the filter "FROM T2" and the condition
            ' "c=1" becomes "SELECT a  FROM T2 WHERE c=1 and  (x)". The matching is
            ' case-sensitive, and a template without FROM or WHERE makes Substring throw, which
            ' the outer Catch reports in TextBoxMsg. Replace rewrites every occurrence of "WHERE",
            ' not only the first.
            If FormAdvReportsqlstrAdv.Length > 0 Then
                '高级过滤数据
                '分析语句
                Dim temp1 = sqlstr0.Substring(0, sqlstr0.IndexOf("FROM")) & " "
                Dim temp2 = FormAdvReportsqlstrAdv
                Dim temp3 = sqlstr0.Substring(sqlstr0.IndexOf("WHERE"), sqlstr0.Length - sqlstr0.IndexOf("WHERE"))

                Dim temp4 = FormAdvReportsqlstrAdvWhere

                sqlstr3 = temp1 + temp2 + temp3
                sqlstr3 = sqlstr3.Replace("WHERE", vbCrLf & " WHERE " & temp4 & " and ")

                sqlstr = sqlstr3
            End If
            ' GetDates returns the start and end dates, widened by FirstSecond and LastSecond with
            ' the two pickers. The quoted BETWEEN text replaces each lowercase "daterange" in the
            ' query.
            Dim datatime = UcTwoDates1.GetDates()
            Dim monthQ2 As String = "   BETWEEN '" & datatime(0).FirstSecond(DateTimePicker1.Value) & "' AND '" &
        datatime(1).LastSecond(DateTimePicker2.Value) & "'  "
            sqlstr = sqlstr.Replace("daterange", monthQ2)
            全局调试.Log("ADV" & vbCrLf & sqlstr, "", DORVOLIO.Enums.调试级别.一般)
            TextBoxMsg.Text = "读取中..."

            ' DataSource is cleared first because Rows.Clear fails on a bound grid. Any remaining
            ' error is ignored.
            Try
                DgvSqlstr.DataSource = Nothing
                DgvSqlstr.Rows.Clear()
            Catch ex As Exception

            End Try
            ' The query runs on the text returned by AdvJSON, and that is also the text shown in
            ' debug mode.
            sqlstr = AdvJSON(sqlstr, True)
            Dim tb As DataTable = _state.fsql.Ado.ExecuteDataTable(sqlstr)
            DgvSqlstr.DataSource = tb

            TextBoxMsg.Text = "记录行数:" & Me.DgvSqlstr.RowCount
            Cursor = Cursors.Arrow

            ' Header text is translated only after binding, because the columns exist only once
            ' the table is bound.
            multi_leng_str.Trans_DataGridHeaderText(DgvSqlstr, My.Settings.Language, False)

            Dim t成本 As Double
            Dim t利润2 As Double
            Dim T销售额 As Double

            Dim fi As Integer
            For fi = 0 To DgvSqlstr.RowCount - 1
                Try
                    ' Each total depends on its column being present; a missing column leaves that
                    ' total at 0. A row whose value fails to convert is skipped for that column
                    ' alone.
                    If DgvSqlstr.Columns("成本") IsNot Nothing Then
                        If DgvSqlstr.Rows(fi).Cells("成本") IsNot Nothing Then
                            t成本 += Convert.ToDouble(DgvSqlstr.Rows(fi).Cells("成本").Value)
                        End If
                    End If
                Catch ex As Exception

                End Try
                Try
                    ' With the AdvReportED setting on, profit is summed from 利润II when that column
                    ' exists. Otherwise it falls back to 利润.
                    If DgvSqlstr.Columns("利润II") IsNot Nothing AndAlso My.Settings.AdvReportED Then
                        t利润2 += Convert.ToDouble(DgvSqlstr.Rows(fi).Cells("利润II").Value)
                    ElseIf DgvSqlstr.Columns("利润") IsNot Nothing Then
                        t利润2 += Convert.ToDouble(DgvSqlstr.Rows(fi).Cells("利润").Value)
                    End If
                Catch ex As Exception

                End Try
                Try
                    If DgvSqlstr.Columns("销售额") IsNot Nothing Then

                        T销售额 += Convert.ToDouble(DgvSqlstr.Rows(fi).Cells("销售额").Value)

                    End If
                Catch ex As Exception

                End Try

            Next

            LabelTotal.Text = "销售额 : " + FormatNumber_SaleDiamelBits(T销售额.ToString).ToString + "    成本 : " + FormatNumber_SaleDiamelBits(t成本.ToString).ToString + "    " + "利润" + " : " + FormatNumber_SaleDiamelBits(t利润2.ToString).ToString

            ' In debug mode the executed SQL is appended after the row count. On an error, the SQL
            ' replaces the text before the message is added.
            If DEBUGToolStripMenuItem.Checked Then TextBoxMsg.Text += sqlstr
        Catch ex As Exception
            If DEBUGToolStripMenuItem.Checked Then TextBoxMsg.Text = sqlstr
            TextBoxMsg.Text += vbCrLf & vbCrLf & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' First treats the current row as a sales order. If the grid has no OrderID column, the
    ''' exception switches to the purchase form using 进货单号. A locked order is not opened, and
    ''' Load_Order_ID is set only for the Show call and then reset to 0.
    ''' </summary>
    Private Sub 打开单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开单据ToolStripMenuItem.Click
        Try
            FormOrders.Close()

            Load_Order_ID = Convert.ToInt32(DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("OrderID").Value)
            If Not ClassOrders.IsLockOrder(Load_Order_ID) Then FormOrders.Show()

            Load_Order_ID = 0
        Catch ex As Exception

            Try
                FormPurchase.Close()

                Load_Purcharse_ID = Convert.ToInt32(DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("进货单号").Value)
                FormPurchase.Show()
            Catch

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Opens the order log window when the row has an OrderID. Otherwise it opens the purchase log
    ''' window using 进货单号, and if neither column exists nothing happens.
    ''' </summary>
    Private Sub 查看单据操作流程ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看单据操作流程ToolStripMenuItem.Click
        Try
            Load_Order_ID = Convert.ToInt32(DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("OrderID").Value)
            Dim notice As New FormSysLogAll_One_window
            notice.Show()
            notice.Text = notice.Text & "  " & Load_Order_ID
            notice.lOID(Load_Order_ID)
        Catch ex As Exception
            Try
                Load_Order_ID = Convert.ToInt32(DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("进货单号").Value)
                Dim notice As New FormSysLogAll_B_OID
                notice.Show()
                notice.lOID(Load_Order_ID)
            Catch

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Loads FormHistoryProduct for the current row's ProductID. The search text is set before
    ''' FindHistory2 runs, and a grid without a ProductID column does nothing.
    ''' </summary>
    Private Sub 经营历程ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 经营历程ToolStripMenuItem.Click
        Try
            FormHistoryProduct.Show()
            FormHistoryProduct.TextBoxFind.Text = DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("ProductID").Value.ToString
            FormHistoryProduct.updatePID2Usercode = True
            FormHistoryProduct.FindHistory2(Convert.ToInt32(DgvSqlstr.Rows(DgvSqlstr.CurrentCell.RowIndex).Cells("ProductID").Value))
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' When an employee password is set and differs from superPW, the export runs only if the
    ''' password entered matches it. A mismatch or a cancelled dialog produces no file, and any
    ''' error is swallowed.
    ''' </summary>
    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        Try

            If EmployePW.Length > 0 AndAlso EmployePW <> superPW Then
                DialogChgPw.MaskedTextBoxPW.Text = ""
                DialogChgPw.ShowDialog()
                If DialogChgPw.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim t1 = DialogChgPw.MaskedTextBoxPW.Text

                    If t1 <> EmployePW Then
                        Exit Sub
                    End If
                    ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DgvSqlstr, Text & " - " & Now, 1, False, False, False, False, "", Nothing)
                End If

                DialogChgPw.Dispose()
            Else
                ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DgvSqlstr, Text & " - " & Now, 1, False, False, False, False, "", Nothing)

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the dynamic menu. RemoveAt(2) runs Count-2 times, so the first two items are kept;
    ''' with five items, three are removed.
    ''' </summary>
    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        Try
            Dim i = MenuStrip1.Items.Count - 2
            For j = 1 To i
                MenuStrip1.Items.RemoveAt(2)
            Next

            ' rpt.txt under AppTemp is used first. The downloaded .get file is a candidate only
            ' when GetHttpFile does not return "F". AppTemp\rpt.get is the last fallback, used
            ' only when both are missing.
            Dim ff = AppTemp + "\" & AppName + "rpt.txt"
            Dim ff2 As String = ""
            Dim VIP_ID = StaticURL.CheckConfig("916423330")
            ' The AdvReportED setting selects which StaticURL.CheckConfig key is downloaded.
            If My.Settings.AdvReportED Then
                VIP_ID = StaticURL.CheckConfig("916420719")
            End If
            If GetHttpFile(VIP_ID, "rpt") <> "F" Then
                _log.sale(0, $"{PCNameAndUid()}[系统操作] 高级销售排行榜 Load OK", 9999)
                ff2 = AppTemp + "\" & AppName + "rpt.get"
            End If
            If Not File.Exists(ff) Then
                If Not File.Exists(ff2) Then
                    If File.Exists(AppTemp + "\rpt.get") Then ff = AppTemp + "\rpt.get"
                End If
            End If
            If File.Exists(ff) Then
                从json文本生成菜单(My.Computer.FileSystem.ReadAllText(ff), MenuStrip1)
            ElseIf (File.Exists(ff2)) Then

                从json文本生成菜单(My.Computer.FileSystem.ReadAllText(ff2), MenuStrip1)
            End If
            全局调试.Log(MenuStrip1.Height.ToString, "", DORVOLIO.Enums.调试级别.一般)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The outer JSON maps to DensenFunctionBasic, and its fjson field is itself a JSON array such
    ''' as [{"menu":"Name","fun":"SELECT ..."}]. Each element becomes a menu item: "menu" is its
    ''' caption and "fun" is its SQL, kept in Tag. An element missing either key throws through the
    ''' Try/Finally to the caller's Catch, and the items already added stay in the menu.
    ''' </summary>
    Sub 从json文本生成菜单(fjson As String, MenuStrip1 As MenuStrip)
        If Not String.IsNullOrEmpty(fjson) Then
            '读取json
            Dim j = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DensenFunctionBasic)(fjson)
            If j IsNot Nothing Then
                title = j.Description1
                Text = title
                Dim jsonArray As JArray = JsonConvert.DeserializeObject(If(j.fjson, ""))
                If jsonArray IsNot Nothing AndAlso jsonArray.HasValues Then
                    Try
                        For Each jt In jsonArray
                            全局调试.Log(jt("menu").ToString, "", DORVOLIO.Enums.调试级别.一般)
                            Dim menuItem As New ToolStripMenuItem(jt("menu").ToString)
                            menuItem.Tag = jt("fun").ToString
                            Dim _ToolStripMenuItem = menuItem
                            '向menustrip插入付菜单
                            MenuStrip1.Items.Add(_ToolStripMenuItem)
                            '添加事件句柄
                            AddHandler _ToolStripMenuItem.Click, AddressOf toolMenuClick
                        Next
                    Finally
                    End Try
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every JSON menu item shares this handler. Text and Tag are read late-bound from the clicked
    ''' item. The grid view replaces the ranking panel, and an item with an empty Tag changes only
    ''' the caption.
    ''' </summary>
    Private Sub toolMenuClick(sender As Object, e As EventArgs)
        DgvSqlstr.Visible = True
        SplitContainer1.Panel2Collapsed = True
        If title.Length > 0 Then Me.Text = title

        ' This assignment overrides the caption set on the line above, giving "title : item text".
        Text = If(title.Length > 0, title + " : ", "") & sender.text
        sqlstr0 = sender.tag
        If sqlstr0.Length > 0 Then
            lastIndex = 0
            downloadDatas()
        End If
    End Sub
    ''' <summary>
    ''' Reloads the ranking whenever either ranking grid is empty, so changing tabs fills a grid
    ''' that has not been loaded yet.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If Sales_by_CategoryDataGridView.Rows.Count = 0 OrElse Sales_by_SupDataGridView.Rows.Count = 0 Then 类别排行ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Switches to the ranking panel and sets lastIndex to 1. With CheckBoxAll checked, only the
    ''' selected tab is queried, by category for tab 0 and by supplier otherwise. Without it, both
    ''' typed table adapters fill from the date-only picker values. Sales count only orders whose
    ''' Status is N'已结账', with Discount taken as a percentage: price 10, quantity 3 and discount 20
    ''' give 30 × 80 / 100 = 24.
    ''' </summary>
    Private Sub 类别排行ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 类别排行ToolStripMenuItem.Click
        lastIndex = 1
        DgvSqlstr.Visible = False
        SplitContainer1.Panel2Collapsed = False
        If title.Length > 0 Then Me.Text = title
        Text = If(title.Length > 0, title + " : ", "") & sender.text
        Try
            If (CheckBoxAll.Checked) Then

                If TabControl1.SelectedIndex = 0 Then
                    sqlstr0 = "SELECT
    Categories.CategoryID,
    Categories.CategoryName,
    SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100 ) AS ProductSales
FROM Orders INNER JOIN
                 [Order Details] ON Orders.OrderID = [Order Details].OrderID INNER JOIN
                 Products ON [Order Details].ProductID = Products.ProductID INNER JOIN
                 Categories ON Products.CategoryID = Categories.CategoryID
WHERE    (Orders.OrderDate daterange) and (Orders.Status = N'已结账')
GROUP BY Categories.CategoryID, Categories.CategoryName, Orders.Status
ORDER BY Categories.CategoryName"
                    Dim dt = 读取数据()
                    Sales_by_CategoryDataGridView.DataSource = dt
                Else
                    sqlstr0 = "SELECT
Suppliers.SupplierID,
Suppliers.CompanyName,
SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount ) / 100) AS ProductSales
FROM       Orders INNER JOIN
                 [Order Details] ON Orders.OrderID = [Order Details].OrderID INNER JOIN
                 Products ON [Order Details].ProductID = Products.ProductID INNER JOIN
                 Suppliers ON Products.SupplierID = Suppliers.SupplierID
WHERE    (Orders.OrderDate daterange) and (Orders.Status = N'已结账')
GROUP BY Suppliers.SupplierID, Suppliers.CompanyName, Orders.Status
ORDER BY Suppliers.CompanyName"
                    Dim dt = 读取数据()
                    Sales_by_SupDataGridView.DataSource = dt
                End If
            Else
                Me.Sales_by_CategoryTableAdapter.FillByFac(Me.JalvitiaDataSet.Sales_by_Category, UcTwoDates1.DateTimePickerMonthF.Value.Date, UcTwoDates1.DateTimePickerMonthF_end.Value.Date)
                Me.Sales_by_SuppliersTableAdapter.FillByFac(Me.JalvitiaDataSet.Sales_by_Suppliers, UcTwoDates1.DateTimePickerMonthF.Value.Date, UcTwoDates1.DateTimePickerMonthF_end.Value.Date)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs the same splice, date substitution, logging and AdvJSON pipeline as sql_tb, but
    ''' synchronously, and returns the table to the caller for binding. Errors propagate to the
    ''' caller's Catch.
    ''' </summary>
    Private Function 读取数据() As DataTable
        sqlstr = sqlstr0

        If FormAdvReportsqlstrAdv.Length > 0 Then
            '高级过滤数据
            '分析语句
            Dim temp1 = sqlstr0.Substring(0, sqlstr0.IndexOf("FROM")) & " "
            Dim temp2 = FormAdvReportsqlstrAdv
            Dim temp3 = sqlstr0.Substring(sqlstr0.IndexOf("WHERE"), sqlstr0.Length - sqlstr0.IndexOf("WHERE"))

            Dim temp4 = FormAdvReportsqlstrAdvWhere

            sqlstr3 = temp1 + temp2 + temp3
            sqlstr3 = sqlstr3.Replace("WHERE", vbCrLf & " WHERE " & temp4 & " and ")

            sqlstr = sqlstr3
        End If
        Dim datatime = UcTwoDates1.GetDates()
        Dim monthQ2 As String = "   BETWEEN '" & datatime(0).FirstSecond(DateTimePicker1.Value) & "' AND '" &
    datatime(1).LastSecond(DateTimePicker2.Value) & "'  "
        sqlstr = sqlstr.Replace("daterange", monthQ2)
        全局调试.Log("ADV" & vbCrLf & sqlstr, "", DORVOLIO.Enums.调试级别.一般)
        sqlstr = AdvJSON(sqlstr, True)
        Dim dt As DataTable = _state.fsql.Ado.ExecuteDataTable(sqlstr)
        Return dt
    End Function
    ''' <summary>
    ''' Lists the products of the clicked category, with quantity, discounted subtotal and profit.
    ''' Profit is (UnitPrice − UnitPricePuchase) × Quantity × (100 − Discount) / 100, so 10, 6, 2
    ''' and 0 give 8. The CategoryID is converted to an integer before it is formatted into the SQL.
    ''' The date filter uses RequiredDate, while the ranking query uses OrderDate.
    ''' </summary>
    Private Sub Sales_by_CategoryDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sales_by_CategoryDataGridView.CellClick
        Try
            Dim selectedCategoryID As Integer = Convert.ToInt32(Sales_by_CategoryDataGridView.Rows(Sales_by_CategoryDataGridView.CurrentCell.RowIndex).Cells("CategoryID").Value)
            sqlstr0 = String.Format("SELECT   [Order Details].ProductID, [Order Details].UserCode, [Order Details].ProductName, SUM([Order Details].Quantity) 
                AS QuantityTotal, SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) 
                AS Subtotal, SUM((([Order Details].UnitPrice - [Order Details].UnitPricePuchase) * [Order Details].Quantity) 
                * (100 - [Order Details].Discount) / 100) AS PeofitsTotal, Orders.Status
FROM      Products RIGHT OUTER JOIN
                [Order Details] INNER JOIN
                Orders ON [Order Details].OrderID = Orders.OrderID ON Products.ProductID = [Order Details].ProductID
WHERE   (Orders.RequiredDate daterange) AND (Products.CategoryID = {0}) and (Orders.Status = N'已结账')
GROUP BY [Order Details].UserCode, [Order Details].ProductName, [Order Details].ProductID, Orders.Status
ORDER BY QuantityTotal DESC, [Order Details].ProductID", selectedCategoryID)
            Dim dt = 读取数据()
            Order_Top_ProductsDataGridView.DataSource = dt

        Catch ex As Exception
            Order_Top_ProductsDataGridView.DataSource = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The RIGHT OUTER JOINs keep detail rows that have no product or supplier until the HAVING
    ''' clause, which runs after grouping, removes rows that are not N'已结账' or not from the clicked
    ''' supplier.
    ''' </summary>
    Private Sub Sales_by_SupDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sales_by_SupDataGridView.CellClick
        Try
            Dim SupplierID As Integer = Convert.ToInt32(Sales_by_SupDataGridView.Rows(Sales_by_SupDataGridView.CurrentCell.RowIndex).Cells("SupplierID").Value)
            sqlstr0 = String.Format("SELECT   [Order Details].ProductID, [Order Details].UserCode, [Order Details].ProductName, SUM([Order Details].Quantity) 
                AS QuantityTotal, SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) 
                AS Subtotal, SUM((([Order Details].UnitPrice - [Order Details].UnitPricePuchase) * [Order Details].Quantity) 
                * (100 - [Order Details].Discount) / 100) AS PeofitsTotal, Orders.Status
FROM      Suppliers RIGHT OUTER JOIN
                Products ON Suppliers.SupplierID = Products.SupplierID RIGHT OUTER JOIN
                [Order Details] INNER JOIN
                Orders ON [Order Details].OrderID = Orders.OrderID ON Products.ProductID = [Order Details].ProductID
WHERE   (Orders.RequiredDate daterange)
GROUP BY [Order Details].UserCode, [Order Details].ProductName, [Order Details].ProductID, Orders.Status, 
                Suppliers.SupplierID
HAVING   (Orders.Status = N'已结账') AND (Suppliers.SupplierID = {0})
ORDER BY QuantityTotal DESC, [Order Details].ProductID", SupplierID)
            Dim dt = 读取数据()
            Order_Top_ProductsDataGridView.DataSource = dt

        Catch ex As Exception
            Order_Top_ProductsDataGridView.DataSource = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the toggle to My.Settings and then reloads the menu, because the setting selects which
    ''' report definition is downloaded.
    ''' </summary>
    Private Sub EDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EDToolStripMenuItem.Click
        EDToolStripMenuItem.Checked = Not EDToolStripMenuItem.Checked
        My.Settings.AdvReportED = EDToolStripMenuItem.Checked
        My.Settings.Save()
        刷新ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Only ever sets the item to checked. Each click moves TextBoxMsg 200 pixels up and left and
    ''' makes it 200 pixels taller and wider, so repeated clicks keep enlarging it.
    ''' </summary>
    Private Sub DEBUGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DEBUGToolStripMenuItem.Click
        DEBUGToolStripMenuItem.Checked = True
        TextBoxMsg.Top = TextBoxMsg.Top - 200
        TextBoxMsg.Height = TextBoxMsg.Height + 200
        TextBoxMsg.Left = TextBoxMsg.Left - 200
        TextBoxMsg.Width = TextBoxMsg.Width + 200

    End Sub

    ''' <summary>
    ''' Clears any previous advanced filter before FormWidgetAdvReport opens, with this form passed
    ''' as FormAdvReportName.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FormAdvReportsqlstrAdv = ""
        FormAdvReportsqlstrAdvWhere = ""
        FormWidgetAdvReport.FormAdvReportName = Me.FindForm
        FormWidgetAdvReport.Show()
    End Sub
End Class
End Namespace
