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

    ''' <summary>The program's one cache (window colours, colour tags), made when first used.</summary>
    Friend ReadOnly Property 全局缓存 As 缓存
        Get
            Return 缓存.Create()
        End Get
    End Property

End Module
End Namespace
