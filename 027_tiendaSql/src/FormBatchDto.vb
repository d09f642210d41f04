' Closes the form, either reporting DialogResult.Yes from ButtonOK or, from Button2, without
' setting any result.
Namespace tienda_Sql
Public Class FormBatchDto


    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        DialogResult = DialogResult.Yes
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
End Namespace
