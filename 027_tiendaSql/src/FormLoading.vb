Namespace tienda_Sql
Public Class FormLoading

    Private Sub FormLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Processes pending window messages once, while the form is loading.
        My.Application.DoEvents()
    End Sub

End Class
End Namespace
