Imports System.Data.SqlClient
Namespace tienda_Sql
Partial Public Class FormOrdersList

    ''' <summary>
    ''' The search field of the find box: the item picked is checked and its Tag (Number, Remark,
    ''' CustomerID, Subtotal, Employee, Customer) goes to ToolStripLabelSQL, which shows its text.
    ''' </summary>
    Private Sub 查找字段ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 号码ToolStripMenuItem.Click, 备注ToolStripMenuItem.Click, 客户号ToolStripMenuItem.Click, 单据金额ToolStripMenuItem.Click, 销售员ToolStripMenuItem1.Click, 客户前段模糊查找ToolStripMenuItem.Click
        Dim item = CType(sender, ToolStripMenuItem)
        For Each other In {号码ToolStripMenuItem, 备注ToolStripMenuItem, 客户号ToolStripMenuItem, 单据金额ToolStripMenuItem, 前段模糊查找ToolStripMenuItem, 销售员ToolStripMenuItem1, 客户前段模糊查找ToolStripMenuItem}
            other.Checked = other Is item
        Next
        ToolStripLabelSQL.Text = item.Text
        ToolStripLabelSQL.Tag = item.Tag
        ToolStripTextBoxFind.Focus()
    End Sub

    Private Sub 使用日期条件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用日期条件ToolStripMenuItem.Click
        使用日期条件ToolStripMenuItem.Checked = Not 使用日期条件ToolStripMenuItem.Checked
    End Sub

    Private Sub 使用状态条件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用状态条件ToolStripMenuItem.Click
        使用状态条件ToolStripMenuItem.Checked = Not 使用状态条件ToolStripMenuItem.Checked
    End Sub

    Private Sub 整合分发单据信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 整合分发单据信息ToolStripMenuItem.Click
        整合分发单据信息ToolStripMenuItem.Checked = Not My.Settings.OrderListShowDistributeInfo
        My.Settings.OrderListShowDistributeInfo = 整合分发单据信息ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub FormOrdersList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono lays the 号码 box out as wide as its text, 1 px while empty (what was typed was not seen, and Home or End in
        ' it hung the program): its text box keeps its width.
        ToolStripTextBoxFind.TextBox.MinimumSize = New Size(100, 0)
        ' An order saved without TaxInclude shows the box undecided, a saved True / False checked or not (Mono's binding throws).
        BindCheckState(TaxIncludeCheckBox)
        UcTwoDates1.Reload(ButtonOrderMonthF)
        ButtonOrderMonthF.PerformClick()
    End Sub

    ''' <summary>The orders of the dates picked, of the status picked (all for 全部 or none), newest first.</summary>
    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Dim dates = UcTwoDates1.GetDates()
        Dim where = "(OrderDate BETWEEN @Date1 AND @Date2)"
        If StatusComboBox.SelectedIndex >= 0 AndAlso StatusComboBox.Text <> "全部" Then where &= " AND (Status = @Status)"
        填充单据(where, New SqlParameter("@Date1", dates(0)), New SqlParameter("@Date2", dates(1)), New SqlParameter("@Status", StatusComboBox.Text))
    End Sub

    ''' <summary>
    ''' The orders whose field picked in ToolStripLabelSQL (its Tag) matches the text of the find box,
    ''' within the dates and of the status picked where 使用日期条件 / 使用状态条件 are checked.
    ''' </summary>
    Private Sub ToolStripButtonFind_Click(sender As Object, e As EventArgs) Handles ToolStripButtonFind.Click
        Dim find = ToolStripTextBoxFind.Text.Trim()
        Dim where As String
        Select Case CStr(ToolStripLabelSQL.Tag)
            Case "Remark" : where = "(Remark LIKE '%' + @Find + '%')"
            Case "CustomerID" : where = "(CustomerID = @Number)"
            Case "Subtotal" : where = "(SubTotal = @Number)"
            Case "Employee" : where = "(EmployeeID = @Number)"
            Case "Customer" : where = "(CustomerID IN (SELECT CustomerID FROM Customers WHERE CompanyName LIKE @Find + '%'))"
            Case Else : where = "(OrderID = @Number)"
        End Select
        Dim dates = UcTwoDates1.GetDates()
        If 使用日期条件ToolStripMenuItem.Checked Then where &= " AND (OrderDate BETWEEN @Date1 AND @Date2)"
        If 使用状态条件ToolStripMenuItem.Checked AndAlso StatusComboBox.SelectedIndex >= 0 AndAlso StatusComboBox.Text <> "全部" Then where &= " AND (Status = @Status)"
        填充单据(where, New SqlParameter("@Find", find), New SqlParameter("@Number", Val(find)), New SqlParameter("@Date1", dates(0)), New SqlParameter("@Date2", dates(1)), New SqlParameter("@Status", StatusComboBox.Text))
    End Sub

    ''' <summary>The order picked opens on the sale screen (an order someone holds locked does not).</summary>
    Private Sub ToolStripButtonOrders_Click(sender As Object, e As EventArgs) Handles ToolStripButtonOrders.Click, 打开单据ToolStripMenuItem.Click
        Try
            If OrdersDataGridView.CurrentRow Is Nothing Then Exit Sub
            FormOrders.Close()
            Load_Order_ID = Convert.ToInt32(OrdersDataGridView.CurrentRow.Cells("OrderID").Value)
            If Not ClassOrders.IsLockOrder(Load_Order_ID) Then FormOrders.Show()
            Load_Order_ID = 0
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try
    End Sub

    ''' <summary>All the orders of one customer (FormCustomerSum, FormCusTotalFix).</summary>
    Friend Sub load_cid(CustomerID As Integer)
        LabelCustomer.Text = CustomerID.ToString()
        填充单据("(CustomerID = @CustomerID)", New SqlParameter("@CustomerID", CustomerID))
    End Sub

    ''' <summary>
    ''' Fills the list with the orders that meet the condition, and their lines (read by the form's
    ''' own lines adapter); LabelTotal shows their sum.
    ''' </summary>
    Private Sub 填充单据(where As String, ParamArray parameters As SqlParameter())
        Try
            JalvitiaDataSet.Order_Details.Clear()
            JalvitiaDataSet.Orders.Clear()
            ' The columns of Orders that the form's table holds as data (its computed ones, such as
            ' NeedPay, it works out itself).
            Dim dbColumns As New DataTable
            Using da As New SqlDataAdapter("SELECT TOP 0 * FROM Orders", ConPublic.ConnectionString)
                da.Fill(dbColumns)
            End Using
            Dim columns = String.Join(", ", JalvitiaDataSet.Orders.Columns.Cast(Of DataColumn)().Where(Function(c) c.Expression = "" AndAlso dbColumns.Columns.Contains(c.ColumnName)).Select(Function(c) "[" & c.ColumnName & "]"))
            Using da As New SqlDataAdapter("SELECT " & columns & " FROM Orders WHERE " & where & " ORDER BY OrderID DESC", ConPublic.ConnectionString)
                For Each p In parameters
                    If where.Contains(p.ParameterName) Then da.SelectCommand.Parameters.AddWithValue(p.ParameterName, p.Value)
                Next
                da.Fill(JalvitiaDataSet.Orders)
            End Using
            Order_DetailsTableAdapter.ClearBeforeFill = False
            For Each order In JalvitiaDataSet.Orders.ToList()
                Order_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Order_Details, order.OrderID)
            Next
            ' Mono's grid shows none of the rows its binding source gets after it is bound: bound again.
            OrdersDataGridView.DataSource = Nothing
            OrdersDataGridView.DataSource = OrdersBindingSource
            ' With no orders the sum is DBNull.
            Dim total = JalvitiaDataSet.Orders.Compute("SUM(SubTotal)", "")
            LabelTotal.Text = FormatNumber_SaleDiamelBits(If(IsDBNull(total), 0, total))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>The lines grid shows the lines of the order picked (ModuleMain.显示子行).</summary>
    Private Sub OrdersBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles OrdersBindingSource.CurrentChanged
        显示子行(Order_DetailsDataGridView, Order_DetailsBindingSource, OrdersBindingSource.Current, "FK_Order_Details_Orders")
    End Sub

    ''' <summary>
    ''' Batch checkout (单据列表显示批量结帐按钮): the selected orders in 服务中 that no one holds
    ''' locked become 已结账; the list is read again.
    ''' </summary>
    Private Sub ButtonBatchProc_Click(sender As Object, e As EventArgs) Handles ButtonBatchProc.Click
        Dim ids = OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Selected OrElse r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) c.Selected)).Select(Function(r) r.Cells("OrderID").Value).ToList()
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            For Each id In ids
                If ClassOrders.IsLockOrder(id) Then Continue For
                Using cmd As New SqlCommand("UPDATE Orders SET Status = N'已结账' WHERE OrderID = @OrderID AND Status = N'服务中'", con)
                    cmd.Parameters.AddWithValue("@OrderID", id)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        ButtonOrderMonthF.PerformClick()
    End Sub

End Class
End Namespace
