Namespace Core
    ''' <summary>
    ''' Small helpers the print server calls as DORVOLIO.Core.Tools.
    ''' </summary>
    Public Class Tools

        ''' <summary>True when the text reads as a number (the C# library's DORVOLIO.Tools.IsNumeric); Nothing and "" do not.</summary>
        Public Shared Function IsNumeric(ByVal value As Object) As Boolean
            Return DORVOLIO.Tools.IsNumeric(CStr(value))
        End Function

        ''' <summary>A duration in milliseconds as clock time, hh:mm:ss.fff, with the days before it when there are any.</summary>
        Public Shared Function 毫秒转日常时间格式(ByVal 毫秒 As Long) As String
            Dim t = TimeSpan.FromMilliseconds(毫秒)
            Return If(t.Days > 0, t.Days & "d ", "") & t.ToString("hh\:mm\:ss\.fff")
        End Function
    End Class
End Namespace
