using System;
using System.IO;
using System.Linq;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using Xunit;

/// <summary>The reports and repairs of ReportService over a sqlite store opened through the Connector.</summary>
public class ReportServiceTests : IDisposable
{
    readonly string _db = Path.Combine(Path.GetTempPath(), "report-" + Guid.NewGuid().ToString("N"));
    readonly ServiceProvider _provider;
    readonly ReportService _reports;
    readonly IFreeSql _fsql;

    public ReportServiceTests()
    {
        var services = new ServiceCollection();
        services.AddSingleton<ILoggerFactory>(LoggerFactory.Create(b => b.SetMinimumLevel(LogLevel.Critical)));
        services.AddDorvolioServices(new DORVOLIOServiceCollectionExtensions.DorvolioServicesExtensions());
        services.AddSingleton(typeof(ILogger<>), typeof(Logger<>));
        services.AddSingleton(new IdleBus<IFreeSql>(TimeSpan.FromMinutes(10)));
        _provider = services.BuildServiceProvider();
        _provider.GetRequiredService<SessionState>().dbname = "sqlite:" + _db;
        _reports = _provider.GetRequiredService<ReportService>();
        _fsql = _provider.GetRequiredService<SessionState>().fsql;
        _fsql.CodeFirst.SyncStructure<Orders>();
        _fsql.CodeFirst.SyncStructure<Customers>();
        _fsql.CodeFirst.SyncStructure<Employees>();
        _fsql.CodeFirst.SyncStructure<Sys_log>();
    }

    public void Dispose()
    {
        _provider.GetRequiredService<IdleBus<IFreeSql>>().Dispose();
        _provider.Dispose();
        File.Delete(_db + ".db");
    }

    [Fact]
    public void TheLastPurchaseDateRepairTakesEachCustomersLastOrder()
    {
        _fsql.Insert(new Customers { CompanyName = "A", LastPurchaseDate = new DateTime(2020, 1, 1) }).ExecuteAffrows();
        _fsql.Insert(new Customers { CompanyName = "B", LastPurchaseDate = new DateTime(2024, 3, 3) }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 1, OrderDate = new DateTime(2024, 2, 1) }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 1, OrderDate = new DateTime(2024, 5, 1) }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 2, OrderDate = new DateTime(2024, 3, 3) }).ExecuteAffrows();

        Assert.Equal(new[] { "A" }, _reports.修复客户最后消费日期(false).Select(a => a.CompanyName));
        Assert.Equal(new DateTime(2020, 1, 1), _fsql.Select<CustomersLite>().Where(a => a.CustomerID == 1).First().LastPurchaseDate);
        _reports.修复客户最后消费日期(true);
        Assert.Equal(new DateTime(2024, 5, 1), _fsql.Select<CustomersLite>().Where(a => a.CustomerID == 1).First().LastPurchaseDate);
        Assert.Empty(_reports.修复客户最后消费日期(false));
        Assert.Equal(2, _reports.客户关联单据(1));
    }

    [Fact]
    public void TheEditAnalysisListsOrdersEditedTwiceWithTheirDifference()
    {
        _fsql.Insert(new Customers { CompanyName = "Bar" }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 1, SubTotal = 50m }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 1, SubTotal = 10m }).ExecuteAffrows();
        var day = new DateTime(2024, 6, 1);
        _fsql.Insert(new Sys_log { OrderID = 1, OrderDate = day, Employye = "pc1编辑", SubTotal = 40m }).ExecuteAffrows();
        _fsql.Insert(new Sys_log { OrderID = 1, OrderDate = day.AddHours(1), Employye = "pc1编辑", SubTotal = 50m }).ExecuteAffrows();
        _fsql.Insert(new Sys_log { OrderID = 2, OrderDate = day, Employye = "pc1编辑", SubTotal = 10m }).ExecuteAffrows();

        var lines = _reports.单据多次编辑分析(day.AddDays(-1), day.AddDays(1), "编辑", false);

        Assert.Equal(new[] { 1, 1 }, lines.Select(a => a.OrderID));
        Assert.Equal(new decimal?[] { 10m, 0m }, lines.Select(a => a.Diff));
        Assert.Equal("Bar", lines[0].CompanyName);
        Assert.Empty(_reports.单据多次编辑分析(day.AddDays(1), day.AddDays(2), "编辑", false));
    }
}
