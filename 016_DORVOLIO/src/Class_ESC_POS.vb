' Sends ESC/POS ticket text, converted by the inherited TransESpos, to a printer chosen by the
' shape of its name. A name containing "\\" is printed by writing a GB2312 file and running the
' shell print command; a name with more than two dots goes to a socket on port 9100. Anything
' else, or any exception in those routes, falls back to the base class writer. ReadPrnGUIDKey maps
' a USB hardware id to a device path through the registry.
Imports System.Text
Imports DORVOLIO.Services

Public Class Class_ESC_POS
    Inherits Printer_ESC_POS

    ''' <summary>The ticket printer the program prints to (a share, an address with an optional :port, or a port name).</summary>
    Public Shared CFG_PrinterED As String = ""

    Public Const GENERIC_READ As UInteger = &H80000000UI
    Public Const GENERIC_WRITE As UInteger = &H40000000UI
    Public Const OPEN_EXISTING As Integer = 3

    Public Declare Unicode Function CreateFileW Lib "kernel32" (lpFileName As String, dwDesiredAccess As UInteger, dwShareMode As Integer, lpSecurityAttributes As IntPtr, dwCreationDisposition As Integer, dwFlagsAndAttributes As Integer, hTemplateFile As IntPtr) As Microsoft.Win32.SafeHandles.SafeFileHandle
    Public Declare Unicode Function CreateFileW Lib "kernel32" (lpFileName As String, dwDesiredAccess As UInteger, dwShareMode As Integer, lpSecurityAttributes As Integer, dwCreationDisposition As Integer, dwFlagsAndAttributes As Integer, hTemplateFile As Integer) As Microsoft.Win32.SafeHandles.SafeFileHandle

    ''' <summary>
    ''' The device path of the USB printer whose hardware id ("USB\VID_…&amp;PID_…") is given, read
    ''' from the USB printing interface class of the registry; the id itself when none is found.
    ''' </summary>
    Public Shared Function ReadPrnGUIDKey(ByVal usbId As String) As String
        Try
            Dim key = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\DeviceClasses\{28d78fad-5a12-11d1-ae5b-0000f803a8c2}")
            If key IsNot Nothing Then
                ' Subkey names use "#" where the id has "\", so "usb\vid_0483&pid_5720" becomes
                ' "USB#VID_0483&PID_5720" for the case-insensitive Contains match.
                Dim vid As String = usbId.ToUpper().Replace("\", "#")
                For Each name In key.GetSubKeyNames()
                    ' The first matching subkey wins, and its "##?#" prefix becomes the "\\?\"
                    ' device-path prefix.
                    If name.ToUpper().Contains(vid) Then Return name.Replace("##?#", "\\?\")
                Next
            End If
        Catch ex As Exception
        End Try
        ' Reached on no match, a missing key, or a swallowed registry error.
        Return usbId
    End Function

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
                    ' A ":" after the first character marks a suffix, so "\\host\prn:9100" keeps
                    ' only "\\host\prn".
                    If printer.IndexOf(":") > 0 Then
                        Dim ss() = printer.Split(":")
                        printer = IIf(ss.Length > 0 AndAlso Not ss(0) Is Nothing, ss(0), printer)
                    End If
                    My.Computer.FileSystem.WriteAllText(Printer_ESC_POS.PrnfilePath, strOutputData, False, System.Text.Encoding.GetEncoding("GB2312"))
                    key = "print /D:" + printer + " " + Printer_ESC_POS.PrnfilePath
                    ' Runs hidden without waiting, so "OK" is returned before printing finishes.
                    Dim num As String = Shell(key, AppWinStyle.Hide, False)
                    Return "OK"
                ElseIf printer.Split(".").Length > 2 Then
                    Printer_ESC_POS.SocketPrn(strOutputData, printer, 9100)
                    Return "OK"
                End If
            Catch ex As Exception
            End Try
            ' Exceptions from both routes above are swallowed, so a failing share or socket
            ' attempt also ends here.
            Printer_ESC_POS.ESC_POS_Write(strOutputData, printer, PRINT_PREVIEW)
        End If

        Return "OK"
    End Function
End Class
