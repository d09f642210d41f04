Namespace tienda_Sql
''' <summary>
''' A message for the virtual customer display (FormVDSP), sent on the "MessengerVDSP" token: the
''' text, and whether it replaces the text shown (清空) or is appended to it.
''' </summary>
Public Class POSDSP
    Public Property msg As String
    Public Property 清空 As Boolean
End Class
End Namespace
