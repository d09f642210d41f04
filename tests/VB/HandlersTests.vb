Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' 027: handlers on the forms no other test drives through one: the sync of
' categories (FormOrderPIC2010_SyncMod2), the remote list's filters (FormRemoteSync), the product
' editor's cost (FormProductDetails) and the customer payment's list of all debts (FormCustomerPay),
' on the program's schema in the SQL Server stand-in. This shop's database is handlers027, the other
' site's handlers027b.
Public Class HandlersTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(server As SqlServerStandIn)
        _server = server
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        For Each catalog In {"handlers027b", "handlers027"}
            ModuleMain.ConPublic = New SqlConnection(server.ConnectionString(catalog))
            MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
            If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Continue For
            Using con As New SqlConnection(MsSQL.ConnectionString)
                con.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Function 远程(sql As String) As String
        Using con As New SqlConnection(_server.ConnectionString("handlers027b")), cmd As New SqlCommand(sql, con)
            con.Open()
            Return Convert.ToString(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>Runs 做 while a timer closes any modal box; gives the boxes closed.</summary>
    Private Shared Function 关闭弹窗(做 As Action) As String
        Dim popped As New List(Of String)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        popped.Add(f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                        f.Close()
                                    Next
                                End Sub
        answer.Start()
        Try
            做()
        Finally
            answer.Dispose()
        End Try
        Return String.Join(";", popped)
    End Function

    <Fact>
    Public Sub The_forced_category_sync_takes_the_chosen_sites_categories_with_their_numbers()
        ' The other site: categories 1 and 3 (2 was deleted there).
        For Each name In {"Fruta", "Pan", "Vino"}
            远程("INSERT INTO Categories (CategoryName, CategoryName2) VALUES (N'" & name & "', N'" & name.ToUpperInvariant() & "')")
        Next
        远程("DELETE FROM Categories WHERE CategoryName = N'Pan'")
        MsSQL.SQL_quiry1("INSERT INTO RemoteStrs (Name, [SQL]) VALUES (N'handlers027b', N'127.0.0.1')")
        Global.My.MySettings.Default.RemotePort = _server.Port
        Using menu As New FormMainMenu
            Dim popped = 关闭弹窗(Sub()
                                  ' As the main menu opens it; the site chosen in its list.
                                  menu.TSMenuItem_MM_Orders_Sync2012.PerformClick()
                                  Dim f = Global.My.MyProject.Forms.FormOrderPIC2010_SyncMod2
                                  Assert.True(f.Visible)
                                  Dim site = f.RemoteStrsDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(r) "handlers027b".Equals(r.Cells("Name1").Value))
                                  f.RemoteStrsDataGridView.CurrentCell = site.Cells("Name1")
                                  f.强制同步类别ToolStripMenuItem1.PerformClick()
                                  f.Close()
                              End Sub)
            Assert.Equal("", popped)
        End Using
        Dim rows = MsSQL.GetData("SELECT CategoryID, CategoryName, CategoryName2 FROM Categories ORDER BY CategoryID")
        Assert.Equal({"1=Fruta/FRUTA", "3=Vino/VINO"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & "=" & r(1).ToString() & "/" & r(2).ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub The_remote_list_shows_the_products_of_the_supplier_chosen_and_the_text_sought()
        MsSQL.SQL_quiry1("INSERT INTO Suppliers (CompanyName) VALUES (N'Huerta SL')")
        Dim sid = CInt(MsSQL.SQL_quiry1("SELECT SupplierID FROM Suppliers WHERE CompanyName = N'Huerta SL'", True))
        Using f As New FormRemoteSync
            f.Show()
            ' The list as the download leaves it (loadp: the site's products).
            Dim list As New DataTable
            For Each c In {"UserCode", "BarCode", "ProductName", "ProductName3"}
                list.Columns.Add(c)
            Next
            list.Columns.Add("CategoryID", GetType(Integer))
            list.Columns.Add("SupplierID", GetType(Integer))
            list.Rows.Add("R1", "8400000000201", "Manzana", "", 1, sid)
            list.Rows.Add("R2", "8400000000202", "Pera", "", 1, sid)
            list.Rows.Add("R3", "8400000000203", "Manzanilla", "", 1, sid + 100)
            f.ProductsBindingSource.DataSource = list
            Dim shown = Function() f.ProductsBindingSource.Cast(Of DataRowView).Select(Function(r) r("UserCode").ToString()).ToArray()
            Assert.Equal({"R1", "R2", "R3"}, shown())

            f.TextBoxFind.Text = "manzan"
            Assert.Equal({"R1", "R3"}, shown())
            ' The supplier, from the shop's own list that the screen loads.
            f.SupplierIDComboBox.SelectedValue = sid
            Assert.Equal({"R1"}, shown())
            f.TextBoxFind.Text = "8400000000202"
            Assert.Equal({"R2"}, shown())
            f.TextBoxFind.Text = ""
            Assert.Equal({"R1", "R2"}, shown())
        End Using
    End Sub

    <Fact>
    Public Sub The_product_editor_gives_the_cost_from_the_factory_price_the_exchange_rate_and_the_transport()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'PF1', N'Jarra', 20)")
        Dim s = Global.My.MySettings.Default
        Dim before = s.exchange_rate
        s.exchange_rate = "8"
        Try
            ' As the older sale screen opens it: the product named by its code.
            Using editor As New FormProductDetails With {.Edit_Usercode = "PF1"}
                editor.Show()
                editor.PriceTransportTextBox.Text = (1.5).ToString()
                editor.PriceFactoryTextBox.Text = "80"
                ' 80 at 8 is 10 without the transport, 11.5 with it.
                Assert.Equal(ModuleMain.FormatNumber_SaleDiamelBits(10), editor.TextBox11.Text)
                Assert.Equal(ModuleMain.FormatNumber_SaleDiamelBits(11.5), editor.TextBox9.Text)
                editor.PriceTransportTextBox.Text = "2"
                Assert.Equal(ModuleMain.FormatNumber_SaleDiamelBits(12), editor.TextBox9.Text)
            End Using
        Finally
            s.exchange_rate = before
        End Try
    End Sub

    <Fact>
    Public Sub The_customer_payment_lists_the_closed_sales_of_all_customers_that_are_not_paid_in_full()
        ' The program's store (FreeSql) on this database, as the start opens it.
        Dim cs = _server.ConnectionString("handlers027")
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "handlers027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Debe Pago')")
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Paga Pago')")
        Dim debe = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Debe Pago'", True)
        Dim paga = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Paga Pago'", True)
        For Each o In {debe & ", N'已结账', 30, 10, N'debe'", paga & ", N'已结账', 20, 20, N'pagado'", paga & ", N'服务中', 15, 0, N'abierto'", paga & ", N'已结账', 12, NULL, N'sin cobro'"}
            MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd, Remark) VALUES (" & o & ")")
        Next
        Using f As New FormCustomerPay
            f.Show()
            f.ToolStripButtonAllClient.PerformClick()
            Dim rows = CType(f.OrdersDataGridView.DataSource, IEnumerable(Of DORVOLIO.Models.Dto.OrdersLite))
            Assert.Equal({"debe", "sin cobro"}, rows.Select(Function(r) r.Remark).OrderBy(Function(x) x).ToArray())
        End Using
    End Sub
End Class
