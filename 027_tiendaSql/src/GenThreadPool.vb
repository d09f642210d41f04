Namespace tienda_Sql
Friend Class GenThreadPool
    ''' <summary>
    ''' 模板线程池
    ''' </summary>

    Public Sub DoWork()
    End Sub
End Class
End Namespace
