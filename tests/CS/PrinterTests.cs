using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;
using DORVOLIO.Services;
using Xunit;

public class PrinterTests
{
    [Fact]
    public void PrnTxtSendsTheTicketToTheNetworkPrinter()
    {
        // The printer's port is read as a 16-bit number: take a free one below 32768.
        TcpListener listener = null;
        var port = 29100;
        for (; listener == null; port++)
        {
            try { listener = new TcpListener(IPAddress.Loopback, port); listener.Start(); }
            catch (SocketException) { listener = null; }
        }
        port--;
        var received = Task.Run(() =>
        {
            using (var client = listener.AcceptTcpClient())
            using (var memory = new MemoryStream())
            {
                client.GetStream().CopyTo(memory);
                return memory.ToArray();
            }
        });

        var result = Printer.Prn_txt("TIENDA", "Ticket 7", "2 x Pan", "TOTAL 3,00", "Mañana", $"127.0.0.1:{port}");

        Assert.True(received.Wait(5000));
        listener.Stop();
        var text = Encoding.ASCII.GetString(received.Result);
        Assert.Equal("Print sucess!", result);
        Assert.StartsWith("\u001b@", text);
        Assert.Contains("2 x Pan", text);
        Assert.Contains("Ma\u001bR\u0007|\u001bR\0ana", text);
        Assert.EndsWith("\u001dVA\u0003", text);
    }

    [Fact]
    public void PrnTxtToAnOfflineNetworkPrinterReportsTheFailure()
    {
        // A free port below 32768 that nothing listens on.
        var port = 29200;
        for (; ; port++)
        {
            try { var listener = new TcpListener(IPAddress.Loopback, port); listener.Start(); listener.Stop(); break; }
            catch (SocketException) { }
        }

        var result = Printer.Prn_txt("TIENDA", "Ticket 8", "1 x Pan", "TOTAL 1,50", "", $"127.0.0.1:{port}");

        Assert.StartsWith("Couldn't print to this printer: ", result);
    }
}
