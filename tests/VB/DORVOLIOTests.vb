Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks

Public Class DORVOLIOTests
    ' A ticket printed as the program prints it (Class_ESC_POS.Prn_txt to the printer setting)
    ' reaches an ESC/POS printer listening on this machine: reset, text, ñ as ESC R, cut.
    <Fact>
    Public Sub TicketReachesPrinterListener()
        Dim listener As TcpListener = Nothing
        Dim port As Integer
        For port = 19100 To 19199
            Try
                listener = New TcpListener(IPAddress.Loopback, port)
                listener.Start()
                Exit For
            Catch ex As SocketException
                listener = Nothing
            End Try
        Next
        Assert.NotNull(listener)
        Try
            Dim received As Task(Of Byte()) = Task.Run(Function()
                                                           Using client = listener.AcceptTcpClient(), ms As New IO.MemoryStream()
                                                               client.GetStream().CopyTo(ms)
                                                               Return ms.ToArray()
                                                           End Using
                                                       End Function)
            DORVOLIO.Class_ESC_POS.CFG_PrinterED = "127.0.0.1:" & port
            Dim res = DORVOLIO.Class_ESC_POS.Prn_txt("TIENDA", "Ticket 17", "1 x Piña 2,50", "TOTAL 2,50", "Gracias", DORVOLIO.Class_ESC_POS.CFG_PrinterED, "9100", True, True, False, False)
            Assert.True(received.Wait(5000))
            Dim text = Encoding.GetEncoding("GB2312").GetString(received.Result)
            Assert.Equal("Print sucess!", res)
            Assert.StartsWith(ChrW(27) & "@", text)
            Assert.Contains("TIENDA", text)
            Assert.Contains("Pi" & ChrW(27) & "R" & ChrW(7) & "|" & ChrW(27) & "R" & ChrW(0) & "a 2,50", text)
            Assert.EndsWith(ChrW(29) & "V" & ChrW(65) & ChrW(3), text)
        Finally
            listener.Stop()
        End Try
    End Sub
End Class
