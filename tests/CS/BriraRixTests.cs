using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using BriraRix;
using Xunit;

/// <summary>
/// The BriraRix machine played by a small HTTPS listener on 127.0.0.1: it answers each operation= of the
/// web service with the JSON the client reads.
/// </summary>
public sealed class BriraRixMachine : IDisposable
{
    private readonly TcpListener listener = new TcpListener(IPAddress.Loopback, 0);
    private readonly X509Certificate2 certificate;
    public readonly List<string> Requests = new List<string>();
    public Func<string, string> Answer;

    public BriraRixMachine(Func<string, string> answer)
    {
        Answer = answer;
        // A self-signed certificate for 127.0.0.1, made by openssl for this run.
        var dir = Path.Combine(Path.GetTempPath(), "brirarix-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(dir);
        Run("req -x509 -newkey rsa:2048 -nodes -keyout k.pem -out c.pem -subj /CN=127.0.0.1 -days 1", dir);
        Run("pkcs12 -export -out c.pfx -inkey k.pem -in c.pem -passout pass:t -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", dir);
        certificate = new X509Certificate2(Path.Combine(dir, "c.pfx"), "t", X509KeyStorageFlags.Exportable);
        listener.Start();
        Task.Run(Serve);
    }

    private static void Run(string arguments, string dir)
    {
        var start = new System.Diagnostics.ProcessStartInfo("openssl", arguments) { WorkingDirectory = dir, UseShellExecute = false, RedirectStandardError = true };
        using (var process = System.Diagnostics.Process.Start(start))
        {
            process.StandardError.ReadToEnd();
            process.WaitForExit();
        }
    }

    public string Address => "127.0.0.1:" + ((IPEndPoint)listener.LocalEndpoint).Port;

    private async Task Serve()
    {
        while (true)
        {
            TcpClient client;
            try { client = await listener.AcceptTcpClientAsync(); }
            catch { return; }
            _ = Task.Run(() => Reply(client));
        }
    }

    private void Reply(TcpClient client)
    {
        using (client)
        using (var ssl = new SslStream(client.GetStream()))
        {
            ssl.AuthenticateAsServer(certificate, false, System.Security.Authentication.SslProtocols.Tls12, false);
            var reader = new StreamReader(ssl, Encoding.ASCII);
            var path = reader.ReadLine()?.Split(' ')[1] ?? "";
            while (!string.IsNullOrEmpty(reader.ReadLine())) { }
            string body;
            lock (Requests)
            {
                Requests.Add(Uri.UnescapeDataString(path));
                body = Answer(Uri.UnescapeDataString(path));
            }
            var bytes = Encoding.UTF8.GetBytes(body);
            var head = Encoding.ASCII.GetBytes($"HTTP/1.1 200 OK\r\nContent-Type: application/json\r\nContent-Length: {bytes.Length}\r\nConnection: close\r\n\r\n");
            ssl.Write(head, 0, head.Length);
            ssl.Write(bytes, 0, bytes.Length);
            ssl.Flush();
        }
    }

    public void Dispose() => listener.Stop();
}

public class BriraRixTests
{
    [Fact]
    public async Task SaleStartsWaitsForTheMachineAndReturnsWhatWasPaid()
    {
        // The customer puts 20.00 in for a 12.50 sale and the machine gives 7.50 back.
        using (var machine = new BriraRixMachine(path =>
               path.Contains("operation=askOperation&")
                   ? "{\"code\":1,\"response\":{\"operation\":{\"operationId\":7,\"operation\":{\"operationid\":7,\"state\":\"F\",\"total\":1250,\"totalin\":2000,\"totalout\":-750}}}}"
                   : "{\"code\":1,\"response\":{\"operation\":{\"operationId\":7}}}"))
        {
            var service = new BriraRixServices();
            service.Init(machine.Address, "caja", "secreto", "Caja1", "Ana");

            var result = await service.BriraRix收银机工作流Async(12.50M);

            Assert.Equal(12.50M, result.OrderPaid);
            Assert.Equal(1, result.Code);
            Assert.Contains("operation=startOperation&name=caja&password=secreto&type=1&posid=Caja1&posuser=Ana", machine.Requests[0]);
            Assert.Contains("&parameters={\"amount\":\"1250\"}", machine.Requests[0]);
            Assert.Contains(machine.Requests, r => r.Contains("operation=acknowledgeOperationId&") && r.Contains("operationId=7"));
            Assert.Contains("operation=setOperationImported&", machine.Requests[machine.Requests.Count - 1]);
        }
    }

    [Fact]
    public async Task ANegativeAmountIsARefund()
    {
        using (var machine = new BriraRixMachine(path =>
               path.Contains("operation=askOperation&")
                   ? "{\"code\":1,\"response\":{\"operation\":{\"operationId\":8,\"operation\":{\"state\":\"F\",\"total\":500,\"totalin\":0,\"totalout\":-500}}}}"
                   : "{\"code\":1,\"response\":{\"operation\":{\"operationId\":8}}}"))
        {
            var service = new BriraRixServices();
            service.Init(machine.Address, "caja", "secreto", "Caja1", "Ana");

            var result = await service.BriraRix收银机工作流Async(-5M);

            Assert.Contains("&type=2&", machine.Requests[0]);
            Assert.Equal(-5M, result.OrderPaid);
        }
    }
}
