' Search box that sends type, a colon and the typed text, with single quotes stripped, to
' BtnClickII on every text change or Enter press.
Namespace tienda_Sql
Public Class UcSerch
    Public type As String = "MenuEditSerch"
    Private Sub btnSerch_Click(sender As Object, e As EventArgs) Handles btnClean.Click
        ' Clearing a non-empty box raises TextChanged too, so BtnClickII is called twice, both
        ' times with an empty search term.
        ProductName.Text = ""
        Call BtnClickII(type & ":" & ProductName.Text.Replace("'", ""))
    End Sub

    Private Sub ProductName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductName.TextChanged
        Call BtnClickII(type & ":" & ProductName.Text.Replace("'", ""))
    End Sub
    Private Sub ProductName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductName.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call BtnClickII(type & ":" & ProductName.Text.Replace("'", ""))
        End If
    End Sub

    Private Sub Me_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
