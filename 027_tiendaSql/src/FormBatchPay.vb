' Closes the form with DialogResult.Yes when OK is pressed, or DialogResult.Cancel when Cancel is
' pressed.
Namespace tienda_Sql
Public Class FormBatchPay

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' Callers detect confirmation by checking for Yes, not OK.
        DialogResult = DialogResult.Yes

        Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub


End Class
End Namespace
