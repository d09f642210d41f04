' On load, fills stock details for the product ID held by FormStockMoveOrders; the select button
' only closes the form.
Namespace tienda_Sql
Public Class FormStockSelect
    Private Sub FormStockSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Try
            ' Zero or negative IDs skip the query, leaving the table empty.
            If FormStockMoveOrders.ProductID1 > 0 Then
                FindFormOrders()
            End If

        Catch ex As Exception
            ' Any failure while filling shows this message instead of propagating.
            MsgBox("NO HAY DATOS")
        End Try
    End Sub
    Public Sub FindFormOrders()
        Me.StockDetailsTableAdapter.FillByStockProductID(Me.JalvitiaDataSet.StockDetails, FormStockMoveOrders.ProductID1)
    End Sub

    Private Sub ButtonSelect_Click(sender As Object, e As EventArgs) Handles ButtonSelect.Click
        Me.Close()
    End Sub
End Class
End Namespace
