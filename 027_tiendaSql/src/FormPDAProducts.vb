' Lists and edits the ProductsRemote rows in JalvitiaDataSet: the find box picks which rows the
' table adapter loads, and saving writes edits back through the same adapter.
Namespace tienda_Sql
Public Class FormPDAProducts
    Private Sub ProductsRemoteBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validating and ending the edit first commits the row being typed in, so Update also
        ' sends that last change.
        Me.Validate()
        Me.ProductsRemoteBindingSource.EndEdit()
        Me.ProductsRemoteTableAdapter.Update(Me.JalvitiaDataSet.ProductsRemote)

    End Sub

    Private Sub FormPDAProducts_Load(sender As Object, e As EventArgs) Handles Me.Load
        '更新布局
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        ' An empty box reloads every row unless the remote_noloadproductlist setting is on, while
        ' "*" reloads them regardless.
        If TextBoxFind.Text = "" Then
            If Not My.Settings.remote_noloadproductlist Then Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
        ElseIf TextBoxFind.Text = "*" Then
            Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
        Else
            Dim wh As String = ""


            ' The text gets % on both sides before FindSQL, e.g. "tea" becomes "%tea%".
            wh = "%" + TextBoxFind.Text + "%"
            Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, wh)
        End If

    End Sub
End Class
End Namespace
