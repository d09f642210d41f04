Namespace tienda_Sql
Partial Public Class FormProduct
    ''' <summary>
    ''' Which screen opened the picker ("Orders", "FormOrders_Style2" …), the form's own name for
    ''' ModuleMain.FormProduct_Orders_Format.
    ''' </summary>
    Friend Property Orders_Format As String
        Get
            Return FormProduct_Orders_Format
        End Get
        Set(value As String)
            FormProduct_Orders_Format = value
        End Set
    End Property
End Class
End Namespace
