Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Extensions.DependencyInjection

' 021 Connector: the upgrade the start runs on the shop's database (ib连接数据 → 初次载入连接 →
' 升级POS数据库 and 升级POS数据库Unique), on the program's schema in the SQL Server stand-in.
Public Class UpgradeTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(server As SqlServerStandIn)
        _server = server
    End Sub

    Private Function 查询(cnn As SqlConnection, sql As String) As Object
        Return New SqlCommand(sql, cnn).ExecuteScalar()
    End Function

    ''' <summary>
    ''' A store made from the schema, with an order numbered 0 and a stock without a zone, is brought
    ''' to the last version: the order 0 is removed (step 224), the stock is put in zone 1 (step 151)
    ''' and the products get their unique barcode index (the steps that sync Products).
    ''' </summary>
    <Fact>
    Public Sub TheStartUpgradesTheShopsDatabaseToTheLastVersion()
        Dim cs = _server.ConnectionString("upgrade027")
        Using cnn As New SqlConnection(cs)
            cnn.Open()
            Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
            Call New SqlCommand("SET IDENTITY_INSERT [Orders] ON; INSERT INTO [Orders] ([OrderID]) VALUES (0); SET IDENTITY_INSERT [Orders] OFF; INSERT INTO [StockName] ([stock_ID]) VALUES (N'A')", cnn).ExecuteNonQuery()

            If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
            Dim connector = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)()
            Assert.NotNull(connector.ib连接数据("upgrade027", cs))

            Assert.Equal(connector.verFinal, CInt(查询(cnn, "SELECT TOP 1 ver FROM Dbver ORDER BY id")))
            Assert.Equal(0, CInt(查询(cnn, "SELECT COUNT(*) FROM Orders WHERE OrderID = 0")))
            Assert.Equal(1, CInt(查询(cnn, "SELECT StockZoneID FROM StockName WHERE stock_ID = N'A'")))
            Assert.Equal(1, CInt(查询(cnn, "SELECT COUNT(*) FROM sys.indexes WHERE name = 'uk_BarCode' AND object_id = OBJECT_ID('Products')")))
        End Using
    End Sub
End Class
