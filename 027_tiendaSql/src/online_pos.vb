' Plain data record of four string properties, with no behaviour or validation.
Namespace tienda_Sql
Public Class online_pos
    Public Property Name As String
    Public Property TaxNo As String
    Public Property HDDID As String
    Public Property OnlineTime As String
End Class
End Namespace
