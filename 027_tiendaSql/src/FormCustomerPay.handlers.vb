Imports DORVOLIO
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Partial Public Class FormCustomerPay

    Private Sub FormCustomerPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.JalvitiaDataSet.Customers)
        Me.ConfigTableAdapter.Fill(Me.JalvitiaDataSet.Config)
        PayDateLabel1.Text = Now.Date.ToString
        付款后关闭窗口ToolStripMenuItem.Checked = My.Settings.CloseCustomerPay
    End Sub

    ''' <summary>
    ''' The customer shown stays the one picked: Mono's binding of the box to the empty payment
    ''' list clears its value on showing (the payment then found no customer), Windows' leaves it.
    ''' </summary>
    Private Sub FormCustomerPay_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If CustomerIDComboBox.SelectedIndex = -1 AndAlso CustomerPayBindingSource.Count = 0 AndAlso CustomerIDComboBox.Items.Count > 0 Then CustomerIDComboBox.SelectedIndex = 0
    End Sub

    Private Sub ButtonPay_Click(sender As Object, e As EventArgs) Handles ButtonPay.Click
        付款操作()
    End Sub

    Private Sub ReceivdTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles ReceivdTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then ButtonPay.PerformClick()
    End Sub

    ''' <summary>
    ''' The amount typed in is paid only when it is a number (付款操作 checks it again).
    ''' </summary>
    Private Sub ReceivdTextBox_TextChanged(sender As Object, e As EventArgs) Handles ReceivdTextBox.TextChanged
        ButtonPay.Enabled = IsNumeric(ReceivdTextBox.Text)
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub ButtonFill_Click(sender As Object, e As EventArgs) Handles ButtonFill.Click
        If CustomerIDComboBox.SelectedValue IsNot Nothing Then 客户付款(CInt(CustomerIDComboBox.SelectedValue))
    End Sub

    ''' <summary>True while the list holds the documents of all customers: a payment then goes to
    ''' the customer of each row, as in 推销员付款.</summary>
    Private 全部客户 As Boolean

    ''' <summary>
    ''' The unpaid documents of all customers, as 推销员付款 lists those of one salesman.
    ''' </summary>
    Private Sub ToolStripButtonAllClient_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAllClient.Click
        _itemList = _state.fsql.Select(Of OrdersLite).Include(Function(a) a.Customers1).Include(Function(a) a.Employes1).Where(Function(a) (a.SubTotal <> If(a.Receivd, 0)) AndAlso (a.Status = "已结账")).ToList()
        OrdersDataGridView.DataSource = _itemList
        全部客户 = True
        选择合计()
    End Sub

    ' The check column (Column1) picks the documents the payment goes to.
    Private Sub ButtonCheckAll_Click(sender As Object, e As EventArgs) Handles ButtonCheckAll.Click
        For Each row As DataGridViewRow In OrdersDataGridView.Rows
            row.Cells(Column1.Index).Value = True
        Next
        选择合计()
    End Sub

    Private Sub ButtonCheckNetive_Click(sender As Object, e As EventArgs) Handles ButtonCheckNetive.Click
        For Each row As DataGridViewRow In OrdersDataGridView.Rows
            row.Cells(Column1.Index).Value = Val(row.Cells(NoPayMoney.Index).Value) < 0
        Next
        选择合计()
    End Sub

    Private Sub OrdersDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OrdersDataGridView.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> Column1.Index Then Exit Sub
        OrdersDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        选择合计()
    End Sub

    Private Sub ButtonDto_Click(sender As Object, e As EventArgs) Handles ButtonDto.Click
        GroupBoxDto.Visible = Not GroupBoxDto.Visible
    End Sub

    Private Sub ButtonDtoOk_Click(sender As Object, e As EventArgs) Handles ButtonDtoOk.Click
        GroupBoxDto.Visible = False
        ReceivdTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Prints the last payment slip again (付款操作 builds it in strOutputData).
    ''' </summary>
    Private Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click
        FormTicketLPT.PrintTicket(Me.strOutputData, Me.PayDateLabel1.Text, Me.PayDateLabel1.Text, False, 0, "")
    End Sub

    Private Sub ToolStripButtonCashBox_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCashBox.Click
        FormTicketLPT.Open_CashDrawer()
    End Sub

    Private Sub 付款后关闭窗口ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 付款后关闭窗口ToolStripMenuItem.Click
        付款后关闭窗口ToolStripMenuItem.Checked = Not My.Settings.CloseCustomerPay
        My.Settings.CloseCustomerPay = 付款后关闭窗口ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 打开单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开单据ToolStripMenuItem.Click
        Try
            Dim ID = Convert.ToInt32(OrdersDataGridView.Rows(OrdersDataGridView.CurrentCell.RowIndex).Cells(OrderID.Index).Value)
            打印功能.打印A4Async(ID, False, 1, Me)
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try
    End Sub

End Class
End Namespace
