Namespace tienda_Sql
Partial Module ModuleMain
    ''' <summary>
    ''' The order whose voucher (代金券, a remark "V&lt;order&gt;") the sale being checked out redeems;
    ''' FormOrders' save withdraws that voucher.
    ''' </summary>
    Friend Vouchers As String
End Module
End Namespace
