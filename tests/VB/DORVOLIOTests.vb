Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks
Imports System.IO
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports MiniExcelLibs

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

    ' A grid showing a DataTable, exported as the program exports it (silently, under the export
    ' folder of the settings): an .xlsx with the grid's headers and rows.
    <Fact>
    Public Sub GridOfADataTableExportedToExcel()
        Dim dt As New DataTable()
        dt.Columns.Add("BarCode", GetType(String))
        dt.Columns.Add("Quantity", GetType(Integer))
        dt.Rows.Add("8410001", 3)
        dt.Rows.Add("8410002", 12)
        Dim services As New ServiceCollection()
        services.AddSingleton(Of GlobalValue)()
        Dim sp = services.BuildServiceProvider()
        Dim dir = Path.Combine(Path.GetTempPath(), "exp-" & Guid.NewGuid().ToString("N"))
        sp.GetRequiredService(Of GlobalValue)().appSetting.AfterCheckoutExportPath = dir
        DORVOLIO.ClassExpToFile.ServiceProvider = sp
        Try
            Using f As New Form(), dgv As New DataGridView()
                f.Controls.Add(dgv)
                dgv.DataSource = dt
                f.Show()
                dgv.Columns("Quantity").HeaderText = "Cantidad"
                Dim file = DORVOLIO.ClassExpToFile.ExpExcel(True, False, "", dgv, "Ventas 2024/03", 1, False, False, True, False, "", Nothing)
                Assert.Equal(Path.Combine(dir, "EXP_SUP", "Ventas 2024-03.xlsx"), file)
                Dim rows = MiniExcel.Query(file, useHeaderRow:=True).Cast(Of IDictionary(Of String, Object)).ToList()
                Assert.Equal(2, rows.Count)
                Assert.Equal("8410002", CStr(rows(1)("BarCode")))
                Assert.Equal(12, CInt(rows(1)("Cantidad")))
            End Using
        Finally
            If Directory.Exists(dir) Then Directory.Delete(dir, True)
        End Try
    End Sub
End Class
