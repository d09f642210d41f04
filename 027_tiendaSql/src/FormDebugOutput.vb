' Form class whose Load handler is empty, so loading does nothing.
Namespace tienda_Sql
Public Class FormDebugOutput


    Private Sub FormDebugOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
End Namespace
