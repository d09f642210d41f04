// NO SQL SERVER. A stand-in for Microsoft SQL Server, which Debian does not have: it answers System.Data.SqlClient
// (also Mono's) over the TDS protocol on 127.0.0.1 and keeps the data in SQLite, one file per Initial Catalog in a
// data folder. It rewrites the T-SQL that the program sends into SQLite's dialect as far as the program's jobs need.
// A working subset only: no encryption, no authentication check, no MARS, no hardening.
// Usage: dotnet SqlServer.dll [--port 1433] [--data folder] [--init catalog=script.sql]
// --init runs a schema script on a catalog that has no file yet (as the program's own database ships with its tables).
using System.Net;
using System.Net.Sockets;

namespace SqlServerStandIn;

public static class Program
{
    public static string DataFolder = "data";

    public static int Main(string[] args)
    {
        int port = 1433;
        var inits = new List<string>();
        for (int i = 0; i + 1 < args.Length; i++)
        {
            if (args[i] == "--port") port = int.Parse(args[++i]);
            else if (args[i] == "--data") DataFolder = args[++i];
            else if (args[i] == "--init") inits.Add(args[++i]);
        }
        Directory.CreateDirectory(DataFolder);
        foreach (var init in inits)
        {
            var (catalog, script) = (init[..init.IndexOf('=')], init[(init.IndexOf('=') + 1)..]);
            if (File.Exists(Path.Combine(DataFolder, catalog + ".db"))) continue;
            new TSqlEngine(catalog).Execute(File.ReadAllText(script), new Dictionary<string, object>(), out var error);
            if (error != null) { Console.Error.WriteLine($"{script}: {error.Message}"); return 1; }
        }
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in (SQLite in {Path.GetFullPath(DataFolder)}) listening on 127.0.0.1,{port}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            client.NoDelay = true;
            new Thread(() =>
            {
                try { new TdsSession(client.GetStream()).Run(); }
                catch (Exception e) when (e is IOException || e is EndOfStreamException || e is SocketException) { }
                catch (Exception e) { Console.Error.WriteLine(e); }
                finally { client.Close(); }
            }) { IsBackground = true }.Start();
        }
    }
}
