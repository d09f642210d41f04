' Plain data record pairing a message with Name, HDDID and a time string.
Namespace tienda_Sql
Public Class pos_msg
    Public Property Name As String
    Public Property Message As String
    Public Property HDDID As String
    Public Property Time As String
End Class
End Namespace
