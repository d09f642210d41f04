' Declares an empty form class with no members of its own.
Namespace tienda_Sql
Public Class FormErr

End Class
End Namespace
