Imports System.Net
Imports System.Net.Sockets
Imports tienda_Sql

' The sale's devices: the cash drawer (the sale's ToolStripButtonCash calls
' FormTicketHead.Open_CashDrawer) at a ticket printer listening on this machine.
Public Class SaleDevicesTests
    <Fact>
    Public Sub The_cash_drawer_gets_the_pulse_bytes_as_written()
        ' A port below 32768: the printer's address takes its port as an Int16.
        Dim l As TcpListener = Nothing
        For port = 21000 To 21999
            Try
                l = New TcpListener(IPAddress.Loopback, port)
                l.Start()
                Exit For
            Catch ex As SocketException
            End Try
        Next
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ipPrinterIpAdress, s.ipPrinterPort}
        Try
            s.ipPrinterIpAdress = "127.0.0.1"
            s.ipPrinterPort = CType(l.LocalEndpoint, IPEndPoint).Port.ToString()
            Dim got = Threading.Tasks.Task.Run(Function()
                                                   Using c = l.AcceptTcpClient(), ms As New IO.MemoryStream()
                                                       c.GetStream().CopyTo(ms)
                                                       Return ms.ToArray()
                                                   End Using
                                               End Function)
            Global.My.MyProject.Forms.FormTicketHead.Open_CashDrawer()
            Assert.Equal(New Byte() {27, AscW("p"c), 0, 25, 250}, got.Result)
        Finally
            s.ipPrinterIpAdress = before(0)
            s.ipPrinterPort = before(1)
            l.Stop()
        End Try
    End Sub
End Class
