Namespace tienda_Sql
Public Class FinancialNameForm
    Private Sub FinancialNameForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = FinancialForm.Model
        Me.ExpenseIncomeTextTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncomeText, FinancialForm.Model)
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Me.ExpenseIncomeTextTableAdapter.Insert(ProjectTextBox.Text, FinancialForm.Model, Nothing)
        ProjectTextBox.Text = ""
        Me.ExpenseIncomeTextTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncomeText, FinancialForm.Model)
    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        If Me.ExpenseIncomeTextBindingSource.Current Is Nothing Then Return
        Me.ExpenseIncomeTextBindingSource.RemoveCurrent()
        Me.ExpenseIncomeTextTableAdapter.Update(Me.res_dataDataSet.ExpenseIncomeText)
    End Sub

    Private Sub FinancialNameForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' FinancialAddForm waits disabled; its timer reloads its category list.
        FinancialAddForm.Enabled = True
        FinancialAddForm.TimerChk.Enabled = True
    End Sub
End Class
End Namespace
