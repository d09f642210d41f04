using System;
using System.Collections.Generic;
using System.IO;
using System.Threading.Tasks;
using CashService;
using Xunit;

public class CashServiceTests
{
    [Fact]
    public async Task ACashSaleOnTheGloryRecyclerPaysTheChangeAndPrintsTheTicket()
    {
        var previous = Directory.GetCurrentDirectory();
        var dir = Path.Combine(Path.GetTempPath(), "glory-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(dir);
        File.WriteAllText(Path.Combine(dir, "POSSimple.ini"), "[JournalHeader]\nMAXLINE=2\nLINE1=Tienda Sol\n");
        Directory.SetCurrentDirectory(dir);
        try
        {
            var service = new CashGloryService();
            service.Settings.DestinationAddress = "127.0.0.1";
            var journal = new List<string>();
            service.Log = line => { lock (journal) journal.Add(line); };
            var done = new TaskCompletionSource<Tuple<ChangeOperationResultCode, string>>();
            service.ChangeOperationCompleted = (code, ticket) => done.TrySetResult(Tuple.Create(code, ticket));

            service.Init();
            service.监听事件();
            service.TotalAmount = 12.50M;
            service.SetItem();
            while (!service.fccOperator.AcceptingCash) await Task.Delay(10);
            // The customer pays 12.50 with a 20 euro note: 7.50 comes back as 5 + 2 + 0.50.
            Assert.True(service.fccOperator.Insert(2000));

            Assert.Same(done.Task, await Task.WhenAny(done.Task, Task.Delay(10000)));
            var (result, text) = (done.Task.Result.Item1, done.Task.Result.Item2);
            Assert.Equal(ChangeOperationResultCode.SUCCESS, result);
            foreach (var paid in new[] { 20.0, 5.0, 2.0, 0.5 })
                Assert.Contains(string.Format("{0:f2} x 1 = {0:f2}", paid), text);
            lock (journal) Assert.Contains(journal, line => line.Trim() == "Tienda Sol");
            // The operator's return key ends the inventory polling that follows a sale.
            service.btnReturnDeposit();
        }
        finally
        {
            Directory.SetCurrentDirectory(previous);
        }
    }
}
