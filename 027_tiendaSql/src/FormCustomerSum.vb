' Queries a customer summary for a date range and a numeric value, shows it in a grid, and opens
' other forms for the customer in the grid's current row. The Load handler gives the date control
' ButtonOrderMonthF, whose click fills CustomersSum. Each row action reads that row's CustomerID
' cell and passes it to the target form's default instance. Editing reruns the query through
' PerformClick once the dialog closes.
Imports DORVOLIO
Imports DORVOLIO.vb


Namespace tienda_Sql
Public Class FormCustomerSum
    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FormCustomerSum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        ' The date control gets the query button, so it can trigger the same query.
        Me.UcTwoDates1.Btn查询按钮 = ButtonOrderMonthF
        经营历程流水账ToolStripMenuItem.Visible = My.Settings.CusLogEnable
        ToolStripSeparator5.Visible = My.Settings.CusLogEnable
        发票单据列表统计ToolStripMenuItem.Enabled = AuthoritysOld.ReportHide
        单据列表ToolStripMenuItem.Enabled = AuthoritysOld.ReportHide
        单据列表统计ToolStripMenuItem.Enabled = AuthoritysOld.ReportHide
        类别ToolStripMenuItem.Enabled = AuthoritysOld.ReportHide
        Me.UcTwoDates1.ComboBoxMes.SelectedIndex = 13
    End Sub

    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            Dim StartDate As List(Of DateTime) = Me.UcTwoDates1.GetDates
            ' GetDates must return at least two dates: index 0 is the start and index 1 the end.
            ' Any failure is shown as a message.
            Me.CustomersSumTableAdapter.Fill(Me.JalvitiaDataSet.CustomersSum, StartDate(0).FirstSecond, StartDate(1).LastSecond, Me.NumericUpDown1.Value)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim StartDate As List(Of DateTime) = Me.UcTwoDates1.GetDates
        ' The print form gets the same range and number, so it can run its own query.
        FormCustomerSumPrint.NumericUpDown1.Value = Me.NumericUpDown1.Value
        FormCustomerSumPrint.DateTimePickerMonthF.Value = StartDate(0).FirstSecond
        FormCustomerSumPrint.DateTimePickerMonthF_end.Value = StartDate(1).LastSecond
        FormCustomerSumPrint.Show()

    End Sub

    Private Sub 编辑ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 编辑ToolStripMenuItem.Click
        Try

            ' With no current cell this throws, and the empty Catch means nothing opens.
            FormCustomerDetails.Edit_CustomerID = Me.CustomersSumDataGridView.Rows(Me.CustomersSumDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value.ToString

            ' The grid is detached while the dialog is open. After it is reattached, the query
            ' reruns so the grid shows the edited data.
            Me.CustomersSumDataGridView.DataSource = ""
            FormCustomerDetails.ShowDialog()
            FormCustomerDetails.Dispose()
            Me.CustomersSumDataGridView.DataSource = Me.CustomersSumBindingSource
            ButtonOrderMonthF.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 类别ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 类别ToolStripMenuItem.Click
        Try

            FormCustometPayStatus.Edit_CustomerID = Me.CustomersSumDataGridView.Rows(Me.CustomersSumDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value.ToString

            FormCustometPayStatus.Show()

        Catch ex As Exception
            ' If reading the ID fails, the pay-status form still opens, without a new ID.
            FormCustometPayStatus.Show()
        End Try
        FormCustomerDetails.Close()

    End Sub

    Private Sub 单据列表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 单据列表ToolStripMenuItem.Click
        Try
            FormOrdersList.Show()
            ' Convert.ToInt32 throws on a missing or non-numeric ID. That error is silently
            ' ignored after the list is already shown.
            FormOrdersList.load_cid(Convert.ToInt32(Me.CustomersSumDataGridView.Rows(Me.CustomersSumDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 出货单ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 出货单ToolStripMenuItem1.Click
        Try
            FormPrintAdress.CustomerID = Convert.ToInt32(Me.CustomersSumDataGridView.Rows(Me.CustomersSumDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value)
            FormPrintAdress.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 列表ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 列表ToolStripMenuItem1.Click
        MsgBox("数据已经存在剪贴板，请手工粘贴到Excel处理")
        CustomersSumDataGridView.Focus()
        '设置粘贴到剪贴板时的信息时包括标题行
        Me.CustomersSumDataGridView.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.CustomersSumDataGridView.SelectAll()
        ' Ctrl+C reaches the grid only because it got focus above and all of its cells are
        ' selected.
        SendKeys.SendWait("^c")    '^c两端加大括号会异常
    End Sub
End Class
End Namespace
