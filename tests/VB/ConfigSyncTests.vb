Imports System.IO
Imports System.Data.SqlClient
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's settings and sync screens (FormRemoteSync, FormSyncApp, FormConfigOld …), on the program's
' schema in the SQL Server stand-in: this shop is sync027a, the other site sync027b.
Public Class ConfigSyncTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(server As SqlServerStandIn)
        _server = server
        For Each catalog In {"sync027b", "sync027a"}
            ModuleMain.ConPublic = New SqlConnection(server.ConnectionString(catalog))
            MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
            If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Continue For
            Using con As New SqlConnection(MsSQL.ConnectionString)
                con.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub The_remote_sync_writes_the_listed_products_into_the_chosen_site()
        MsSQL.SQL_quiry1("INSERT INTO RemoteStrs (Name, [SQL]) VALUES (N'sync027b', N'127.0.0.1')")
        Using remote As New SqlConnection(_server.ConnectionString("sync027b")), cmd As New SqlCommand("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'S1', N'Viejo', 1)", remote)
            remote.Open()
            cmd.ExecuteNonQuery()
        End Using
        Global.My.MySettings.Default.RemotePort = _server.Port
        Global.My.MySettings.Default.OrdersSyncPriceChange = False
        Using f As New FormRemoteSync
            f.Show()
            f.InitRemote()
            Dim list As New DataTable
            list.Columns.Add("UserCode")
            list.Columns.Add("ProductName")
            list.Columns.Add("UnitPrice", GetType(Decimal))
            list.Rows.Add("S1", "Sandía", 2.5D)
            list.Rows.Add("S2", "Melón", 3D)
            f.ProductsBindingSource.DataSource = list
            f.synnc()
        End Using
        Using remote As New SqlConnection(_server.ConnectionString("sync027b")), cmd As New SqlCommand("SELECT UserCode + N'=' + ProductName FROM Products ORDER BY UserCode", remote)
            remote.Open()
            Dim rows As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    rows.Add(r.GetString(0))
                End While
            End Using
            Assert.Equal({"S1=Sandía", "S2=Melón"}, rows.ToArray())
        End Using
    End Sub

End Class
