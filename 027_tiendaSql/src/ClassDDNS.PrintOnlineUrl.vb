Namespace tienda_Sql
Partial Class ClassDDNS
    ''' <summary>The web of the online printers (客显接口.PiPrint posts the tickets to its /app/printonline).</summary>
    Friend Shared URL_quavevo As String = "http://quavevo.example"
End Class
End Namespace
