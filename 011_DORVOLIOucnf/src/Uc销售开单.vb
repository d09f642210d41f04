''' <summary>
''' On load, keeps references to the Order_DetailsDataGridView and ProductsDataGridView column
''' collections in two fields.
''' </summary>
Public Class Uc销售开单
    Dim 单据 As DataGridViewColumnCollection
    Dim 商品 As DataGridViewColumnCollection

    Private Sub Uc销售开单_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        单据 = Order_DetailsDataGridView.Columns
        商品 = ProductsDataGridView.Columns
    End Sub

End Class
