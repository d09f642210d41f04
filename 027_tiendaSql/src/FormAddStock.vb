Namespace tienda_Sql
Public Class FormAddStock
    ''保存
    Private Sub StockBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the focused control's text and the row being edited into the
        ' table, or Update misses the last change.
        Me.Validate()
        Me.StockBindingSource.EndEdit()
        Me.StockTableAdapter.Update(Me.WmsDataSet.Stock)
    End Sub

    ''加载数据
    Private Sub FormAddStock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '加载数据
        Me.ProductsTableAdapter.Fill(Me.WmsDataSet.Products)
        ' Lookup tables load before Stock so the combo boxes can match each entry's stored value.
        Me.StockNameTableAdapter.Fill(Me.WmsDataSet.StockName)
        Me.StockTableAdapter.Fill(Me.WmsDataSet.Stock)

    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Me.Validate()
        Me.StockBindingSource.EndEdit()
        Me.StockTableAdapter.Update(Me.WmsDataSet.Stock)
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub ButtonFindStockid_Click(sender As Object, e As EventArgs) Handles ButtonFindStockid.Click
    End Sub
End Class
End Namespace
