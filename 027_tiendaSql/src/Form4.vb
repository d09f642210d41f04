' Loads the TransString table when the form opens and saves edited rows back through the same
' table adapter on the navigator's save click.
Namespace tienda_Sql
Public Class Form4

    Private Sub TransStringBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransStringBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row still being edited so the following Update includes it.
        Me.TransStringBindingSource.EndEdit()
        Me.TransStringTableAdapter.Update(Me.JalvitiaDataSet.TransString)

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransStringTableAdapter.Fill(Me.JalvitiaDataSet.TransString)

    End Sub
End Class
End Namespace
