Imports System.Runtime.CompilerServices

Namespace tienda_Sql
''' <summary>The text's test the purchase form asks of a setting: IsNull when there is no text object at all.</summary>
Friend Module StringExtensions
    <Extension()>
    Friend Function IsNull(value As String) As Boolean
        Return value Is Nothing
    End Function
End Module
End Namespace
