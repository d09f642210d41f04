Namespace tienda_Sql
Partial Module ModuleMain

    ''' <summary>
    ''' Where the caller stands, for the error logs: "Class.Method" of the calling method, then the
    ''' given text.
    ''' </summary>
    Friend Function DsDebug(text As String) As String
        Dim caller = New StackFrame(1).GetMethod()
        Return If(caller Is Nothing, "", caller.DeclaringType?.Name & "." & caller.Name & " ") & text
    End Function

End Module
End Namespace
