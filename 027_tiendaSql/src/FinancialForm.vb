Namespace tienda_Sql
Public Class FinancialForm
    ' The kind of entry shown and added: "费用" (expense) or "收入" (income); FinancialAddForm and FinancialNameForm read it.
    Friend Model As String = "费用"

    Private Sub FinancialForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        刷新()
    End Sub

    ''' <summary>
    ''' Lists the entries of the current Model and their total.
    ''' </summary>
    Private Sub 刷新()
        Me.Text = "费用及收入 - " & Model
        Me.ExpenseIncomeTextTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncomeText, Model)
        Me.ExpenseIncomeTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncome)
        Me.ExpenseIncomeBindingSource.Filter = "Model = '" & Model & "'"
        Dim total = Me.res_dataDataSet.ExpenseIncome.Compute("Sum(Value)", Me.ExpenseIncomeBindingSource.Filter)
        LabelTotal.Text = "合计: " & Format(If(IsDBNull(total), 0D, total), "0.00")
    End Sub

    Private Sub 添加(kind As String)
        Model = kind
        刷新()
        FinancialAddForm.Show()
        Me.Enabled = False
    End Sub

    Private Sub ButtonExpense_Click(sender As Object, e As EventArgs) Handles ButtonExpense.Click
        添加("费用")
    End Sub

    Private Sub ButtonIncome_Click(sender As Object, e As EventArgs) Handles ButtonIncome.Click
        添加("收入")
    End Sub

    Private Sub ExpenseIncomeDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ExpenseIncomeDataGridView.CellFormatting
        ' The category column shows the name of the entry's ExpenseIncomeID.
        If e.ColumnIndex <> ProjectColumn.Index OrElse IsDBNull(e.Value) Then Return
        Dim name = Me.res_dataDataSet.ExpenseIncomeText.FindByExpenseIncomeID(CInt(e.Value))
        e.Value = If(name Is Nothing, "", name.Project)
        e.FormattingApplied = True
    End Sub

    ''' <summary>
    ''' One-shot refill after FinancialAddForm has saved an entry.
    ''' </summary>
    Private Sub TimerChk_Tick(sender As Object, e As EventArgs) Handles TimerChk.Tick
        刷新()
        TimerChk.Enabled = False
    End Sub
End Class
End Namespace
