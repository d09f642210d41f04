// Stand-in for the Cashlogy cash machine behind its connector program: a TCP server on 127.0.0.1 that answers
// "#CMD#args#" commands with "#code#data#" replies, in cents. It keeps a float of coins and notes, counts the cash a
// customer puts in (Insert) while a collection (#B#, #A#, #C#) is open, and pays amounts out (#P#) from its float.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Threading.Tasks;

namespace CashlogyConnectorStandIn
{
    public sealed class CashlogyMachine : IDisposable
    {
        private static readonly int[] Values = { 5000, 2000, 1000, 500, 200, 100, 50, 20, 10, 5, 2, 1 };

        private readonly TcpListener listener;
        private readonly object gate = new object();
        private readonly Dictionary<int, int> inventory = Values.ToDictionary(v => v, v => 10);
        private int deposited;
        private bool collecting;

        public readonly List<string> Commands = new List<string>();

        public CashlogyMachine(int port = 0)
        {
            listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Task.Run(Serve);
        }

        public int Port => ((IPEndPoint)listener.LocalEndpoint).Port;

        public int Pieces(int cents)
        {
            lock (gate) return inventory[cents];
        }

        public void SetPieces(int cents, int pieces)
        {
            lock (gate) inventory[cents] = pieces;
        }

        /// <summary>The customer puts a coin or a note in; refused while no collection is open.</summary>
        public bool Insert(int cents)
        {
            lock (gate)
            {
                if (!collecting || !inventory.ContainsKey(cents)) return false;
                inventory[cents]++;
                deposited += cents;
                Monitor.PulseAll(gate);
                return true;
            }
        }

        private async Task Serve()
        {
            while (true)
            {
                TcpClient client;
                try { client = await listener.AcceptTcpClientAsync(); }
                catch { return; }
                _ = Task.Run(() => Talk(client));
            }
        }

        private void Talk(TcpClient client)
        {
            using (client)
            {
                var stream = client.GetStream();
                var buffer = new byte[4096];
                int n;
                try
                {
                    while ((n = stream.Read(buffer, 0, buffer.Length)) > 0)
                    {
                        var cmd = Encoding.ASCII.GetString(buffer, 0, n);
                        var reply = Encoding.UTF8.GetBytes(Answer(cmd));
                        stream.Write(reply, 0, reply.Length);
                    }
                }
                catch (Exception)
                {
                }
            }
        }

        private string Answer(string cmd)
        {
            var f = cmd.Split('#');
            lock (gate)
            {
                Commands.Add(cmd);
                switch (f.Length > 1 ? f[1] : "")
                {
                    case "I": return "#0#1.0.0-standin#";
                    case "E": case "Z": case "G": case "O": case "L": case "?": case "N": case "M": case "V": case "S": case "R": case "F": case "K":
                        return "#0#";
                    case "W": return "#0#0#";
                    case "GV": return "#0#{\"General\":[{\"Index\":0,\"Valid\":1,\"SerialNumber\":\"CL-STANDIN-0001\"}]}#";
                    case "B":
                    case "A":
                        collecting = true;
                        deposited = 0;
                        return "#0#";
                    case "Q": return $"#0#{deposited}#";
                    case "J":
                        collecting = false;
                        return $"#0#{deposited}#";
                    case "!":
                        collecting = false;
                        return "#WR:CANCEL#";
                    case "T":
                    case "GC":
                        return $"#0#{inventory.Sum(a => a.Key * a.Value)}#";
                    case "Y":
                        return "#0#" + string.Join("#", inventory.Select(a => $"{a.Key}:{a.Value}:{(a.Value == 0 ? 11 : a.Value < 3 ? 12 : 0)}")) + "#";
                    case "P":
                        if (f.Length < 3 || !int.TryParse(f[2], out var amount) || amount < 0) return "#ER:BAD_DATA#";
                        var paid = PayOut(amount);
                        return paid == amount ? $"#0#{paid}#" : $"#WR:LEVEL#{paid}#";
                    case "C":
                        if (f.Length < 5 || !int.TryParse(f[4], out var total) || total <= 0) return "#ER:BAD_DATA#";
                        collecting = true;
                        deposited = 0;
                        // The machine's screen waits for the customer's cash (a minute at most).
                        var until = DateTime.Now.AddMinutes(1);
                        while (deposited < total && DateTime.Now < until)
                            Monitor.Wait(gate, 100);
                        collecting = false;
                        if (deposited < total)
                        {
                            PayOut(deposited);
                            return "#WR:CANCEL#";
                        }
                        var change = PayOut(deposited - total);
                        return $"#0#{deposited}#{change}#";
                    default:
                        return "#ER:ILLEGAL#";
                }
            }
        }

        private int PayOut(int amount)
        {
            var paid = 0;
            foreach (var v in Values)
                while (amount - paid >= v && inventory[v] > 0)
                {
                    inventory[v]--;
                    paid += v;
                }
            return paid;
        }

        public void Dispose() => listener.Stop();
    }
}
