Namespace tienda_Sql
Public Class FormStockDB

    Private Sub StockBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.StockBindingSource.EndEdit()
        Me.StockTableAdapter.Update(Me.JalvitiaDataSet.Stock)

    End Sub

    Private Sub FormStockDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Reuses the reload handler for the first fill.
        Me.Button1.PerformClick()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each adapter clears its table before filling, so reloading drops unsaved grid edits.
        Me.StockNameTableAdapter.Fill(Me.JalvitiaDataSet.StockName)
        Me.StockDetailsListTableAdapter.Fill(Me.JalvitiaDataSet.StockDetailsList)
        Me.StockDetailsTableAdapter.Fill(Me.JalvitiaDataSet.StockDetails)
        Me.StockTableAdapter.Fill(Me.JalvitiaDataSet.Stock)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Commit the cell still being edited first, or Update misses it; the grid then shows its rows again from the
        ' table (Mono's grid showed the row committed here twice, as 尺寸's save says).
        Me.Validate()
        Me.StockNameBindingSource.EndEdit()
        Me.StockNameBindingSource.ResetBindings(False)
        Me.StockNameTableAdapter.Update(Me.JalvitiaDataSet.StockName)

    End Sub
End Class
End Namespace
