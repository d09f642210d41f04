Namespace tienda_Sql
Partial Class FormOrdersA4_2
    ''' <summary>The sale this A4 form prints (the older sale screen hands it after Show).</summary>
    Friend Sub OrdersA4_2(OrderID As Object)
        Prn_OrderID = Convert.ToInt32(OrderID)
    End Sub
End Class
End Namespace
