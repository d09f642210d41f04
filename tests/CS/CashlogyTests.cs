using System.Threading.Tasks;
using CashlogyConnector;
using CashlogyConnectorDLL;
using CashlogyConnectorStandIn;
using Xunit;

[Collection("Cashlogy")]
public class CashlogyTests
{
    [Fact]
    public async Task ASaleCollectedOnTheMachineGivesTheCashAndTheChange()
    {
        using (var machine = new CashlogyMachine())
        {
            Cashlogy.Port = machine.Port;
            var cashtor = new Cashlogy();
            Assert.False(cashtor.IsError);
            Assert.Equal("1.0.0-standin", cashtor.message);

            var sale = cashtor.收钱Async("operador1", "caja1", 12.50M);
            while (!machine.Insert(2000)) await Task.Delay(20);

            Assert.Equal(new[] { 20M, 7.50M }, await sale);
            Assert.StartsWith("#C#operador1#caja1#1250#", machine.Commands[1]);
            Assert.Equal(9, machine.Pieces(500));
        }
    }

    [Fact]
    public async Task TheLevelCheckListsTheDenominationsThatRunLow()
    {
        using (var machine = new CashlogyMachine())
        {
            Cashlogy.Port = machine.Port;
            machine.SetPieces(50, 1);
            machine.SetPieces(5000, 0);
            var cashtor = new Cashlogy();

            var all = await cashtor.检查货币数量II(false, false);
            Assert.Equal(1, all.Code);
            Assert.Equal(new[] { 50M, 0.50M }, all.CurrencyLevel.ConvertAll(a => a.面值));

            var but20 = await cashtor.检查货币数量II(false, true);
            Assert.Equal(new[] { 0.50M }, but20.CurrencyLevel.ConvertAll(a => a.面值));
            Assert.Equal(but20.CurrencyLevel, cashtor.货币下限警告);
        }
    }

    [Fact]
    public async Task TheServiceCollectsASaleAndPaysTheChangeOnceEnoughCashIsIn()
    {
        using (var machine = new CashlogyMachine())
        {
            Cashlogy.Port = machine.Port;
            var service = new CashlogyConnectorService();
            var paid = new TaskCompletionSource<bool>();
            service.OnPaySuccessfulEvent += ok => paid.TrySetResult(ok);
            while (service.Cashtor == null || service.IsRefreshing) await Task.Delay(50);
            Assert.False(service.IsError);

            Assert.True(await service.自动收钱II("12.50"));
            Assert.True(service.IsPaying);
            machine.Insert(1000);
            await Task.Delay(1500);
            Assert.False(paid.Task.IsCompleted);
            machine.Insert(1000);

            Assert.Same(paid.Task, await Task.WhenAny(paid.Task, Task.Delay(15000)));
            Assert.True(paid.Task.Result);
            Assert.Equal(20M, service.OrderPaid);
            Assert.Equal(12.50M, service.OrderTotal);
            Assert.Contains("#P#750#0#0#0#", machine.Commands);
            Assert.False(service.IsPaying);
            service.Dispose();
        }
    }

    [Fact]
    public async Task SettlingBeforeEnoughCashIsInKeepsWatchingThePaymentUntilItIsPaid()
    {
        using (var machine = new CashlogyMachine())
        {
            Cashlogy.Port = machine.Port;
            var service = new CashlogyConnectorService();
            var paid = new TaskCompletionSource<bool>();
            service.OnPaySuccessfulEvent += ok => paid.TrySetResult(ok);
            while (service.Cashtor == null || service.IsRefreshing) await Task.Delay(50);

            Assert.True(await service.自动收钱II("12.50"));
            machine.Insert(1000);
            await Task.Delay(1500);
            await service.收钱II("1");
            Assert.False(paid.Task.IsCompleted);
            machine.Insert(1000);

            Assert.Same(paid.Task, await Task.WhenAny(paid.Task, Task.Delay(15000)));
            Assert.True(await paid.Task);
            service.Dispose();
        }
    }

    [Fact]
    public async Task APaymentStartedAgainPollsTheMachineFromOneLoopOnly()
    {
        using (var machine = new CashlogyMachine())
        {
            Cashlogy.Port = machine.Port;
            var service = new CashlogyConnectorService();
            while (service.Cashtor == null || service.IsRefreshing) await Task.Delay(50);

            Assert.True(await service.自动收钱II("12.50"));
            Assert.True(await service.自动收钱II("12.50"));
            int Polls() => machine.Commands.FindAll(c => c.StartsWith("#Q#")).Count;
            var before = Polls();
            await Task.Delay(5000);

            // One loop asks for the amount about once a second.
            Assert.InRange(Polls() - before, 1, 6);
            service.Dispose();
        }
    }
}
