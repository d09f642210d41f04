using System;
using System.Data;
using System.Data.SqlClient;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using TORBELIX;
using TORBELIX.caldarixDataSetTableAdapters;
using Xunit;

// Starts the SQL Server stand-in (stubs/SqlServer/start.sh) on a free port with an empty data folder, points 024's
// connection setting at it and makes the caldarix tables from the typed DataSet's own columns.
public sealed class SqlServerStandIn : IDisposable
{
    readonly string _data;
    readonly int _pid;

    public SqlServerStandIn()
    {
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        int port = ((IPEndPoint)listener.LocalEndpoint).Port;
        listener.Stop();
        _data = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" + port);
        string root = AppDomain.CurrentDomain.BaseDirectory;
        while (!File.Exists(Path.Combine(root, "stubs", "SqlServer", "start.sh"))) root = Path.GetDirectoryName(root.TrimEnd('/'));
        var start = Process.Start(new ProcessStartInfo("bash", $"\"{root}/stubs/SqlServer/start.sh\" {port} \"{_data}\"")
        { UseShellExecute = false, RedirectStandardOutput = true });
        string output = start.StandardOutput.ReadToEnd();
        start.WaitForExit();
        Assert.Equal(0, start.ExitCode);
        _pid = int.Parse(output.Trim());

        TORBELIX.My.MySettings.Default["caldarixConnectionString"] = $"Data Source=127.0.0.1,{port};Initial Catalog=caldarix;User ID=sa;Password=";
        var ds = new caldarixDataSet();
        using (var con = new SqlConnection(TORBELIX.My.MySettings.Default.caldarixConnectionString))
        {
            con.Open();
            foreach (var sql in new[] { CreateTable(ds.btype), CreateTable(ds.ptype),
                "CREATE TABLE [dbo].[GoodsStocks] ([PtypeId] varchar(25) NOT NULL, [Qty] decimal(18, 4) NULL, [GoodsOrder] int NULL, [Total] decimal(18, 4) NULL)" })
                new SqlCommand(sql, con).ExecuteNonQuery();
        }
    }

    static string CreateTable(DataTable t) =>
        $"CREATE TABLE [dbo].[{t.TableName}] (" + string.Join(", ", t.Columns.Cast<DataColumn>().Select(c => $"[{c.ColumnName}] " +
            (c.AutoIncrement ? "int IDENTITY(1,1)" : c.DataType == typeof(string) ? $"varchar({c.MaxLength})" : c.DataType == typeof(short) ? "smallint"
            : c.DataType == typeof(int) ? "int" : c.DataType == typeof(decimal) ? "decimal(18, 4)" : "bit") + (c.AllowDBNull ? " NULL" : " NOT NULL")))
        + $", CONSTRAINT [PK_{t.TableName}] PRIMARY KEY CLUSTERED ([typeId] ASC)) ON [PRIMARY]";

    public void Dispose()
    {
        try { Process.GetProcessById(_pid).Kill(); } catch (ArgumentException) { }
        try { Directory.Delete(_data, true); } catch (IOException) { }
    }
}

public class SqlServerStandInTests : IClassFixture<SqlServerStandIn>
{
    public SqlServerStandInTests(SqlServerStandIn server) { }

    // a new row with every column that may not be null filled, as the grid's defaults would be
    static T NewRow<T>(DataTable table, string typeId) where T : DataRow
    {
        var row = table.NewRow();
        foreach (DataColumn c in table.Columns)
            if (!c.AutoIncrement && !c.AllowDBNull)
                row[c] = c.DataType == typeof(string) ? (object)"" : c.DataType == typeof(bool) ? (object)false : Convert.ChangeType(0, c.DataType);
        row["typeId"] = typeId;
        return (T)row;
    }

    [Fact]
    public void Form4SaveWritesANewUnitAndFillReadsItBack()
    {
        var ds = new caldarixDataSet();
        var row = NewRow<caldarixDataSet.btypeRow>(ds.btype, "B0001");
        row.FullName = "北京客户 Caja 1";
        row.ARTotal = 1234.5678m;
        row.deleted = true;
        ds.btype.Rows.Add(row);

        Assert.Equal(1, new TableAdapterManager { btypeTableAdapter = new btypeTableAdapter() }.UpdateAll(ds));

        var back = new btypeTableAdapter().GetData().Cast<caldarixDataSet.btypeRow>().Single(r => r.typeId == "B0001");
        Assert.Equal("北京客户 Caja 1", back.FullName);
        Assert.Equal(1234.5678m, back.ARTotal);
        Assert.True(back.deleted);
        Assert.True(back.Rec > 0);
    }

    [Fact]
    public void UpdateAllRollsBackEveryRowWhenTheServerRefusesOne()
    {
        var first = new caldarixDataSet();
        first.ptype.Rows.Add(NewRow<caldarixDataSet.ptypeRow>(first.ptype, "P0001"));
        new TableAdapterManager { ptypeTableAdapter = new ptypeTableAdapter() }.UpdateAll(first);

        var ds = new caldarixDataSet();
        ds.ptype.Rows.Add(NewRow<caldarixDataSet.ptypeRow>(ds.ptype, "P0002"));
        ds.ptype.Rows.Add(NewRow<caldarixDataSet.ptypeRow>(ds.ptype, "P0001"));
        var error = Assert.Throws<SqlException>(() => new TableAdapterManager { ptypeTableAdapter = new ptypeTableAdapter() }.UpdateAll(ds));

        Assert.Equal(2627, error.Number);
        Assert.DoesNotContain(new ptypeTableAdapter().GetData().Cast<caldarixDataSet.ptypeRow>(), r => r.typeId == "P0002");
    }

    [Fact]
    public void Form2SearchFindsAProductByCodeWithItsStock()
    {
        var ds = new caldarixDataSet();
        var product = NewRow<caldarixDataSet.ptypeRow>(ds.ptype, "P0100");
        product.UserCode = "A-100";
        product.Name = "茶叶";
        product.preprice1 = 3.5m;
        ds.ptype.Rows.Add(product);
        var other = NewRow<caldarixDataSet.ptypeRow>(ds.ptype, "P0101");
        other.UserCode = "B-200";
        ds.ptype.Rows.Add(other);
        new TableAdapterManager { ptypeTableAdapter = new ptypeTableAdapter() }.UpdateAll(ds);
        using (var con = new SqlConnection(TORBELIX.My.MySettings.Default.caldarixConnectionString))
        {
            con.Open();
            var stock = new SqlCommand("INSERT INTO GoodsStocks (PtypeId, Qty, GoodsOrder, Total) VALUES (@id, @qty, 1, @total)", con);
            stock.Parameters.AddWithValue("@id", "P0100");
            stock.Parameters.AddWithValue("@qty", 12m);
            stock.Parameters.AddWithValue("@total", 42m);
            stock.ExecuteNonQuery();
        }

        var found = new caldarixDataSet().DataTable1;
        Assert.Equal(1, new DataTable1TableAdapter().FillBy(found, "a-1%"));
        Assert.Equal("茶叶", found[0].Name);
        Assert.Equal(3.5m, found[0].preprice1);
        Assert.Equal(12m, found[0].Qty);
    }
}
