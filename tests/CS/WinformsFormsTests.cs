using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using DORVOLIO.Winforms;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using Xunit;

/// <summary>007's forms over a sqlite store opened through the program's container.</summary>
public class WinformsFormsTests : IDisposable
{
    readonly string _db = Path.Combine(Path.GetTempPath(), "forms007-" + Guid.NewGuid().ToString("N"));
    readonly ServiceProvider _provider;
    readonly IFreeSql _fsql;

    public WinformsFormsTests()
    {
        var services = new ServiceCollection();
        services.AddSingleton<ILoggerFactory>(LoggerFactory.Create(b => b.SetMinimumLevel(LogLevel.Critical)));
        services.AddDorvolioServices(new DORVOLIOServiceCollectionExtensions.DorvolioServicesExtensions());
        services.AddSingleton(typeof(ILogger<>), typeof(Logger<>));
        services.AddSingleton(new IdleBus<IFreeSql>(TimeSpan.FromMinutes(10)));
        _provider = services.BuildServiceProvider();
        _provider.GetRequiredService<SessionState>().dbname = "sqlite:" + _db;
        _fsql = _provider.GetRequiredService<SessionState>().fsql;
        _fsql.CodeFirst.SyncStructure<Orders>();
        _fsql.CodeFirst.SyncStructure<OrderDetails>();
    }

    public void Dispose()
    {
        _provider.GetRequiredService<IdleBus<IFreeSql>>().Dispose();
        _provider.Dispose();
        File.Delete(_db + ".db");
    }

    static LiveCharts.WinForms.CartesianChart ChartOf(Form form) =>
        form.Controls.OfType<TabControl>().Single().TabPages[0].Controls.OfType<LiveCharts.WinForms.CartesianChart>().Single();

    [Fact]
    public void TheTopSalesChartShowsThisMonthsClosedSalesByQuantity()
    {
        var today = DateTime.Today;
        _fsql.Insert(new Orders { OrderDate = today, Status = "已结账", SubTotal = 10m }).ExecuteAffrows();
        _fsql.Insert(new Orders { OrderDate = today, Status = "未结账", SubTotal = 90m }).ExecuteAffrows();
        _fsql.Insert(new Orders { OrderDate = today.AddMonths(-1), Status = "已结账", SubTotal = 5m }).ExecuteAffrows();
        _fsql.Insert(new OrderDetails { OrderID = 1, BarCode = "1", ProductName = "Té", Quantity = 2, UnitPrice = 1 }).ExecuteAffrows();
        _fsql.Insert(new OrderDetails { OrderID = 1, BarCode = "2", ProductName = "Café", Quantity = 5, UnitPrice = 1 }).ExecuteAffrows();
        _fsql.Insert(new OrderDetails { OrderID = 1, BarCode = "1", ProductName = "Té", Quantity = 4, UnitPrice = 1 }).ExecuteAffrows();
        _fsql.Insert(new OrderDetails { OrderID = 2, BarCode = "3", ProductName = "Pan", Quantity = 50, UnitPrice = 1 }).ExecuteAffrows();
        _fsql.Insert(new OrderDetails { OrderID = 3, BarCode = "3", ProductName = "Pan", Quantity = 70, UnitPrice = 1 }).ExecuteAffrows();

        using var form = ActivatorUtilities.CreateInstance<FormOrdersTopSalesCharts>(_provider);
        form.Show();

        Assert.Equal($"销售排行榜 {today.Year}年 {today.Month}月", form.Text);
        var chart = ChartOf(form);
        Assert.Equal(new[] { "Té", "Café" }, chart.AxisX[0].Labels);
        Assert.Equal(new[] { 6m, 5m }, chart.Series[0].Values.Cast<decimal>());

        form.Controls.OfType<MenuStrip>().Single().Items.Cast<ToolStripItem>().Single(a => a.Text == "<<月份").PerformClick();
        Assert.Equal(new[] { "Pan" }, chart.AxisX[0].Labels);
    }

    [Fact]
    public void TheMonthChartCountsTicketsAndTotalsPerDayAndStepsBackAMonth()
    {
        var first = new DateTime(DateTime.Today.Year, DateTime.Today.Month, 1);
        _fsql.Insert(new Orders { OrderDate = first.AddDays(1), Status = "已结账", SubTotal = 10m }).ExecuteAffrows();
        _fsql.Insert(new Orders { OrderDate = first.AddDays(1), Status = "已结账", SubTotal = 2.5m }).ExecuteAffrows();
        _fsql.Insert(new Orders { OrderDate = first.AddDays(-1), Status = "已结账", SubTotal = 7m }).ExecuteAffrows();

        using var form = new FormOrdersCharts(_provider.GetRequiredService<SessionState>());
        form.Show();
        var chart = ChartOf(form);
        Assert.Equal(DateTime.DaysInMonth(first.Year, first.Month), chart.Series[0].Values.Count);
        Assert.Equal(2, chart.Series[0].Values.Cast<int>().ElementAt(1));
        Assert.Equal(12.5m, chart.Series[1].Values.Cast<decimal>().Sum());

        var menu = form.Controls.OfType<MenuStrip>().Single();
        menu.Items.Cast<ToolStripItem>().Single(a => a.Text == "<<月份").PerformClick();
        var last = first.AddMonths(-1);
        Assert.Equal($"月报表 {last.Year}年 {last.Month}月", form.Text);
        Assert.Equal(7m, chart.Series[1].Values.Cast<decimal>().Sum());
    }

    [Fact]
    public void TheUserControlBaseResolvesEveryServiceItTakesFromTheProgramsContainer()
    {
        Assert.Null(Record.Exception(() => new BaseDI(_provider)));
    }

    [Fact]
    public void AnOrdersStaffListStartsWithEachDefaultTitlesDefaultEmployeeAndIsKept()
    {
        _fsql.CodeFirst.SyncStructure<EmployeeTitle>();
        _fsql.CodeFirst.SyncStructure<Employees>();
        _fsql.CodeFirst.SyncStructure<OrderAnalytics>();
        _fsql.Insert(new EmployeeTitle { Title = "Cajero", IsDefault = true }).ExecuteAffrows();
        _fsql.Insert(new EmployeeTitle { Title = "Mozo", IsDefault = false }).ExecuteAffrows();
        _fsql.Insert(new EmployeesLite { LastName = "Ana", Title = "Cajero" }).ExecuteAffrows();
        _fsql.Insert(new EmployeesLite { LastName = "Luis", Title = "Cajero", IsDefault = true }).ExecuteAffrows();
        _fsql.Insert(new EmployeesLite { LastName = "Eva", Title = "Mozo", IsDefault = true }).ExecuteAffrows();

        using (ActivatorUtilities.CreateInstance<Form销售单职员列表>(_provider, "Pedido 7", 7)) { }
        using (ActivatorUtilities.CreateInstance<Form销售单职员列表>(_provider, "Pedido 7", 7)) { }

        var rows = _fsql.Select<OrderAnalytics>().ToList();
        Assert.Equal(("Cajero", 7, "Luis", (int?)2), rows.Select(a => (a.Title, a.OrderID, a.Name, a.EmployeeID)).Single());
    }

    [Fact]
    public void TheBatchQueryFiltersByTextProductExpiryHiddenAndStock()
    {
        _fsql.CodeFirst.SyncStructure<ProductBatch>();
        _fsql.CodeFirst.SyncStructure<Products>();
        var soon = DateTime.Today.AddDays(5);
        _fsql.Insert(new ProductBatch { ProductID = 1, BatchCode = "L1", Quantity = 10, ExpiryDate = soon }).ExecuteAffrows();
        _fsql.Insert(new ProductBatch { ProductID = 1, BatchCode = "L2", Quantity = 0, ExpiryDate = soon.AddDays(60) }).ExecuteAffrows();
        _fsql.Insert(new ProductBatch { ProductID = 2, BatchCode = "X9", Quantity = 3, Hide = true }).ExecuteAffrows();
        var reports = _provider.GetRequiredService<ReportService>();

        string[] Codes(System.Collections.Generic.List<ProductBatch> list) => list.Select(a => a.BatchCode).ToArray();
        Assert.Equal(new[] { "L1", "L2", "X9" }, Codes(reports.批次查询("", 0, false, 0, false, false, 0)));
        Assert.Equal(new[] { "L1", "L2" }, Codes(reports.批次查询("L", 0, false, 0, false, false, 0)));
        Assert.Equal(new[] { "X9" }, Codes(reports.批次查询("", 2, false, 0, false, false, 0)));
        Assert.Equal(new[] { "L1" }, Codes(reports.批次查询("", 0, true, 30, false, false, 0)));
        Assert.Equal(new[] { "L1", "L2" }, Codes(reports.批次查询("", 0, false, 0, true, false, 0)));
        Assert.Equal(new[] { "L1", "X9" }, Codes(reports.批次查询("", 0, false, 0, false, true, 0)));
    }

    [Fact]
    public void ABatchsStockIsRepairedFromItsPurchasesLessItsSales()
    {
        _fsql.CodeFirst.SyncStructure<ProductBatch>();
        _fsql.CodeFirst.SyncStructure<ProductBatchList>();
        _fsql.CodeFirst.SyncStructure<Products>();
        _fsql.Insert(new Products { ProductID = 1, BarCode = "84001", ProductName = "Queso" }).ExecuteAffrows();
        _fsql.Insert(new ProductBatch { ProductID = 1, BatchCode = "L7", Quantity = 9 }).ExecuteAffrows();
        _fsql.Insert(new ProductBatchList { ProductID = 1, BarCode = "84001", BatchCode = "L7", Quantity = 10, SupplierID = 3 }).ExecuteAffrows();
        _fsql.Insert(new ProductBatchList { ProductID = 1, BarCode = "84001", BatchCode = "L7", Quantity = 4, CustomerID = 5 }).ExecuteAffrows();
        var reports = _provider.GetRequiredService<ReportService>();

        Assert.Equal("1 个批次待修复", reports.Gen批次待修复().msg);
        Assert.Equal(2, reports.Gen批次历史查询("84001 L7", 0, false, false).Count());
        Assert.Equal(1, reports.Gen批次历史查询("L7", 0, true, false).Count());
        var (list, msg) = reports.Gen批次修复(new[] { "84001", "L7" });
        Assert.Equal(2, list.Count);
        Assert.Equal(6, _fsql.Select<ProductBatch>().First().Quantity);
        Assert.Equal("无异常", reports.Gen批次修复(new[] { "84001", "L7" }).msg);
        Assert.Equal("无异常", reports.Gen批次待修复().msg);
    }

    [Fact]
    public void ProductsInTransitAreListedAndLaidOutByArrivalDayWithTotals()
    {
        _fsql.CodeFirst.SyncStructure<ProductsInTransit>();
        _fsql.CodeFirst.SyncStructure<Products>();
        _fsql.Insert(new Products { ProductID = 1, UserCode = "A1", BarCode = "8401", ProductName = "Arroz" }).ExecuteAffrows();
        _fsql.Insert(new Products { ProductID = 2, UserCode = "B2", BarCode = "8402", ProductName = "Sal" }).ExecuteAffrows();
        var day1 = DateTime.Today.AddDays(2);
        var day2 = DateTime.Today.AddDays(20);
        _fsql.Insert(new ProductsInTransit { ProductID = 1, Quantity = 5, PricePurchase = 2m, ArrivalDate = day1 }).ExecuteAffrows();
        _fsql.Insert(new ProductsInTransit { ProductID = 1, Quantity = 3, PricePurchase = 2m, ArrivalDate = day2, OrderQuantity = 1 }).ExecuteAffrows();
        _fsql.Insert(new ProductsInTransit { ProductID = 2, Quantity = 7, PricePurchase = 1m, ArrivalDate = day1, Hide = true }).ExecuteAffrows();
        var reports = _provider.GetRequiredService<ReportService>();

        Assert.Equal(new[] { "A1", "A1" }, reports.在途查询("", 0, false, 0, true, false, 0, true).Select(a => a.UserCode));
        Assert.Equal(new[] { "A1", "B2" }, reports.在途查询("", 0, true, 5, false, false, 0, false).Select(a => a.UserCode));
        Assert.Equal(new[] { "B2" }, reports.在途查询("Sal", 0, false, 0, false, false, 0, false).Select(a => a.UserCode));

        var table = reports.在途导出(reports.在途查询("", 0, false, 0, false, false, 0, false), true);
        string d1 = day1.ToString("yyyy-MM-dd"), d2 = day2.ToString("yyyy-MM-dd");
        Assert.Equal(new[] { "编号", "品名", d1, d1 + "订货数", d2, d2 + "订货数" }, table.Columns.Cast<System.Data.DataColumn>().Select(c => c.ColumnName));
        Assert.Equal(new[] { "A1", "B2", "合计", "金额" }, table.Rows.Cast<System.Data.DataRow>().Select(r => r["编号"]));
        Assert.Equal(1, table.Rows[0][d2 + "订货数"]);
        Assert.Equal(12, table.Rows[2][d1]);
        Assert.Equal(17, table.Rows[3][d1]);
    }

    [Fact]
    public void TheSettingsScreenListsEachSettingWithItsControlAndCopiesTheLocalSettingsToTheStore()
    {
        var reports = _provider.GetRequiredService<ReportService>();
        var entries = reports.GetWinformConfig();
        Assert.Equal(Enums.控件.CheckBox, entries.Single(a => a.Name == nameof(AppSetting.UseCache)).控件);
        Assert.Equal(Enums.控件.TextBox, entries.Single(a => a.Name == nameof(AppSetting.DSID)).控件);
        Assert.DoesNotContain(entries, a => a.Name == nameof(AppSetting.DSIDsin));
        Assert.Contains(reports.GetAppSetting461Config(new AppSettingSimple()), a => a.Name == nameof(AppSettingSimple.TicketBeep));

        _fsql.CodeFirst.SyncStructure<AppSetting>();
        var settings = _provider.GetRequiredService<GlobalValue>().appSetting;
        settings.DSID = "tienda1";
        var id = _provider.GetRequiredService<AppSettingDataService>().SaveLocalSettingsToRoaming(settings);
        Assert.Equal("tienda1", _fsql.Select<AppSetting>().Where(a => a.ID == id).First().DSID);
    }

    [Fact]
    public void EveryFormOfThePartIsMadeWithTheServicesOfTheContainer()
    {
        var forms = typeof(FormBase).Assembly.GetTypes()
            .Where(t => t.Namespace == "DORVOLIO.Winforms" && typeof(Form).IsAssignableFrom(t) && !t.IsAbstract
                && typeof(ServiceCollectionExtension.ITransientDependency).IsAssignableFrom(t))
            .ToList();
        Assert.True(forms.Count > 20);
        BindingExtensions.ServiceProvider = _provider;
        _fsql.CodeFirst.SyncStructure<EmployeeTitle>();
        _fsql.CodeFirst.SyncStructure<Employees>();
        _fsql.CodeFirst.SyncStructure<OrderAnalytics>();
        foreach (var type in forms)
        {
            // The fullest constructor, its services from the container and a title or an order number where it asks for one.
            var ctor = type.GetConstructors().OrderByDescending(c => c.GetParameters().Length).First();
            var args = ctor.GetParameters().Select(p => _provider.GetService(p.ParameterType)
                ?? (p.HasDefaultValue ? p.DefaultValue : p.ParameterType == typeof(string) ? "标题" : (object)1)).ToArray();
            using var form = (Form)ctor.Invoke(args);
        }
    }
}
