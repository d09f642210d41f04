Imports Newtonsoft.Json

Namespace DORVOLIO
''' <summary>
''' Conversions of the program's objects to text: an object as JSON, as 打印功能 hands its print
''' settings to the print program.
''' </summary>
Public NotInheritable Class ConventUtil
    Public Shared Function ObjectToJson(obj As Object) As String
        Return JsonConvert.SerializeObject(obj)
    End Function
End Class
End Namespace
