Namespace tienda_Sql
    ''' <summary>One line of a direct stock-in: the product's barcode, the quantity entered and the
    ''' line's JSON extras (FormPurchaseDirect collects them while it saves the grid).</summary>
    Public Class DirectDto
        Public Property BarCode As String
        Public Property Quantity As Decimal
        Public Property fjson As String
    End Class
End Namespace
