' Holds two shared, assembly-visible references, an object and a form, both starting as Nothing.
Namespace tienda_Sql
Public Class ClassMain
    Friend Shared f1 As Object = Nothing
    Friend Shared f2 As Form = Nothing
End Class

End Namespace
