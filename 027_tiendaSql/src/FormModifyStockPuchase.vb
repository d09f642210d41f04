' A form whose two public methods pass an order ID to ClassPurchase.Purchase_Stock_CalcNew,
' differing only in the mode string they send.
Namespace tienda_Sql
Public Class FormModifyStockPuchase

    ''' <summary>
    ''' OrderID is passed on unchanged and unchecked.
    ''' </summary>
    Public Sub Purchase_Stock_Calc(ByVal OrderID As Integer)
        ClassPurchase.Purchase_Stock_CalcNew(OrderID, "ADD")
    End Sub
    Public Sub Purchase_Stock_Calc_menos(ByVal OrderID As Integer)
        ClassPurchase.Purchase_Stock_CalcNew(OrderID, "ADDDev")
    End Sub

    Private Sub FormModifyStockPuchase_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
End Namespace
