' Treats two ProductsComparison items as equal when their UserCode values match, for hashing or
' set operations.
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Friend Class ProductNoComparer
    Implements IEqualityComparer(Of ProductsComparison)

    Public Overloads Function Equals(x As ProductsComparison, y As ProductsComparison) As Boolean Implements IEqualityComparer(Of ProductsComparison).Equals
        If x Is Nothing Then
            Return y Is Nothing
        Else
            Return y IsNot Nothing AndAlso x.UserCode = y.UserCode
        End If
    End Function

    Public Overloads Function GetHashCode(p As ProductsComparison) As Integer Implements IEqualityComparer(Of ProductsComparison).GetHashCode
        If p Is Nothing Then
            Return 0
        Else
            ' VB's = treats a Nothing string as empty, so hashing Nothing as String.Empty keeps
            ' equal items' hash codes equal.
            Return If(p.UserCode, String.Empty).GetHashCode()
        End If
    End Function
End Class
End Namespace
