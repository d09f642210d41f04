Namespace tienda_Sql
Partial Class FormProductEditor20
    ''' <summary>The price in the box in the sale's number format (FormatNumber_SaleDiamelBits); an empty box becomes 0.</summary>
    Private Sub 格式化(ByVal box As TextBox)
        If box.Text.Length = 0 Then box.Text = "0"
        box.Text = FormatNumber_SaleDiamelBits(box.Text)
    End Sub
End Class
End Namespace
