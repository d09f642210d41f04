Namespace tienda_Sql
Public Class FormProductadminDB
    Private Sub ProductsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        ' Validation and EndEdit commit the current row's pending edit first, so Update sends it
        ' to the database along with the other changed rows.
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.ProductsTableAdapter.Update(Me.JalvitiaDataSet.Products)

    End Sub

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the form's controls already exist.
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)


    End Sub

    Private Sub FormProductadminDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the Products table on load, giving the bound controls rows to edit and save.
        Me.ProductsTableAdapter.Fill(Me.JalvitiaDataSet.Products)

    End Sub
End Class
End Namespace
