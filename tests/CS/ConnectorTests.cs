using System;
using System.IO;
using System.Linq;
using DORVOLIO.API;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using FreeSql;
using Microsoft.Extensions.Configuration;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using Xunit;

/// <summary>
/// The service container as App.Main builds it (AddDorvolioServices, then App's own ILoggerFactory, ILogger&lt;&gt;,
/// IdleBus and ILogger), and the Connector opening a sqlite store and upgrading it.
/// </summary>
public class ConnectorTests : IDisposable
{
    readonly string _dir = Path.Combine(Path.GetTempPath(), "connector-" + Guid.NewGuid().ToString("N"));
    readonly ServiceProvider _provider;

    public ConnectorTests()
    {
        Directory.CreateDirectory(_dir);
        var services = new ServiceCollection();
        var config = new ConfigurationBuilder().AddInMemoryCollection(new[] { new System.Collections.Generic.KeyValuePair<string, string>("Hosts:redis.example", "127.0.0.1") }).Build();
        var loggerFactory = LoggerFactory.Create(b => b.SetMinimumLevel(LogLevel.Warning));
        services.AddSingleton<ILoggerFactory>(loggerFactory);
        services.AddDorvolioServices(new DORVOLIOServiceCollectionExtensions.DorvolioServicesExtensions
        {
            Configuration = config,
            RedisServer = "redis.example:6379,password=REDIS_PASSWORD,poolsize=50,ssl=false,writeBuffer=10240"
        });
        services.AddSingleton(typeof(ILogger<>), typeof(Logger<>));
        services.AddSingleton(new IdleBus<IFreeSql>(TimeSpan.FromMinutes(10)));
        services.AddSingleton<ILogger>(loggerFactory.CreateLogger("App"));
        _provider = services.BuildServiceProvider();
    }

    public void Dispose()
    {
        _provider.GetRequiredService<IdleBus<IFreeSql>>().Dispose();
        _provider.Dispose();
        try { Directory.Delete(_dir, true); } catch { }
    }

    [Fact]
    public void TheContainerGivesWhatAppMainAsksForAndItsStartStepsRun()
    {
        var globals = _provider.GetRequiredService<GlobalValue>();
        var systemInit = _provider.GetRequiredService<SystemInit>();
        var state = _provider.GetRequiredService<SessionState>();
        Assert.Same(globals, _provider.GetRequiredService<GlobalValue>());
        Assert.NotNull(_provider.GetRequiredService<Connector>());
        Assert.NotNull(_provider.GetRequiredService<POSLogService>());
        Assert.NotNull(_provider.GetRequiredService<AppResService>());
        Assert.NotNull(_provider.GetRequiredService<SageDataService>());
        Assert.NotNull(_provider.GetRequiredService<SignalRNoticeService>());
        Assert.NotNull(_provider.GetRequiredService<ReportService>());
        Assert.Null(state.fsql);   // no store chosen yet

        // App.Main's steps: the settings file, the shop's name, the folders.
        globals.FolderPath = Path.Combine(_dir, "Photo");
        systemInit.初始化设置项("config", false, _dir);
        Assert.True(File.Exists(Path.Combine(_dir, "config.json")));
        globals.appSetting.DSID = "sqlite:shop.a";
        systemInit.初始化文件夹(false, "");
        Assert.True(Directory.Exists(Path.Combine(_dir, "Photo", "sqliteshopa")));

        // A saved setting is read back by the next start.
        globals.appSetting.WarmupDataConnection = true;
        globals.appSetting.SaveAI("test");
        var next = new GlobalValue();
        new SystemInit(next, null).初始化设置项("config", false, _dir);
        Assert.True(next.appSetting.WarmupDataConnection);

        // The settings forms' options are saved beside it and read back by the next start.
        var options = _provider.GetRequiredService<AppSettingDataService>();
        options.AppSettingAPI_461.ExportExcelPacksFormat = 2;
        options.AppSettingAPI461_Save(true);
        Assert.Equal(2, new AppSettingDataService(next).AppSettingAPI_461.ExportExcelPacksFormat);
    }

    [Fact]
    public void TheConnectorOpensASqliteStoreAndUpgradesItToTheFinalVersion()
    {
        var connector = _provider.GetRequiredService<Connector>();
        var dbname = "sqlite:" + Path.Combine(_dir, "shop");
        var fsql = connector.ib连接数据(dbname);
        Assert.Equal(DataType.Sqlite, fsql.Ado.DataType);

        connector.初次载入连接(dbname, fsql);   // the upgrade chain from the first version

        Assert.Equal(connector.verFinal, fsql.Select<Dbver>().First().ver);
        Assert.Equal(new[] { "通用配置", "配置1", "配置2", "配置3" }, fsql.Select<AppSetting>().OrderBy(a => a.ID).ToList(a => a.SettingName));
        Assert.True(fsql.Select<CountryName>().Count() > 20);
        // A second opening finds the store at its version and leaves it so.
        connector.升级POS数据库Unique(dbname, true);
        Assert.Equal(1, fsql.Select<Dbver>().Count());
    }

    [Fact]
    public void ABackupOfATableGoesToTheProgramsFolderAndIsRestoredFromThere()
    {
        var connector = _provider.GetRequiredService<Connector>();
        var from = connector.初始化FreeSql("sqlite:" + Path.Combine(_dir, "from"));
        from.CodeFirst.SyncStructure<TagColor>();
        from.Insert(new TagColor { Colorname = "红", Colorvalue = "#ff0000" }).ExecuteAffrows();
        var backup = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "数据", "备份", DateTime.Now.ToString("yyyy-MM-dd"), "TagColor.txt");
        var init = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "数据", "init", "TagColor.txt");
        try
        {
            connector.导出表<TagColor>();
            Assert.True(File.Exists(backup));

            Directory.CreateDirectory(Path.GetDirectoryName(init));
            File.Copy(backup, init, true);
            var to = connector.初始化FreeSql("sqlite:" + Path.Combine(_dir, "to"));
            connector.导入表<TagColor>(true);
            Assert.Equal("#ff0000", to.Select<TagColor>().Where(a => a.Colorname == "红").First().Colorvalue);
        }
        finally
        {
            File.Delete(backup);
            File.Delete(init);
        }
    }

    [Fact]
    public void TheProductCheckListsRepeatedNumbersAndTheRepairGivesEachItsOwn()
    {
        var connector = _provider.GetRequiredService<Connector>();
        var dbname = "sqlite:" + Path.Combine(_dir, "products");
        var fsql = connector.ib连接数据(dbname);
        fsql.CodeFirst.SyncStructure<ProductsLiteTable>();
        foreach (var (code, name) in new[] { ("A1", "苹果"), ("A1", "梨"), ("B2", "桃") })
            fsql.Insert(new ProductsLiteTable { UserCode = code, BarCode = code + name, ProductName = name }).ExecuteAffrows();

        Assert.Equal(new[] { "苹果", "梨" }, connector.检查商品表(dbname).Select(a => a.ProductName));
        connector.修复餐馆商品表重复编号(dbname);

        Assert.Empty(connector.检查商品表(dbname));
        Assert.Equal(new[] { "A1", "A1_2", "B2" }, fsql.Select<DORVOLIO.Models.Dto.ProductsLite>().OrderBy(a => a.ProductID).ToList(a => a.UserCode));
    }

    /// <summary>The products table with ProductsLite's columns (ProductsLite maps the table without making it).</summary>
    [FreeSql.DataAnnotations.Table(Name = "Products")]
    public class ProductsLiteTable : DORVOLIO.Models.Dto.ProductsLite
    {
    }

    [Fact]
    public void TheLogWaitsForTheStoreAndThenWritesItsLines()
    {
        var state = _provider.GetRequiredService<SessionState>();
        var log = _provider.GetRequiredService<POSLogService>();
        log.sale(12, "结账", 30m);   // no store yet: kept

        state.dbname = "sqlite:" + Path.Combine(_dir, "log");
        state.fsql.CodeFirst.SyncStructure<Sys_log_All>();
        state.fsql.CodeFirst.SyncStructure<cus_log>();
        log.Set_log_cus(5, "付款", -10m);

        var lines = state.fsql.Select<Sys_log_All>().ToList();
        Assert.Equal(12, Assert.Single(lines).OrderID);
        Assert.Equal(-10m, state.fsql.Select<cus_log>().First().SubTotal);
    }

    [Fact]
    public void TheSingleSqliteSetupIsTheStoreItsDataInitialisationFills()
    {
        var connector = _provider.GetRequiredService<Connector>();
        var init = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "数据", "init", "TagColor.txt");
        Directory.CreateDirectory(Path.GetDirectoryName(init));
        File.WriteAllText(init, "[{\"Colorname\":\"绿\",\"Colorvalue\":\"#00ff00\"}]");
        try
        {
            using (var single = connector.初始化SQlite(Path.Combine(_dir, "single"), true))
            {
                connector.导入表<TagColor>(true);   // the step the data initialisation takes for each table
                Assert.Equal("#00ff00", single.Select<TagColor>().Where(a => a.Colorname == "绿").First().Colorvalue);
            }
        }
        finally
        {
            File.Delete(init);
        }
    }
}
