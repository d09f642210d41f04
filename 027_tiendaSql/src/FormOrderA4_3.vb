Namespace tienda_Sql
''' <summary>The A4 delivery note of an order (FormOrders, FormOrdersList), under the name they use: FormOrdersA4_2, which takes Prn_OrderID.</summary>
Friend Class FormOrderA4_3
    Inherits FormOrdersA4_2
End Class
End Namespace
