' Log panel control whose button hides the panel without disposing it.
Namespace tienda_Sql
Public Class UcLog
    Private Sub btnHide_Click(sender As Object, e As EventArgs) Handles btnHide.Click
        Hide()
    End Sub
End Class
End Namespace
