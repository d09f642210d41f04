Namespace tienda_Sql
Partial Public Class FormOrdersList
    ''' <summary>True while the list is open to pick a sale for the older sale screen (FormOrders_Style2).</summary>
    Friend mode As Boolean
End Class
End Namespace
