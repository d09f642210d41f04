''' <summary>
''' Writes timestamped debug messages with a tag, but only while the shared flag is switched on.
''' </summary>
Public Module 全局调试

    ''' <summary>
    ''' Starts false, so Log writes nothing until code in this assembly sets it true.
    ''' </summary>
    Friend ConsoleWriteLine As Boolean = False

    ''' <summary>
    ''' 日志输出
    ''' </summary>
    Public Sub Log(LogStr As String, Optional tag1 As String = "", Optional 级别 As Integer = 0)
        If ConsoleWriteLine Then
            Debug.WriteLine($"时间 {Date.Now} :  {LogStr}  , Tag {tag1} ")
        End If
    End Sub


End Module
