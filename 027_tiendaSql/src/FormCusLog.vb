Namespace tienda_Sql
''' <summary>A customer's account log (FormCustomerDetails20): FormCusLog2 with the customer's name in the title.</summary>
Friend Class FormCusLog
    Inherits FormCusLog2

    Public Cname As String = ""

    Private Sub FormCusLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Cname <> "" Then Text = Text & " - " & Cname
    End Sub
End Class
End Namespace
