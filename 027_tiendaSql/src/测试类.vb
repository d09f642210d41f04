' Holds an empty class and a generic one-field holder.
Namespace tienda_Sql
Public Class 测试类

End Class

Friend Class SampleGeneric(Of T)
    Public Field As T

End Class
End Namespace
