' Fills the categories table when the form opens, and Button1 closes it with DialogResult.Yes so
' the caller can check it.
Namespace tienda_Sql
Public Class FormSelectCategory

    Private Sub FormSelectCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CategoriesTableAdapter.FillBy(Me.JalvitiaDataSet.Categories)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub
End Class
End Namespace
