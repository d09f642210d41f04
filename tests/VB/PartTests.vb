Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports MySql.Data.MySqlClient

''' <summary>
''' The MySQL import helper (023, 博浩导入助手) against a MariaDB of its own (Debian's mariadb-server, started here on a
''' free port in a scratch folder). MySql.Data 6.9.12 reads SHOW COLLATION at each open: MariaDB's NULL collation ids
''' need old_mode NO_NULL_COLLATION_IDS, and its utf8mb3 name is unknown to it, so the server speaks utf8mb4.
''' </summary>
Public Class PartTests

    <Fact>
    Public Sub ProductsMenuImportsAndCopiesTheArticlesInTheFixedColumnOrderAtEachStart()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim data As String = Path.Combine(Path.GetTempPath(), "mariadb-vb-" & port)
        Directory.CreateDirectory(data)
        File.WriteAllText(Path.Combine(data, "init.sql"),
            "CREATE DATABASE bohaosupermarket;" & vbLf &
            "CREATE USER 'dbuser'@'127.0.0.1' IDENTIFIED BY 'YOUR_PASSWORD';" & vbLf &
            "GRANT ALL ON bohaosupermarket.* TO 'dbuser'@'127.0.0.1';" & vbLf &
            "CREATE TABLE bohaosupermarket.articulo (ArticuloID int PRIMARY KEY, CodigoBarra varchar(20), NombreES varchar(50), NombreCN varchar(50), " &
            "PrecioCoste decimal(10,2), PrecioDetalle decimal(10,2), Precio1 decimal(10,2), Descuento decimal(5,2), Precio2 decimal(10,2), Precio3 decimal(10,2));" & vbLf &
            "INSERT INTO bohaosupermarket.articulo VALUES (7, '8412345678905', 'Te verde', '绿茶', 1.20, 2.50, 2.40, 0, 2.30, 2.20), " &
            "(8, '8412345678912', 'Arroz', '大米', 0.80, 1.50, 1.45, 5, 1.40, 1.35);")
        Dim user As String = "--user=" & Environment.UserName
        Run("mariadb-install-db", String.Format("--no-defaults --datadir={0}/db {1} --auth-root-authentication-method=normal", data, user))
        Dim server As Process = Process.Start(New ProcessStartInfo("mariadbd", String.Format(
            "--no-defaults --datadir={0}/db {1} --port={2} --bind-address=127.0.0.1 --skip-name-resolve --socket={0}/sock --pid-file={0}/pid --init-file={0}/init.sql " &
            "--old-mode=UTF8_IS_UTF8MB3,NO_NULL_COLLATION_IDS --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci", data, user, port)) With {.UseShellExecute = False})
        Try
            ' The server answers MySql.Data before the form asks it (a failed import would show a modal box).
            Dim cs As String = String.Format("server=127.0.0.1;port={0};uid=dbuser;pwd=YOUR_PASSWORD;database=bohaosupermarket", port)
            For tries As Integer = 1 To 60
                Try
                    Using con As New MySqlConnection(cs)
                        con.Open()
                    End Using
                    Exit For
                Catch ex As MySqlException When tries < 60
                    Threading.Thread.Sleep(500)
                End Try
            Next

            ' Two starts: the program's exit saves its settings (SaveMySettingsOnExit), and the next start reads them again.
            For start As Integer = 1 To 2
                Using f As New 博浩导入助手.FormMysqlMode()
                    f.Show()
                    Assert.Equal("127.0.0.1", f.txtHost.Text)
                    f.txtHost.Text = "127.0.0.1;port=" & port
                    f.bohao商品表ToolStripMenuItem.PerformClick()
                    Dim shown As DataTable = CType(f.Order_DetailsDataGridView.DataSource, DataTable)
                    Assert.Equal({"ArticuloID", "CodigoBarra", "名称", "进价", "卖价", "F", "G", "H", "Precio1", "折扣", "K", "Precio2", "Precio3"},
                                 shown.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
                    Assert.Equal({"Te verde 绿茶", "Arroz 大米"}, shown.Rows.Cast(Of DataRow).Select(Function(r) r("名称").ToString()).ToArray())
                    Assert.Equal(2.5D, CDec(shown.Rows(0)("卖价")))
                    f.复制数据ToolStripMenuItem.PerformClick()
                    Assert.StartsWith("7" & vbTab & "8412345678905" & vbTab & "Te verde 绿茶" & vbTab & "1.20" & vbTab & "2.50" & vbTab, Clipboard.GetText())
                End Using
                博浩导入助手.My.MySettings.Default.Save()
                博浩导入助手.My.MySettings.Default.Reload()
            Next
        Finally
            server.Kill()
            server.WaitForExit()
            Directory.Delete(data, True)
        End Try
    End Sub

    ' Copy data before any query has filled the grid: nothing to copy, and the handler goes on.
    <Fact>
    Public Sub CopyDataBeforeAnyQueryLeavesTheClipboardAsItWas()
        Clipboard.SetText("antes")
        Using f As New 博浩导入助手.FormMysqlMode()
            f.Show()
            f.复制数据ToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("antes", Clipboard.GetText())
    End Sub

    Private Shared Sub Run(ByVal program As String, ByVal args As String)
        Using p As Process = Process.Start(New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
