Namespace tienda_Sql
' The module's members that the settings and sync forms name and no file of the program held.
Partial Module ModuleMain
    ''' <summary>A log line as Log writes it; the sync's third argument (what the line is about) adds nothing to it.</summary>
    Friend Sub Log(ByVal msg As String, ByVal tag As String, ByVal 对象 As Object)
        Log(msg, tag)
    End Sub
End Module
End Namespace
