' Records one income or expense entry, with FinancialForm.Model choosing which kind. On load it
' fills the Config table and the ExpenseIncomeText list filtered by that model. Save inserts the
' selected user, project, date, amount, remark and model, closes the form, and then enables
' FinancialForm.TimerChk. The Enter key moves focus along project, amount, user, remark and then
' the Save button. Closing re-enables FinancialForm.
Namespace tienda_Sql
Public Class FinancialAddForm
    Friend Model As String
    Private Sub FinancialAddForm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub
    Private Sub FinancialAddForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' This runs however the form closes (Save, the Close button or the window frame), so
        ' FinancialForm is re-enabled on every path.
        FinancialForm.Enabled = True
    End Sub
    Private Sub FinancialAddForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the expense model changes the caption; any other model keeps the designer title.
        If FinancialForm.Model = "费用" Then
            Me.Text = "增加费用"
        End If
        Me.ConfigTableAdapter.Fill(Me.res_dataDataSet.Config)
        ' The list is filtered by the current model, so expense and income entries each get their
        ' own set of items.
        Me.ExpenseIncomeTextTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncomeText, FinancialForm.Model)
    End Sub
    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        If FinancialForm.Model = "费用" Then
            ' Expenses are stored as negative amounts, so any typed minus sign is dropped and a
            ' single minus sign is prefixed to the text before it goes to the insert.
            ValueTextBox.Text = "-" & ValueTextBox.Text.TrimStart("-"c)
        End If
        ' If the insert fails, the form stays open with the already prefixed amount. Because
        ' TrimStart drops earlier minus signs, a retry still sends "-5" rather than "--5".
        Try
            Me.ExpenseIncomeTableAdapter.InsertQuery(UserIDComboBox.SelectedValue, ProjectComboBox.SelectedValue, DateTimePicker1.Value.Date, ValueTextBox.Text, RemarkTextBox.Text, FinancialForm.Model)
        Catch ex As Exception
            MsgBox("添加出错。" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        Me.Close()
        ' This is reached only after a successful insert, so FinancialForm's timer is never
        ' started by a failed save.
        FinancialForm.TimerChk.Enabled = True
    End Sub
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()

    End Sub

    Private Sub ButtonAddName_Click(sender As Object, e As EventArgs) Handles ButtonAddName.Click
        FinancialNameForm.Show()
        ' This form stays disabled until it is enabled again elsewhere.
        Me.Enabled = False

    End Sub

    Private Sub ValueTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ValueTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            UserIDComboBox.Focus()
        End If
    End Sub

    Private Sub ValueTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ValueTextBox.KeyPress
        ' Punctuation covers "-", "." and ",", so "-3.5" can be typed while a letter such as "a"
        ' is swallowed. Pasted text still bypasses this filter.
        If Char.IsDigit(e.KeyChar) Or Char.IsPunctuation(e.KeyChar) Or e.KeyChar = vbBack Then
            e.Handled = False
        Else
            e.Handled = True

        End If
    End Sub

    Private Sub ValueTextBox_TextChanged(sender As Object, e As EventArgs) Handles ValueTextBox.TextChanged

    End Sub

    Private Sub TimerChk_Tick(sender As Object, e As EventArgs) Handles TimerChk.Tick
        Me.ExpenseIncomeTextTableAdapter.Fill(Me.res_dataDataSet.ExpenseIncomeText, FinancialForm.Model)
        ' The timer switches itself off after one refill, so each enable triggers only a single
        ' reload.
        TimerChk.Enabled = False
    End Sub

    Private Sub ProjectComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ProjectComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ValueTextBox.Focus()
        End If
    End Sub

    Private Sub ProjectComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProjectComboBox.SelectedIndexChanged

    End Sub

    Private Sub UserIDComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles UserIDComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            RemarkTextBox.Focus()
        End If
    End Sub

    Private Sub UserIDComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UserIDComboBox.SelectedIndexChanged

    End Sub

    Private Sub RemarkTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles RemarkTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonSave.Focus()
        End If
    End Sub

    Private Sub RemarkTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemarkTextBox.TextChanged

    End Sub
End Class
End Namespace
