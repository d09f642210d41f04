Namespace tienda_Sql
''' <summary>
''' The debug output window under the name its callers use (FormSentMail, ModuleMain.Config_log):
''' FormDebugOutput with config_log, which appends one timed line. With "never show again"
''' (NeverShowDebug) ticked, the lines are still kept but the window stays hidden.
''' </summary>
Public Class FormOuput
    Inherits FormDebugOutput

    Public Sub config_log(info As String, Optional write As Boolean = True)
        Dim line = Now.ToString("yyyy-MM-dd HH:mm:ss") & "  " & info
        TextBox1.AppendText(line & vbCrLf)
        If write Then Trace.WriteLine(line)
        If My.Settings.NeverShowDebug Then Hide()
    End Sub
End Class
End Namespace
