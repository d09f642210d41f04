' Fills the Products table on load and saves edited rows back to the database when the navigator's
' save button is clicked.
Namespace tienda_Sql
Public Class FormProductadmin

    Private Sub ProductsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit first, or Update would miss it.
        Me.ProductsBindingSource.EndEdit()
        Me.ProductsTableAdapter.Update(Me.JalvitiaDataSet.Products)

    End Sub

    Private Sub FormProductadmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.JalvitiaDataSet.Products)

    End Sub
End Class
End Namespace
