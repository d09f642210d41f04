Imports System.Text
Imports DORVOLIO.Services

Public Class Class_ESC_POS

    Shared Function MsgBoxDS(ByVal InfoChn As String, Optional ByVal Infotitle As String = "系统提示") As Integer
        Return MsgBox(InfoChn, vbOKOnly, Infotitle)
    End Function

    ''' <summary>
    ''' 使用ESC指令打印小票
    ''' </summary>
    ''' <param name="strOutputData">小票的内容</param>
    ''' <param name="printer">打印机的名字</param>
    ''' <param name="PRINT_PREVIEW">是否预览</param>
    Public Shared Function ESC_POS_Write(ByVal strOutputData As String, ByVal printer As String, Optional ByVal PRINT_PREVIEW As Boolean = False)

        '弹出显示，调试用
        strOutputData = Printer_ESC_POS.TransESpos(strOutputData)
        If PRINT_PREVIEW Then
            MsgBox(strOutputData)
        Else
            Try
                If printer.IndexOf("\\") <> -1 Then
                    Dim key As String
                    ' Text after the first colon is dropped, so "\\host\prn:x" prints to
                    ' "\\host\prn".
                    If printer.IndexOf(":") > 0 Then
                        Dim ss() = printer.Split(":")
                        printer = IIf(ss.Length > 0 AndAlso Not ss(0) Is Nothing, ss(0), printer)
                    End If
                    My.Computer.FileSystem.WriteAllText(Printer_ESC_POS.PrnfilePath, strOutputData, False, System.Text.Encoding.GetEncoding("GB2312"))
                    key = "print /D:" + printer + " " + Printer_ESC_POS.PrnfilePath
                    ' Shell does not wait, so "OK" comes back before the print command
                    ' finishes.
                    Dim num As String = Shell(key, AppWinStyle.Hide, False)
                    Return "OK"
                ElseIf printer.Split(".").Length > 2 Then
                    Printer_ESC_POS.SocketPrn(strOutputData, printer, 9100)
                    Return "OK"
                End If
            Catch ex As Exception
            End Try
            ' Reached when the name is neither a share nor dotted address, or when either of
            ' those paths throws.
            Printer_ESC_POS.ESC_POS_Write(strOutputData, printer, PRINT_PREVIEW)
        End If

        Return "OK"
    End Function
End Class
