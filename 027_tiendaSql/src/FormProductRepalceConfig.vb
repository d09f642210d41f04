' Declares the class inside the namespace, with no members defined here.
Namespace tienda_Sql
Public Class FormProductRepalceConfig


End Class
End Namespace
