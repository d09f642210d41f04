Namespace tienda_Sql
    ''' <summary>What a sale being edited or returned was made from: the customer-log entries of the
    ''' old ticket (its number and the ids of its sale, payment and deferred-payment lines) and the
    ''' voucher amount it carried. FormOrders fills it before it rewrites those entries.</summary>
    Public Class OrderFrom
        Public Property CusLogModiDelOldLogNo As String = ""
        Public Property CusLogModiDelOldLogID As Integer
        Public Property CusLogModiDelOldLogPayID As Integer
        Public Property CusLogModiDelOldLogPayDelayID As Integer
        Public Property Vouchers代金券 As Decimal
    End Class
End Namespace
