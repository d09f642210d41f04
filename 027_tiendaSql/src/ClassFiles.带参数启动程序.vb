Namespace DORVOLIO
Partial Class ClassFiles
    ''' <summary>
    ''' Starts a program of the program's folder with one argument (quoted, its quotes escaped),
    ''' as 打印功能 starts the print program with its settings as JSON.
    ''' </summary>
    Public Shared Function 带参数启动程序(程序 As String, 参数 As String) As Process
        Dim 路径 = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, 程序)
        Return Process.Start(New ProcessStartInfo(If(IO.File.Exists(路径), 路径, 程序), """" & 参数.Replace("""", "\""") & """") With {.UseShellExecute = False})
    End Function
End Class
End Namespace
