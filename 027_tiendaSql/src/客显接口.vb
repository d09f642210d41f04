Imports System.IO.Ports

Namespace tienda_Sql
''' <summary>
''' The customer (pole) display that 外设.客户显示屏 writes to: a two-line display of DSPLine
''' characters a line on the serial port of the settings (ListBoxSerialPortNames, 9600 baud). Each
''' text clears the display (form feed) and fills both lines. With no port set nothing is sent.
''' </summary>
Friend Class 客显接口

    ''' <summary>
    ''' A text of up to two lines (vbNewLine between them).
    ''' </summary>
    Friend Shared Sub SendSerialData2(text As String)
        Dim lines = If(text, "").Replace(vbCrLf, vbLf).Split(CChar(vbLf))
        写入(lines(0), If(lines.Length > 1, lines(1), ""))
    End Sub

    ''' <summary>
    ''' A caption with its value at the right end of the first line (total, change), and a second
    ''' line.
    ''' </summary>
    Friend Shared Sub SendSerialData(caption As String, value As String, Optional secondLine As String = "")
        Dim width = CInt(My.Settings.DSPLine)
        写入(caption & If(value, "").PadLeft(Math.Max(0, width - caption.Length)), secondLine)
    End Sub

    ''' <summary>
    ''' A command for the display: RESET leaves it blank.
    ''' </summary>
    Friend Shared Sub SendDSP2monito(command As String)
        If command = "RESET" Then 写入("", "")
    End Sub

    Private Shared Sub 写入(line1 As String, line2 As String)
        If String.IsNullOrEmpty(My.Settings.ListBoxSerialPortNames) Then Return
        Dim width = CInt(My.Settings.DSPLine)
        Using port As New SerialPort(My.Settings.ListBoxSerialPortNames, 9600)
            port.Open()
            port.Write(ChrW(12) & If(line1, "").PadRight(width).Substring(0, width) & If(line2, "").PadRight(width).Substring(0, width))
        End Using
    End Sub
End Class
End Namespace
