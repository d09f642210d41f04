Namespace tienda_Sql
Partial Class UcSerch
    ''' <summary>
    ''' The search box's text as "type:text" (type names what the host searches, "MenuEditSerch"
    ''' by default), on each change, on clearing and on Enter.
    ''' </summary>
    Public Event BtnClick(msg As String)

    Private Sub BtnClickII(msg As String)
        RaiseEvent BtnClick(msg)
    End Sub
End Class
End Namespace
