' Handles the order form's menu and toolbar clicks and its closing sequence. The handlers toggle
' grid column visibility, save user settings and open helper forms. Several of them re-save the
' order before printing or changing it. Product codes reach the detail grid through the shared
' field id_from_nemu in one of two ways: OrderByDenssen writes each code from FormDensenPC.Pids
' into a new row, and OrderByDenssen2 types the code with SendKeys. Each clears the field
' afterwards. Closing first checks for cell editing, pending saves and unfinished loads, then may
' save the order before it stores the window size.
Imports System.Data.SQLite
Imports System.Threading
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Models.Dto
Imports System.Linq.Expressions
Imports DORVOLIO.Enums
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits Form


    Private Sub 价格单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 价格单ToolStripMenuItem.Click


        ' Runs only when both AuthoritysOld flags are True. Otherwise the click does nothing, and
        ' the check mark does not change either.
        If AuthoritysOld.ReportHide = True AndAlso AuthoritysOld.Purchase_PricePurchase = True Then
            价格单ToolStripMenuItem.Checked = Not 价格单ToolStripMenuItem.Checked
            ' When OrderF8NoShowEveryThing is True, only the check mark and PanelHide change, and
            ' every column keeps its current visibility.
            If My.Settings.OrderF8NoShowEveryThing = False Then
                ' A missing PricePurchase column in 商品 is ignored here. The 单据 lookups below have
                ' no guard, so they throw if a column is absent.
                Try
                    _销售.商品.Item("PricePurchase").Visible = 价格单ToolStripMenuItem.Checked
                Catch ex As Exception

                End Try
                _销售.单据.Item("PricePurchase_Orders").Visible = 价格单ToolStripMenuItem.Checked
                _销售.单据.Item("Profits").Visible = 价格单ToolStripMenuItem.Checked
                ' ProfitsED follows the check mark only while EDG1 is positive. For example, with
                ' EDG1 = 0 it stays hidden even when the item is checked.
                If EDG1 > 0 Then
                    _销售.单据.Item("ProfitsED").Visible = 价格单ToolStripMenuItem.Checked
                Else
                    _销售.单据.Item("ProfitsED").Visible = False
                End If

            End If
            ' PanelHide always shows the opposite of the check mark, whichever branch ran above.
            PanelHide.Visible = Not 价格单ToolStripMenuItem.Checked
        End If

    End Sub

    Private Sub 打印大票ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印大票ToolStripMenuItem.Click
        打印大票ToolStripMenuItem.Checked = Not 打印大票ToolStripMenuItem.Checked
        ' The choice is written to disk at once, so it persists into later sessions. 设置窗口标题 then
        ' refreshes the title from it.
        My.Settings.PrnA4 = 打印大票ToolStripMenuItem.Checked
        My.Settings.Save()
        设置窗口标题("")
    End Sub
    Private Sub OrderDateLabel_Click(sender As Object, e As EventArgs)
        编辑日期()
    End Sub
    Private Sub OrderDateLabel1_Click(sender As Object, e As EventArgs) Handles OrderDateLabel1.Click
        编辑日期()
    End Sub
    Private Sub 编辑日期()
        ' Date editing is blocked while the grid is read-only. Each call toggles the picker and
        ' ButtonChgDate together, so the two stay in step.
        If Not Order_DetailsDataGridView.ReadOnly Then
            OrderDateDateTimePicker.Visible = Not OrderDateDateTimePicker.Visible
            ButtonChgDate.Visible = OrderDateDateTimePicker.Visible

        End If
    End Sub


    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCHGPW.Click
        ' GetRequiredService throws if FormChgPW is not registered in the container. The dialog is
        ' disposed as soon as it closes.
        Dim nFormChgPW As FormChgPW = App.serviceProvider.GetRequiredService(Of FormChgPW)
        nFormChgPW.ShowDialog()
        nFormChgPW.Dispose()
    End Sub
    Private Sub 以下商品不显示价格ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 以下商品不显示价格ToolStripMenuItem.Click
        以下商品不显示价格ToolStripMenuItem.Checked = Not 以下商品不显示价格ToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Walks FormDensenPC.Pids and, for each non-empty code, adds a detail row, writes the code
    ''' into UserCode_Orders, recalculates and moves the cursor. _销售.orderByDenssen1 stays True for
    ''' the whole loop.
    ''' </summary>
    Friend Sub OrderByDenssen()
        _销售.orderByDenssen1 = True
        ' Only indexes 1 to 18 are read, so index 0 of Pids is never used.
        For a = 1 To 18
            Try
                id_from_nemu = FormDensenPC.Pids(a)
                If IsNothing(id_from_nemu) Then Continue For
                ' The code is trimmed before the length check, so an entry that trims to empty
                ' adds no row.
                id_from_nemu = id_from_nemu.Trim(vbCrLf)
                Dim temp5 = vbTab
                id_from_nemu = id_from_nemu.Trim(temp5)
                id_from_nemu = id_from_nemu.TrimEnd(" ")
                If id_from_nemu.Length > 0 Then
                    Try
                        ' PerformClick adds a row that becomes the current one. If that or the
                        ' write fails, the fallbacks write into whatever row is current, and
                        ' finally into row 0.
                        ToolStripButtonOrder_DetailsAdd.PerformClick()
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                    Catch ex As Exception

                        Try
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                        Catch ex1 As Exception
                            Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu

                        End Try

                    End Try
                    Unis3_calc()
                    Try
                        Validate()
                        ' After validation the cursor goes to column 1 of the last row, so the
                        ' next code starts from the end of the grid.
                        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(1, Order_DetailsDataGridView.RowCount - 1)
                    Catch ex As Exception


                    End Try
                    ' Cleared after each code. If an iteration throws, the outer catch resets the
                    ' field to an empty string, and the loop still goes on to the next index.
                    id_from_nemu = Nothing
                End If
            Catch ex As Exception
                id_from_nemu = ""
            End Try

        Next
        _销售.orderByDenssen1 = False
        Order_DetailsDataGridView.Focus()
    End Sub
    Private Sub 获取订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 获取订单ToolStripMenuItem.Click

        ' A non-zero PidCount hands the work to TimerPIDSerial instead of calling OrderByDenssen
        ' directly.
        If PidCount <> 0 Then
            TimerPIDSerial.Enabled = True
        Else
            OrderByDenssen()
        End If
    End Sub

    Private Sub 组装单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 组装单ToolStripMenuItem.Click
        FormDensenPC.Show()
    End Sub

    Private Sub 输入成品条码BToolStripMenuItem_Click(s As Object, e As EventArgs) Handles 输入条码BToolStripMenuItem.Click
        输入成品条码(s, e)
    End Sub

    Private Sub 显示条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示条码ToolStripMenuItem.Click
        Try
            _销售.单据.Item("BarCode_Orders").Visible = Not _销售.单据.Item("BarCode_Orders").Visible
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelMSG_Click(sender As Object, e As EventArgs) Handles LabelMSG.Click
        屏幕回显信息("", True, "")
    End Sub

    ''' <summary>
    ''' Types id_from_nemu into column 1 of row _销售.Rowid_from_nemu one character at a time. Each
    ''' character is wrapped in braces so that SendKeys sends symbols such as + or % literally. For
    ''' example, "AB1" goes out as {A}{B}{1}, then Enter. If the field is Nothing, the Length check
    ''' throws and the outer catch sets it to "".
    ''' </summary>
    Friend Sub OrderByDenssen2()
        Try
            If id_from_nemu.Length > 0 Then
                Try

                    Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(1, _销售.Rowid_from_nemu)
                    Dim i As Integer = 0
                    For i = 0 To id_from_nemu.Length - 1
                        Try
                            SendKeys.SendWait("{" & id_from_nemu.Substring(i, 1) & "}")
                        Catch ex As Exception
                        End Try
                    Next
                    Try
                        ' The target row index goes back to 0 once the code has been typed.
                        _销售.Rowid_from_nemu = 0
                    Catch ex As Exception

                    End Try
                Catch ex As Exception
                    ' If the cell cannot be selected, the code is written straight into the cell
                    ' value, using the same fallbacks as OrderByDenssen.
                    Try
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                    Catch ex1 As Exception
                        Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu

                    End Try
                End Try
                Try
                    ' Enter is sent on both paths, whether the code was typed or assigned
                    ' directly.
                    SendKeys.SendWait("{Enter}")
                Catch ex As Exception
                End Try
                id_from_nemu = Nothing

            End If
        Catch ex As Exception

            id_from_nemu = ""
        End Try
        Order_DetailsDataGridView.Focus()
    End Sub


    Private Sub 分发配货单据_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem分发配货单据.Click
        Try
            ' OrderIDTextBox must hold a valid Int32. Otherwise the catch below shows the error
            ' message.
            FormSelectEmp.OrderID = Convert.ToInt32(OrderIDTextBox.Text)

            Dim r = FormSelectEmp.ShowDialog()
            If r = DialogResult.Yes Then
                ' The employee is the EmployeeID of the row holding the current cell in the
                ' dialog's grid.
                Dim uid1 = FormSelectEmp.ConfigDataGridView.Rows(FormSelectEmp.ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString()
                Dim orderId = FormSelectEmp.OrderID
                ' Marks the order with distribute=True and disEmployeeID set to the chosen
                ' employee. Fjsonadd receives the SELECT and UPDATE text for this order's
                ' Orders.fjson value.
                Fjsonadd("distribute", "True", "SELECT fjson FROM Orders where  OrderID =" & orderId.ToString(), " UPDATE Orders SET fjson = N'fjsonnew'  WHERE ([OrderID] = " & orderId.ToString() & ")", "disEmployeeID", uid1)
                ' The log entry uses FormSelectEmp.UID and the subtotal label, which must parse as
                ' Decimal.
                _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}【分发配货单据】" & FormSelectEmp.UID, Convert.ToDecimal(SubtotalLabel1.Text))
            End If
            FormSelectEmp.Dispose()
        Catch ex As Exception
            MsgBox("分发配货单据 Err" & ex.Message)
        End Try
    End Sub
    Private Sub 打印出货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印出货单ToolStripMenuItem.Click
        打印出货单()
    End Sub
    Sub 打印出货单()
        ' The query filters by the form's OrderID but keeps only that order's Status, in c.
        Dim c = _销售._state.fsql.Select(Of OrdersLite).Include(Function(a) a.Customers).Include(Function(a) a.Employes1).Include(Function(a) a.FacturaSeriels).Where(Function(a) a.OrderID = Convert.ToInt32(OrderIDTextBox.Text)).First(Function(a) a.Status)
        ' An order in any of the three listed statuses is printed as it is. Any other status is
        ' saved first, so the printout matches the grid.
        If c <> "已结账" AndAlso c <> "被注销" AndAlso c <> "未开单" Then
            SaveOrders("打印出货单,保存单据")
        End If
        ' Prn_OrderID must be set before Show, because the print form reads it from there.
        FormOrderA4_3.Prn_OrderID = Convert.ToInt32(OrderIDTextBox.Text)
        FormOrderA4_3.Show()

        Try
            ' SalesRecord is kept in sync only when exSalesRecord is on, the status is not one of
            ' the three excluded values, and the grid has more than one row.
            If My.Settings.exSalesRecord AndAlso c <> "已结账" AndAlso c <> "被注销" AndAlso c <> "未开单" AndAlso Order_DetailsDataGridView.RowCount > 1 Then
                Dim orderId = Convert.ToInt32(OrderIDTextBox.Text)
                Dim s = SQL_quiry1("SELECT RecordID FROM SalesRecord where OrderID=" & orderId.ToString())
                ' A non-empty RecordID result means the order already has a record, which is
                ' updated. Otherwise a new record is inserted.
                If s.Length > 0 Then
                    ' Refreshes the existing record from Orders through LEFT JOINs, so a missing
                    ' commission, Config or customer row leaves those columns NULL. Discount
                    ' stores the negated total, e.g. a total_discunt of 5 is written as -5.
                    Dim sql = $" update SalesRecord set  
           [CustomerID]=Orders.CustomerID
           ,[CustomerName]=Customers.CompanyName
           ,[OrderID]=Orders.[OrderID]
           ,[AlbID]=Orders.AlbaranID
           ,[facID]=Orders.FacturaID
           ,[Discount]={-_销售.total_discunt}
           ,[ExcludingTax]=Orders.PriceBase
           ,[Tax]=Orders.TaxC
           ,[OrderTotal]=Orders.SubTotal
           ,[CommissionRate]=EmployeeCommission.Commission
           ,[Commission]=EmployeeCommission.CommissionTotal
           ,[EmployeeID]=Orders.EmployeeID
           ,[EmployeeName] =Config.UserID
           ,[Remark]=Orders.Remark
           ,[ModifyDate]= GETDATE()   
FROM      Orders LEFT OUTER JOIN
                EmployeeCommission ON Orders.OrderID = EmployeeCommission.Oid LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID LEFT OUTER JOIN
                SalesRecord ON Orders.OrderID = SalesRecord.OrderID
WHERE   Orders.OrderID={orderId}"
                    SQL_quiry1(sql)
                    ' The update and insert paths write different log texts, so the log shows
                    ' which one ran.
                    _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), "销售登记表更新存入" & SubtotalLabel1.Text, Convert.ToDecimal(SubtotalLabel1.Text))
                Else
                    ' INSERT from SELECT over the same joins. The RecordID IS NULL filter adds
                    ' nothing if a record already exists for the order. Orders.EmployeeID and
                    ' Config.UserID fill both the employee columns and the salesman columns.
                    Dim sql = $"INSERT INTO  [SalesRecord]
           ([OrderDate]
           ,[CustomerID]
           ,[CustomerName]
           ,[OrderID]
           ,[AlbID]
           ,[facID]
           ,[Discount]
           ,[ExcludingTax]
           ,[Tax]
           ,[OrderTotal]
           ,[CommissionRate]
           ,[Commission]
           ,[EmployeeID]
           ,[EmployeeName]
            ,[SalesmanID]
           ,[Salesman]
           ,[Remark]
           ,[ModifyDate]
           )
SELECT   Orders.OrderDate, Customers.CustomerID, Customers.CompanyName, Orders.OrderID, Orders.AlbaranID, 
                Orders.FacturaID, {-_销售.total_discunt} as dto, Orders.PriceBase, Orders.TaxC, Orders.SubTotal, EmployeeCommission.Commission, 
                EmployeeCommission.CommissionTotal ,Orders.EmployeeID, Config.UserID,Orders.EmployeeID, Config.UserID, Orders.Remark, GETDATE()
FROM      Orders LEFT OUTER JOIN
                EmployeeCommission ON Orders.OrderID = EmployeeCommission.Oid LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID LEFT OUTER JOIN
                SalesRecord ON Orders.OrderID = SalesRecord.OrderID
WHERE   SalesRecord.RecordID is null and Orders.OrderID={orderId}
ORDER BY Orders.OrderID, Orders.OrderDate"
                    SQL_quiry1(sql)
                    _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), "销售登记表新存入" & SubtotalLabel1.Text, Convert.ToDecimal(SubtotalLabel1.Text))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem分单_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem分单.Click
        Split_Orders()
    End Sub

    Private Sub ToolStripMenuItemWeight_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemWeight.Click
        ' With SalesCalcWeightTotal on, the totals come from 计算重量总计. Otherwise they are computed
        ' in SQL from the products' fjson2 data.
        If _销售._公共.appSetting.SalesCalcWeightTotal Then
            计算重量总计()
            ' The result is shown first, then prefixed in the label so that it later reads as the
            ' previous result.
            MsgBoxDS(LabelWeight.Text, Text, "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
            LabelWeight.Text = "上次计算结果： " & LabelWeight.Text
        Else
            Try

                ' The SQL path runs only if some product has fjson2. If none does, nothing is
                ' shown and LabelWeight is left as it was.
                Dim sq = SQL_quiry1("SELECT  count(*)  FROM      Products WHERE   (fjson2 IS NOT NULL)", True, False)
                If Val(sq) > 0 Then

                    ' Joins the details to products by BarCode. A missing Size or Weight counts as
                    ' 0, and each value is multiplied by Quantity before summing. For example,
                    ' Weight 1.5 × 2 plus Weight 0.5 × 4 gives 5.
                    Dim a = "SELECT   '总尺寸 : ' + CAST(SUM(CASE WHEN dbo.fn_parsejson(fjson2, 'Size') IS NULL  THEN 0 ELSE CAST(dbo.fn_parsejson(fjson2, 'Size') AS FLOAT) END * [Order Details].Quantity) AS varchar(max)) " &
"        + '  总重量 :' + CAST(SUM(CASE WHEN dbo.fn_parsejson(fjson2, 'Weight') IS NULL  THEN 0 ELSE CAST(dbo.fn_parsejson(fjson2, 'Weight') AS FLOAT) END * [Order Details].Quantity) AS varchar(max)) " &
"FROM      Products INNER JOIN " &
"    [Order Details] ON Products.BarCode = [Order Details].BarCode  " &
" WHERE   (Products.fjson2 IS NOT NULL) and [Order Details].OrderID=" & Convert.ToInt32(OrderIDTextBox.Text).ToString()
                    LabelWeight.Text = SQL_quiry1(a, True, False)
                    MsgBoxDS(LabelWeight.Text, Text, "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                    LabelWeight.Text = "上次计算结果： " & LabelWeight.Text
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub 颜色尺寸选择器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 颜色尺寸选择器ToolStripMenuItem.Click
        Try
            ' The code comes from the row of the current cell. Single quotes are doubled to keep
            ' the SQL literal intact.
            Dim s = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentCell.RowIndex).Cells("UserCode_Orders").Value.ToString
            Dim sql = "SELECT  remark   FROM [Products] where Usercode='" & s.Replace("'", "''") & "'"
            sql = SQL_quiry1(sql, True, False)
            ' The selector opens only when the product remark starts with "MU". The full remark is
            ' passed to the dialog.
            If sql.StartsWith("MU") Then
                FormRopaMulti2.Label1.Text = s
                FormRopaMulti2.LabelRemark.Text = sql
                If FormRopaMulti2.ShowDialog = DialogResult.Yes Then
                    sql = ""

                    ' Checked items are joined with "/" and appended to the row's name. For
                    ' example, Red and XL add " - Red/XL". If nothing is checked, the name stays
                    ' unchanged.
                    For Each o In FormRopaMulti2.CheckedListBox1.CheckedItems
                        sql += "/" + o.ToString()
                    Next
                    sql = sql.TrimStart("/"c)
                    If sql.Length > 0 Then
                        当前行商品名称.Value = 当前行商品名称.Value & " - " & sql
                    End If

                End If
                FormRopaMulti2.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub 打印出货单ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 打印出货单ToolStripMenuItem1.Click
        打印出货单()
    End Sub

    Private Sub 打印折扣II单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印折扣II单据ToolStripMenuItem.Click
        打印折扣II单据()
    End Sub
    Private Sub 附加信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 附加信息ToolStripMenuItem.Click
        ' Activate runs before Show, so an instance that is already open is brought forward.
        FormWidgetOrders.Activate()
        FormWidgetOrders.Show()
    End Sub


    Private Sub 改网络订单状态_Click_1(sender As Object, e As EventArgs) Handles Menu改网络订单状态.Click
        Dim orderId = Convert.ToInt32(OrderIDTextBox.Text)
        Dim sql = "SELECT   Status  FROM   Orders  WHERE ([OrderID] = " & orderId.ToString() & ")"
        Dim sk = SQL_quiry1(sql, True, False)
        ' Uses the same status rule as printing: the three listed statuses skip the save before
        ' going on.
        If sk <> "已结账" AndAlso sk <> "被注销" AndAlso sk <> "未开单" Then
            SaveOrders("改网络订单状态,保存单据", False, Nothing)
        End If
        ' Reads AppOrderID from fjson, skipping orders with empty fjson. The JSON form opens only
        ' when DianHuoFTP is set and an id was found; otherwise a message is shown.
        Dim sn = SQL_quiry1("SELECT dbo.fn_parsejson(fjson, N'AppOrderID')  FROM Orders where  datalength(fjson)>0 and OrderID =" & orderId.ToString(), True, False)
        If My.Settings.DianHuoFTP.Length > 0 AndAlso sn.Length > 0 Then
            FormOrderJson.OrderID = Convert.ToInt32(OrderIDTextBox.Text)
            FormOrderJson.oid = sn
            FormOrderJson.Show()
        Else
            MsgBox("您的配置无此功能")

        End If

    End Sub

    Private Sub GUIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GUIDToolStripMenuItem.Click
        ' The order's sn column is handed to FormGUID as LastCode before the form is shown.
        FormGUID.LastCode = SQL_quiry1("SELECT sn FROM Orders where OrderID =" & Convert.ToInt32(OrderIDTextBox.Text).ToString(), False, False)
        FormGUID.Show()

    End Sub
    Private Sub 自动保存单据定时器启动()
        Try
            ' The setting is in seconds, e.g. 30 becomes 30000 ms. A value of 5 or less leaves the
            ' timer untouched.
            If My.Settings.AutoSaveOrderingInv > 5 Then
                TimerAutoSave.Interval = My.Settings.AutoSaveOrderingInv * 1000
                TimerAutoSave.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormOrders_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's validation of the children refuses the close while a box bound to an amount of the
        ' order that is NULL (Bank, Cash...) shows no text; the checks below decide.
        e.Cancel = False
        ' Closing is refused while a cell is being edited, and Form_Ordering stays True.
        If 是否正在编辑单元格() Then
            e.Cancel = True
            Form_Ordering = True
            Exit Sub
        End If
        ' The UI thread sleeps in 100 ms steps until isSavingFlag turns False, then waits the same
        ' way for AllThreadLoadFinish.
        Do While _销售.isSavingFlag = True
            Text = "Saving...Please wait..."
            Threading.Thread.Sleep(100)
        Loop
        Do While AllThreadLoadFinish = False
            Text = "Espere..."
            Threading.Thread.Sleep(200)
        Loop
        ' The location is recorded before the checkout check, but it reaches disk only through the
        ' Save call further down.
        My.Settings.OrderLocation = Me.Location
        ' When 单行只读判定 returns True, the close is cancelled and a three-language message asks for
        ' F12 checkout.
        If 单行只读判定() = True Then
            e.Cancel = True
            MsgBoxDS("单据必须按F12结账!!", "销售",
                         "Oblicado Pulse F12 cobra!!", "Ventas",
                         False, "",
                         "", "Documents must press F12 checkout !!", "Sale",
                         232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
            Form_Ordering = True
            Exit Sub
        End If
        Form_Ordering = False
        ordersIsRun = False
        客户显示屏(客显信息.初始状态, Nothing)

        Try
            Load_Order_ID = 0
        Catch ex As Exception

        End Try
        ' The order is saved on close only when the status index is 0 or 6, the grid is editable,
        ' noSave is off and no save is already running.
        If (StatusComboBox.SelectedIndex = 0 OrElse StatusComboBox.SelectedIndex = 6) AndAlso Not Order_DetailsDataGridView.ReadOnly Then
            If Not _销售.noSave AndAlso isSavingOrder = False Then
                SaveOrders("关闭窗口保存单据", False, Nothing)
            End If
        End If
        Try
            ' The window size is persisted last. A failure to save settings does not stop the
            ' close.
            My.Settings.Order_Height = Height
            My.Settings.Order_Width = Width
            My.Settings.Save()
        Catch ex As Exception

        End Try
        注销事件和控件()
    End Sub

End Class
End Namespace
