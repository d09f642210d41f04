' Closes the dialog from its OK or Cancel button, recording which one in DialogResult for the code
' that opened it.
Namespace tienda_Sql
Public Class DialogVcucher

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' The result is set before Close, so it is already recorded when the caller reads it.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
