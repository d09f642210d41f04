using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using DORVOLIO.Services.Interfaces;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using MiniExcelLibs;
using Xunit;

/// <summary>The data services the program's forms take from the container, over a sqlite store opened through the Connector.</summary>
public class DataServicesTests : IDisposable
{
    readonly string _db = Path.Combine(Path.GetTempPath(), "dataservices-" + Guid.NewGuid().ToString("N"));
    readonly ServiceProvider _provider;
    readonly IFreeSql _fsql;

    public DataServicesTests()
    {
        var services = new ServiceCollection();
        services.AddSingleton<ILoggerFactory>(LoggerFactory.Create(b => b.SetMinimumLevel(LogLevel.Critical)));
        services.AddDorvolioServices(new DORVOLIOServiceCollectionExtensions.DorvolioServicesExtensions());
        services.AddSingleton(typeof(ILogger<>), typeof(Logger<>));
        services.AddSingleton(new IdleBus<IFreeSql>(TimeSpan.FromMinutes(10)));
        _provider = services.BuildServiceProvider();
        _provider.GetRequiredService<SessionState>().dbname = "sqlite:" + _db;
        _fsql = _provider.GetRequiredService<SessionState>().fsql;
        _fsql.CodeFirst.SyncStructure<Products>();
    }

    public void Dispose()
    {
        _provider.GetRequiredService<IdleBus<IFreeSql>>().Dispose();
        _provider.Dispose();
        File.Delete(_db + ".db");
    }

    T Get<T>() => _provider.GetRequiredService<T>();

    void AddProducts(int n)
    {
        for (var i = 1; i <= n; i++)
            _fsql.Insert(new Products { UserCode = "P" + i, BarCode = "84" + i, ProductName = i % 2 == 0 ? "Agua " + i : "Pan " + i, UnitPrice = i }).ExecuteAffrows();
    }

    [Fact]
    public void TheContainerGivesEveryServiceTheProgramsFormsTake()
    {
        foreach (var t in new[] { typeof(ProductsDataService), typeof(SpecDataService), typeof(FacturaSerielDataService), typeof(FacturaSerielInfoDataService),
            typeof(CategoriesDto3DataService), typeof(MiniProgramOrderDataService), typeof(IQRCodeService), typeof(UsersDataService), typeof(PrintService),
            typeof(MagicodesIEService), typeof(SignalRService), typeof(ExternalDatasService), typeof(ImportExportsService), typeof(VIPCardService),
            typeof(CouponDataService), typeof(CouponListDataService), typeof(WxUserDataService), typeof(CustomersDataService), typeof(OrderDetailsDataService) })
            Assert.NotNull(_provider.GetRequiredService(t));
    }

    [Fact]
    public void TheProductListPagesSearchesAndResets()
    {
        AddProducts(5);
        var products = Get<ProductsDataService>();
        Assert.NotSame(products, Get<ProductsDataService>());   // each form its own list

        products.Init(_fsql, true, false, false, true, 2, false, true, false).Wait();
        Assert.Equal(2, products._itemList.Count);
        Assert.Equal("2/5", products.Ctrl记录);
        Assert.True(products.Ctrl后一页);
        products.LoadMore();
        products.LoadMore();
        Assert.Equal(5, products._itemList.Count);
        Assert.False(products.Ctrl后一页);

        products.SearchText = "Agua";
        products.搜索();
        Assert.Equal(new[] { "Agua 2", "Agua 4" }, products._itemList.Select(a => a.ProductName).OrderBy(a => a));
        products.Reset();
        Assert.Equal(5, products.记录数量);
    }

    [Fact]
    public void ASpecificationIsSavedWithItsNamesAndReadBack()
    {
        _fsql.CodeFirst.SyncStructure<SpecChildList>();   // as the store's upgrade does
        var specs = Get<SpecDataService>();
        specs.Init(_fsql, true, false, false, true, 20, true, true, false).Wait();
        specs.objOneItem = new Spec { Name = "Talla" };
        specs._specChildListList = new List<SpecChildList> { new SpecChildList { SpecChildName = "S" }, new SpecChildList { SpecChildName = "M" } };
        specs.SaveItem().Wait();
        Assert.Equal("", specs.SaveItemErrorMsg);

        specs.Reset();
        var talla = Assert.Single(specs._itemList);
        specs.详细记录(talla, false);
        Assert.Equal(new[] { "S", "M" }, specs._specChildListList.Select(a => a.SpecChildName));
        Assert.Same(talla, specs.objOneItem);
    }

    [Fact]
    public void CategoriesListTheirTopCategoriesAndAreFoundByThem()
    {
        // the table as the upgraded store holds it
        _fsql.Ado.ExecuteNonQuery("CREATE TABLE Categories (CategoryID INTEGER PRIMARY KEY AUTOINCREMENT, CategoryName TEXT, CategoryName2 TEXT, CategoryParentID INTEGER, CategoryNameES TEXT, CategoryName2ES TEXT, DiscountsStart INTEGER)");
        foreach (var (name, top) in new[] { ("Pan", "Comida"), ("Fruta", "Comida"), ("Agua", "Bebida") })
            _fsql.Insert(new CategoriesDto3 { CategoryName = name, CategoryName2 = top }).ExecuteAffrows();
        var categories = Get<CategoriesDto3DataService>();
        categories.Init(_fsql).Wait();

        Assert.Equal(new[] { "Bebida", "Comida" }, categories.FillCategories2());
        categories.SearchText = "Comida";
        categories.搜索();
        Assert.Equal(2, categories._itemList.Count);
    }

    [Fact]
    public void ACustomersSentMiniOrdersAreMergedBeforeOneGoesToTheWarehouse()
    {
        _fsql.CodeFirst.SyncStructure<MiniOrderDetails>();   // as the store's upgrade does
        var orders = Get<MiniProgramOrderDataService>();
        orders.Init(_fsql, 由基类创建表并添加字段: true).Wait();
        foreach (var (id, amount) in new[] { ("W1", 10m), ("W2", 5m) })
        {
            _fsql.Insert(new MiniOrders { MiniOrderId = id, Status = "发送成功", CustomerName = "Ana", LinkmanPhone = "600", Qty = 1, Amount = amount, OrderDate = DateTime.Now }).ExecuteAffrows();
            _fsql.Insert(new MiniOrderDetails { MiniOrderId = id, UserCode = "P" + id, Quantity = 1, UnitPrice = amount }).ExecuteAffrows();
        }
        orders.SelectedStatus = "发送成功";
        orders.搜索();
        var first = orders._itemList.Single(a => a.MiniOrderId == "W1");

        Assert.False(orders.单据转WMS(first, "WMS").Result);
        Assert.True(orders.ShowMergeOrders);
        Assert.Equal(2, orders._itemMergeList.Count);

        orders.合并单据选择("全选");
        orders.合并单据(true).Wait();
        var merged = Assert.Single(orders._itemMergeList);
        Assert.Equal(15m, merged.Amount);
        orders.小程序销售记录详单(merged);
        Assert.Equal(2, orders._miniOrderDetailsList.Count);

        Assert.True(orders.单据转WMS(merged, "WMS").Result);
        Assert.Equal("WMS", _fsql.Select<MiniOrders>().First().Status);
    }

    [Fact]
    public void ASentMiniOrderBecomesAnOpenOrderOfTheShopOnce()
    {
        _fsql.CodeFirst.SyncStructure<Orders>();
        _fsql.CodeFirst.SyncStructure<OrderDetails>();
        _fsql.CodeFirst.SyncStructure<Customers>();
        _fsql.CodeFirst.SyncStructure<MiniOrderDetails>();
        _fsql.Insert(new Customers { CompanyName = "Ana", Phone = "600" }).ExecuteAffrows();
        var orders = Get<MiniProgramOrderDataService>();
        orders.Init(_fsql, 由基类创建表并添加字段: true).Wait();
        var item = new MiniOrders { MiniOrderId = "W9", Status = "发送成功", CustomerName = "Ana", LinkmanPhone = "600", Amount = 7m };
        _fsql.Insert(item).ExecuteAffrows();
        _fsql.Insert(new MiniOrderDetails { MiniOrderId = "W9", UserCode = "P1", ProductName = "Pan", Quantity = 2, UnitPrice = 3.5m }).ExecuteAffrows();
        orders.搜索();

        Assert.True(orders.连接并转发单据Reserve().Result);
        var order = _fsql.Select<Orders>().Where(a => a.sn == "W9").First();
        Assert.Equal(("服务中", 1), (order.Status, order.CustomerID ?? 0));
        Assert.Equal("Pan", _fsql.Select<OrderDetails>().Where(a => a.OrderID == order.OrderID).First().ProductName);
        Assert.Equal("已接收", _fsql.Select<MiniOrders>().First().Status);
        Assert.False(orders.连接并发送单据(null, item, "已接收", "新网络订单", "服务中").Result);
    }

    [Fact]
    public void TheQRCodeReadsBackAsItsText()
    {
        var image = (Bitmap)Get<IQRCodeService>().GetQRCode("005ABC014", 10);
        var read = new ZXing.BarcodeReader().Decode(image);
        Assert.Equal("005ABC014", read.Text);
        Assert.Equal(0, image.Width % 10);
    }

    [Fact]
    public void TheTicketFootTellsTheOrdersElectronicInvoice()
    {
        _fsql.CodeFirst.SyncStructure<E_Invoice>();
        _fsql.Insert(new E_Invoice { OrderID = 3, serie = "T24-", numero = "000012", Url = "https://check.example/?id=12" }).ExecuteAffrows();
        var ticket = "TOTAL 10,00";
        Get<PrintService>().处理票脚(ref ticket, 3);
        Assert.Contains("T24-000012", ticket);
        Assert.Contains("https://check.example/?id=12", ticket);
        var other = "TOTAL 1,00";
        Get<PrintService>().处理票脚(ref other, 4);
        Assert.Equal("TOTAL 1,00", other);
    }

    [Fact]
    public void TheProductsFileForRalletroHoldsEveryProduct()
    {
        AddProducts(3);
        var path = Get<ExternalDatasService>().Ralletro_ITEMO产品(null);
        try
        {
            var lines = File.ReadAllLines(path);
            Assert.Equal(4, lines.Length);
            Assert.StartsWith("P1;841;Pan 1;1", lines[1]);
        }
        finally { File.Delete(path); }
    }

    [Fact]
    public void TheWebShopLoginGivesATokenAndTheProductsGoInBatches()
    {
        AddProducts(3);
        var port = new System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0);
        port.Start();
        var url = $"http://127.0.0.1:{((System.Net.IPEndPoint)port.LocalEndpoint).Port}/";
        port.Stop();
        var shop = new System.Net.HttpListener();
        shop.Prefixes.Add(url);
        shop.Start();
        var batches = new List<string>();
        var serving = System.Threading.Tasks.Task.Run(() =>
        {
            for (var i = 0; i < 3; i++)
            {
                var c = shop.GetContext();
                var body = new StreamReader(c.Request.InputStream).ReadToEnd();
                var reply = c.Request.Url.AbsolutePath == "/api/login" ? "{\"token\":\"T1\"}" : "";
                if (c.Request.Url.AbsolutePath == "/api/products") batches.Add(c.Request.Headers["Authorization"] + " " + body);
                var bytes = System.Text.Encoding.UTF8.GetBytes(reply);
                c.Response.OutputStream.Write(bytes, 0, bytes.Length);
                c.Response.Close();
            }
        });
        try
        {
            var settings = Get<GlobalValue>().appSetting;
            settings.FTPs[1] = new FtpSetting { HostName = url, Username = "shop", Password = "pw" };   // the second entry is the Saveb2b shop
            var external = Get<ExternalDatasService>();

            settings.FTPs[1].Token = external.Saveb2b_getToken().Result;
            Assert.Equal("T1", settings.FTPs[1].Token);
            Assert.Equal("3/3", external.Saveb2b_产品(2, null).Result);
            serving.Wait(5000);
            Assert.Equal(2, batches.Count);
            Assert.StartsWith("Bearer T1 [", batches[0]);
            Assert.Contains("Pan 3", batches[1]);
        }
        finally { shop.Stop(); }
    }

    [Fact]
    public void TheImportTemplateIsAWorkbookOfTheProductColumns()
    {
        var path = Get<MagicodesIEService>().ExportHeader_MagicodesIE();
        var row = (IDictionary<string, object>)MiniExcel.Query(path).First();
        Assert.Contains("ProductName", row.Values.Select(v => v?.ToString()));
    }

    [Fact]
    public void TheSaleSearchFindsProductsByTheProgramsCondition()
    {
        AddProducts(3);
        var found = Get<ReportService>().Products_FillOrderForm("(BarCode = '842') OR (UserCode = '842')");
        Assert.Equal("P2", Assert.Single(found).UserCode);
        Assert.Equal(3, Get<ReportService>().Products_FillOrderForm(null).Count);
    }

    [Fact]
    public void InvoiceNumbersLostByTheYearlyRestartComeBack()
    {
        _fsql.CodeFirst.SyncStructure<Orders>();
        _fsql.CodeFirst.SyncStructure<InvoiceSerial>();
        _fsql.Insert(new Orders { FacturaID = null }).ExecuteAffrows();
        _fsql.Insert(new Orders { FacturaID = 8 }).ExecuteAffrows();
        _fsql.Insert(new InvoiceSerial { OrderID = 1, InvoiceA = 41 }).ExecuteAffrows();
        _fsql.Insert(new InvoiceSerial { OrderID = 2, InvoiceA = 99 }).ExecuteAffrows();

        Assert.Equal(1, Get<ReportService>().修复年复位丢失的发票号());
        Assert.Equal(new int?[] { 41, 8 }, _fsql.Select<Orders>().OrderBy(a => a.OrderID).ToList(a => a.FacturaID));
        Assert.Equal(0, Get<ReportService>().修复年复位丢失的发票号());
    }

    [Fact]
    public void TheGoodsReceiptExportsWithStoragePlacesAndWithoutLeadingCharacters()
    {
        AddProducts(1);
        _fsql.Update<Products>().Set(a => a.StorageLocation, "A-3").Where(a => a.UserCode == "P1").ExecuteAffrows();
        _fsql.CodeFirst.SyncStructure<PurchaseDetails>();
        _fsql.Insert(new PurchaseDetails { OrderID = 7, ProductID = 1, UserCode = "T-P1", ProductName = "Pan 1", Quantity = 3, UnitPrice = 2m, Discount = 50 }).ExecuteAffrows();
        var reports = Get<ReportService>();

        var line = Assert.Single(reports.导出带库位进货单("7"));
        Assert.Equal(("A-3", "841", 3m), (line.StorageLocation, line.BarCode, line.Total));
        Assert.Equal("P1", Assert.Single(reports.过滤并导出进货单("7", "T-")).UserCode);
    }

    [Fact]
    public void OrdersByAreaAreMergedPerArea()
    {
        _fsql.CodeFirst.SyncStructure<Orders>();
        _fsql.CodeFirst.SyncStructure<Customers>();
        _fsql.Insert(new Customers { CompanyName = "A", PostalCode = "28001", City = "Madrid" }).ExecuteAffrows();
        _fsql.Insert(new Customers { CompanyName = "B", PostalCode = "08001", City = "Barcelona" }).ExecuteAffrows();
        var day = new DateTime(2024, 5, 2);
        foreach (var (c, t) in new[] { (1, 10m), (1, 5m), (2, 4m) })
            _fsql.Insert(new Orders { CustomerID = c, SubTotal = t, OrderDate = day, Status = "已结账" }).ExecuteAffrows();
        _fsql.Insert(new Orders { CustomerID = 2, SubTotal = 100m, OrderDate = day, Status = "服务中" }).ExecuteAffrows();
        var reports = Get<ReportService>();

        var areas = reports.单据区域分析(day, day, "", true, false);
        Assert.Equal(new[] { ("Madrid", 2, 15m), ("Barcelona", 1, 4m) }, areas.Select(a => (a.City, a.Orders ?? 0, a.SubTotal ?? 0)));
        Assert.Single(reports.单据区域分析(day, day, "Barc", false, false));
    }

    [Fact]
    public void CommissionReportsKeepToTheirDatesAndMarkWhatIsOwed()
    {
        _fsql.CodeFirst.SyncStructure<Settlements>();
        _fsql.CodeFirst.SyncStructure<SalesRecord>();
        var day = new DateTime(2024, 3, 1);
        _fsql.Insert(new Settlements { SettlementDate = day, EmployeeName = "Luis", Arrears = 20m, OrderType = "销售单" }).ExecuteAffrows();
        _fsql.Insert(new Settlements { SettlementDate = day, EmployeeName = "Eva", Arrears = 0m, OrderType = "销售单" }).ExecuteAffrows();
        _fsql.Insert(new Settlements { SettlementDate = day.AddYears(-1), EmployeeName = "Eva" }).ExecuteAffrows();
        _fsql.Insert(new SalesRecord { SalesDate = day, EmployeeID = 2, 到期日期 = day }).ExecuteAffrows();
        var reports = Get<ReportService>();

        var settlements = reports.Settlements佣金报表(day, day, null, false, "全部", "无", "*");
        Assert.Equal(2, settlements.Count);
        Assert.Equal(Color.Red, settlements.Single(a => a.EmployeeName == "Luis").color);
        Assert.Null(settlements.Single(a => a.EmployeeName == "Eva").color);
        Assert.Equal(3, reports.Settlements佣金报表(day, day, null, true, "全部", "无", "*").Count);

        var record = Assert.Single(reports.SalesRecord销售记录表(day, day, 2, false));
        Assert.Equal(DORVOLIO.Enums.到期情况.已到期, record.到期情况);
        Assert.Empty(reports.SalesRecord销售记录表(day, day, 3, false));
    }
}
