using System;
using System.IO;
using System.Linq;
using DORVOLIO;
using DORVOLIO.Models;
using DORVOLIO.Models.Restaurant;
using FreeSql;
using Xunit;

/// <summary>015's entities written and read back through fsql on a sqlite store, as the
/// Connector builds it (021's 初始化FreeSql takes over this path once 021 is in the build).</summary>
public class FreeSqlTests : IDisposable
{
    readonly string _db = Path.Combine(Path.GetTempPath(), "freesql-" + Guid.NewGuid().ToString("N") + ".db");
    readonly IFreeSql _fsql;

    public FreeSqlTests()
    {
        _fsql = new FreeSqlBuilder()
            .UseConnectionString(DataType.Sqlite, $"data source={_db};", typeof(FreeSql.Sqlite.SqliteProvider<>))
            .UseNoneCommandParameter(true)
            .Build();
        _fsql.UseJsonMap();
        _fsql.CodeFirst.IsAutoSyncStructure = true;
    }

    public void Dispose()
    {
        _fsql.Dispose();
        File.Delete(_db);
    }

    [Fact]
    public void AnObsFileRecordIsStoredAndReadBack()
    {
        var id = _fsql.Insert<ObsFile>().AppendData(new ObsFile { ETag = "e1", ObsName = "tool_x", FileName = "x", Type = enumObsFile.Order, Extension = ".zip", CreateTime = new DateTime(2024, 5, 1) }).ExecuteIdentity();
        _fsql.Insert<ObsFile>(new ObsFile { ETag = "e2", ObsName = "tool_y", FileName = "y", Extension = ".zip" }).ExecuteAffrows();

        var read = _fsql.Select<ObsFile>().Where(a => a.ID == id).First();
        Assert.Equal("tool_x", read.ObsName);
        Assert.Equal(new DateTime(2024, 5, 1), read.CreateTime);
        Assert.Equal("Order", _fsql.Ado.ExecuteScalar("SELECT Type FROM ObsFile WHERE ID = @id", new { id }));   // MapType string
        Assert.Equal(2, _fsql.Select<ObsFile>().Count());
        Assert.Equal(new[] { "y", "x" }, _fsql.Select<ObsFile>().OrderByDescending(a => a.ID).ToList(a => a.FileName));
    }

    [Fact]
    public void UpdatesAndDeletesTouchOnlyTheRowsTheirConditionNames()
    {
        var a1 = _fsql.Insert<ObsFile>(new ObsFile { FileName = "a", ETag = "1" }).ExecuteIdentity();
        var a2 = _fsql.Insert<ObsFile>(new ObsFile { FileName = "b", ETag = "2" }).ExecuteIdentity();

        Assert.Equal(1, _fsql.Update<ObsFile>().Set(a => a.ETag == "changed").Where(a => a.ID == a1).ExecuteAffrows());
        Assert.Equal(0, _fsql.Update<ObsFile>().Set(a => a.ETag == "all").ExecuteAffrows());   // no condition: nothing
        var row = _fsql.Select<ObsFile>().Where(a => a.ID == a2).First();
        row.FileName = "b2";
        Assert.Equal(1, _fsql.Update<ObsFile>().SetSource(row).ExecuteAffrows());
        Assert.Equal(new[] { "changed", "2" }, _fsql.Select<ObsFile>().OrderBy(a => a.ID).ToList(a => a.ETag));
        Assert.Equal("b2", _fsql.Select<ObsFile>().Where(a => a.ID == a2).First(a => a.FileName));

        Assert.Equal(0, _fsql.Delete<ObsFile>().ExecuteAffrows());
        Assert.Equal(1, _fsql.Delete<ObsFile>().Where(a => a.FileName == "a").ExecuteAffrows());
        Assert.Equal(1, _fsql.Delete<ObsFile>().Where("1=1").ExecuteAffrows());
        Assert.False(_fsql.Select<ObsFile>().Any());
    }

    [Fact]
    public void SyncStructureAddsTheColumnsAnOlderTableLacks()
    {
        _fsql.Ado.ExecuteNonQuery("CREATE TABLE ObsFile (ID INTEGER PRIMARY KEY AUTOINCREMENT, FileName nvarchar(50))");
        _fsql.Ado.ExecuteNonQuery("INSERT INTO ObsFile (FileName) VALUES ('old')");

        _fsql.CodeFirst.SyncStructure<ObsFile>();
        _fsql.Insert<ObsFile>(new ObsFile { FileName = "new", ETag = "t" }).ExecuteAffrows();

        Assert.Equal(new[] { "old", "new" }, _fsql.Select<ObsFile>().OrderBy(a => a.ID).ToList(a => a.FileName));
        Assert.Equal("t", _fsql.Select<ObsFile>().Where(a => a.FileName == "new").First().ETag);
    }

    [Fact]
    public void AVoucherCardLoadsItsDetailLines()
    {
        var card = _fsql.Insert(new ResVouchers { CustomerID = "V1", CompanyName = "Ana", Cash = 30 }).ExecuteIdentity();
        var other = _fsql.Insert(new ResVouchers { CustomerID = "V2", CompanyName = "Luis", Cash = 5 }).ExecuteIdentity();
        _fsql.Insert(new ResVoucherDetails { VoucherID = (int)card, CustomerID = "V1", Total = 50 }).ExecuteAffrows();
        _fsql.Insert(new ResVoucherDetails { VoucherID = (int)other, CustomerID = "V2", Total = 5 }).ExecuteAffrows();
        _fsql.Insert(new ResVoucherDetails { VoucherID = (int)card, CustomerID = "V1", Total = -20, Type = ResVoucherDetailsType.消费 }).ExecuteAffrows();

        var read = _fsql.Select<ResVouchers>().IncludeMany(a => a.Details).Where(a => a.ID == card).First();

        Assert.Equal(new decimal?[] { 50, -20 }, read.Details.OrderBy(d => d.ID).Select(d => d.Total));
    }

    [Fact]
    public void ATablesOwnPictureIsStoredAndReadBack()
    {
        var id = _fsql.Insert(new StoreMaps { CustomerID = "M1", ElementID = 1, Picture = "mesa-terraza.png" }).ExecuteIdentity();

        Assert.Equal("mesa-terraza.png", _fsql.Select<StoreMaps>().Where(a => a.StoreMapsID == id).First().Picture);
    }
}
