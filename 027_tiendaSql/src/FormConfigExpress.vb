' Declares FormConfigExpress in the tienda_Sql namespace with an empty body.
Namespace tienda_Sql
Public Class FormConfigExpress

End Class
End Namespace
