using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Models.Sage;
using DORVOLIO.Services;
using FreeSql;
using Microsoft.Extensions.Logging.Abstractions;
using Xunit;

/// <summary>022's sync steps write the Sage ERP's rows into a shop's store (a sqlite store of the Connector).</summary>
public class SyncDatabaseSageTests : IDisposable
{
    readonly string _db = Path.Combine(Path.GetTempPath(), "sync-" + Guid.NewGuid().ToString("N") + ".db");
    readonly IFreeSql _store;

    public SyncDatabaseSageTests()
    {
        _store = new FreeSqlBuilder().UseConnectionString(DataType.Sqlite, $"data source={_db};", typeof(FreeSql.Sqlite.SqliteProvider<>)).Build();
        _store.CodeFirst.SyncStructure<Customers>();
        _store.CodeFirst.SyncStructure<Sys_log>();
    }

    public void Dispose()
    {
        _store.Dispose();
        File.Delete(_db);
    }

    [Fact]
    public void SyncingCustomersReplacesTheShopsCustomersButTheDefaultOne()
    {
        _store.Insert(new Customers { CompanyName = "默认客户" }).ExecuteAffrows();
        _store.Insert(new Customers { CompanyName = "old" }).ExecuteAffrows();
        var sage = new List<sage_Customer>
        {
            new sage_Customer { CUSTOMERID_0 = "C001", CUSTOMERNAME_0 = "Bar Central", TEL_0 = "600111222", CRN_0 = "B123", ADDRESS_0 = "Calle 1", CITY_0 = "Madrid", ROWID = 77 },
            new sage_Customer { CUSTOMERID_0 = " ", CUSTOMERNAME_0 = "no id" },
        };

        var info = SyncDatabaseSageService.同步客户("shop", sage, _store, Stopwatch.StartNew(), "| 来源 : Sage | 目标 : shop");

        Assert.Contains("成功1", info);
        var rows = _store.Select<CustomersLite>().OrderBy(a => a.CustomerID).ToList();
        Assert.Equal(new[] { "默认客户", "Bar Central" }, rows.Select(a => a.CompanyName));
        var moved = rows[1];
        Assert.Equal(("C001", "C001", "77", "Madrid", true), (moved.username, moved.pw, moved.VIPID, moved.City, moved.app));
    }

    // The new-style sync asked for one data code takes that code's customers only, as its app customers' sync does.
    [Fact]
    public void SyncingCustomersOfOneDataCodeTakesThatCodesCustomersOnly()
    {
        _store.Insert(new Customers { CompanyName = "默认客户" }).ExecuteAffrows();
        var sageDb = Path.Combine(Path.GetTempPath(), "sage-" + Guid.NewGuid().ToString("N") + ".db");
        var ib = new IdleBus<IFreeSql>();
        ib.Register("sageWzsc", () => new FreeSqlBuilder().UseConnectionString(DataType.Sqlite, $"data source={sageDb};", typeof(FreeSql.Sqlite.SqliteProvider<>)).UseAutoSyncStructure(true).Build());
        try
        {
            var sage = ib.Get("sageWzsc");
            sage.Insert(new sage_PROTO_ZITMNAPPCH { CODE = 2, UPDDATTIM_0 = DateTime.Now }).ExecuteAffrows();
            sage.Insert(new List<sage_PROTO_ZBPCNAPP>
            {
                new sage_PROTO_ZBPCNAPP { CODE = 1, CUSTOMERID_0 = "C001", CUSTOMERNAME_0 = "Otro Lote", TIPOTARIFA_0 = "PV" },
                new sage_PROTO_ZBPCNAPP { CODE = 2, CUSTOMERID_0 = "C002", CUSTOMERNAME_0 = "Bar Central", TIPOTARIFA_0 = "PV" },
            }).ExecuteAffrows();
            var connector = new Connector(ib, NullLogger<Connector>.Instance, null, null);
            var service = new SyncDatabaseSageService(new GlobalValue(), null, null, ib, NullLogger<CategoriesLite>.Instance, null, connector, new SageDataService(connector), null);

            var info = service.同步客户_新版("shop", 目标: _store, code: 2);

            Assert.Contains("成功1", info);
            Assert.Equal(new[] { "默认客户", "Bar Central" }, _store.Select<CustomersLite>().OrderBy(a => a.CustomerID).ToList(a => a.CompanyName));
        }
        finally
        {
            ib.Dispose();
            File.Delete(sageDb);
        }
    }

    // A customer new to the app gets its ID from the store; its address is linked to that ID, and kept as one on the next sync.
    [Fact]
    public void SyncingAppCustomersLinksANewCustomersAddressToIt()
    {
        _store.CodeFirst.SyncStructure<MiniUsers>();
        _store.CodeFirst.SyncStructure<MiniUsersAddres>();
        var ib = new IdleBus<IFreeSql>();
        var connector = new Connector(ib, NullLogger<Connector>.Instance, null, null);
        var service = new SyncDatabaseSageService(new GlobalValue(), null, null, ib, NullLogger<CategoriesLite>.Instance, null, connector, new SageDataService(connector), null);

        service.同步APP客户_新版("shop", new List<sage_PROTO_ZBPCNAPP> { new sage_PROTO_ZBPCNAPP { CUSTOMERID_0 = "C002", CUSTOMERNAME_0 = "Bar Central", TIPOTARIFA_0 = "PV" } }, _store);

        var user = _store.Select<MiniUsers>().Where(a => a.openId == "C002").First();
        Assert.Equal(user.ID, _store.Select<MiniUsersAddres>().Where(a => a.openId == "C002").First().MiniUserID);
        // A second sync updates that address instead of adding another one.
        service.同步APP客户_新版("shop", new List<sage_PROTO_ZBPCNAPP> { new sage_PROTO_ZBPCNAPP { CUSTOMERID_0 = "C002", CUSTOMERNAME_0 = "Bar Central", TIPOTARIFA_0 = "PV" } }, _store);
        Assert.Equal(1, _store.Select<MiniUsersAddres>().Where(a => a.openId == "C002").Count());
        ib.Dispose();
    }
}
