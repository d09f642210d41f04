Namespace tienda_Sql
Partial Class FormOrdersA4_2
    ''' <summary>The sale this A4 form prints, handed after Show (开单Beta): it is read and shown then.</summary>
    Friend Sub OrdersA4_2(OrderID As Object)
        Prn_OrderID = Convert.ToInt32(OrderID)
        Reload()
    End Sub
End Class
End Namespace
