Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's jobs that read what the schema (Data/jalvitia.sql) and the store's entities must agree on,
' and the shop's local settings, on the program's schema in the SQL Server stand-in.
Public Class DefectsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("defects027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(_cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        End If
        ' The program's store (FreeSql) on the same database, as the start opens it.
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "defects027"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
    End Sub

    ''' <summary>Lets the form's awaited work run until done says so (5 s at most).</summary>
    Private Shared Sub 等待(done As Func(Of Boolean))
        Dim until = Now.AddSeconds(5)
        Do While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    <Fact>
    Public Sub A_customer_payment_lists_the_customers_earlier_payments()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, Prepaid) VALUES (N'Cliente Lista', 0)")
        Dim cid = CInt(MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Cliente Lista'", True))
        MsSQL.SQL_quiry1($"INSERT INTO CustomerPay (CustomerID, PayDate, Receivd, Status, Amount, EmployeeID, UserID) VALUES ({cid}, GETDATE(), 12, 1, 12, 0, N'')")
        Dim payId = MsSQL.SQL_quiry1("SELECT MAX(PayID) FROM CustomerPay", True)
        Using f As New FormCustomerPay
            f.Show()
            f.客户付款(cid)
            等待(Function() f.CustomerPayDataGridView.Rows.Count > 0)
            Dim g = f.CustomerPayDataGridView
            Assert.Equal(1, g.Rows.Count)
            Dim col = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "PayID")
            Assert.Equal(payId, Convert.ToString(g.Rows(0).Cells(col.Index).Value))
        End Using
    End Sub

    <Fact>
    Public Sub The_Ralletro_exports_write_the_products_the_last_purchase_and_the_last_order()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'R1', N'8400000000501', N'Ralletro Uno', 4)")
        MsSQL.SQL_quiry1("INSERT INTO Purchase (Status, SubTotal) VALUES (N'已结账', 6)")
        MsSQL.SQL_quiry1("INSERT INTO [Purchase Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) SELECT MAX(OrderID), 1, N'R1', N'Ralletro Uno', 2, 3, 0 FROM Purchase")
        MsSQL.SQL_quiry1("INSERT INTO Orders (Status, SubTotal) VALUES (N'已结账', 8)")
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) SELECT MAX(OrderID), 1, N'R1', N'Ralletro Uno', 4, 2, 0 FROM Orders")
        Dim g = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        g.appSetting.FTPs = New List(Of DORVOLIO.Models.Entity.FtpSetting) From {New DORVOLIO.Models.Entity.FtpSetting}
        Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormRalletro)()
            f.Show()
            For Each item In {f.导出商品ToolStripMenuItem, f.导出最后一张进货单ToolStripMenuItem, f.导出最后一张订单ToolStripMenuItem}
                item.PerformClick()
                ' Exported, not sent (no SFTP set): the log names the file.
                Dim file = Regex.Match(f.ListBoxLog.Items(0).ToString(), "文件 (.+) 导出完成").Groups(1).Value
                Assert.Contains("R1", IO.File.ReadAllText(file))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Starts as the program does (the database's address, the login as admin, the main menu) and
    ''' hands on to 做 while the main menu is open.
    ''' </summary>
    Private Sub 登录后(做 As Action)
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name}
        Dim beforeShow = s.ShowSqlSelect
        Try
            s.ConnectionString = _cs
            s.ShowSqlSelect = False
            Call New FormSQLSelect().Show()
            Dim login = Global.My.MyProject.Forms.FormLogin
            login.ComboBoxUser.Text = "admin"
            login.TextBoxPW.Text = ""
            login.ButtonOK.PerformClick()
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            Assert.True(menu.Visible)
            做()
            menu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub

    <Fact>
    Public Sub The_product_editor_reads_the_rights_of_the_user_again()
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT EmployeeID FROM Config WHERE UserID = N'admin'", True))
        当前用户 = New DORVOLIO.Models.Dto.ConfigLite With {.EmployeeID = id}
        Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormProductEditor20)()
            f.ProduceAdd_status = True
            f.Show()
            Assert.Equal("admin", 当前用户.Username)
            Assert.True(当前用户.EditProduct)
        End Using
    End Sub

    <Fact>
    Public Sub The_ticket_of_a_sale_prints_with_the_shops_settings_as_the_start_stores_them()
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, EmployeeID, Status, SubTotal, OrderDate, RequiredDate, AlbaranID, FacturaID, Receivd, Cash, VISA, Bank, PayOthers, Vouchers, Discount, TaxType) VALUES (1, 1, N'已结账', 6, GETDATE(), GETDATE(), 1, 0, 6, 6, 0, 0, 0, 0, 0, 0)")
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders", True))
        MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES ({id}, 1, N'T1', N'Turrón', 3, 2, 0)")
        ' Nothing stored yet: the start stores the setting with its default.
        ConfigLocalOld.cfgs.Remove("OrdersAutoPrintGiftTicket")
        登录后(Sub()
                Global.My.MySettings.Default.PRINT_PREVIEW = True
                Dim 小票 = New 打印处理().PrnDay(id, False, "", "", False, 6)
                Assert.Contains("Turrón", 小票)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_sale_with_the_two_discounts_on_top_is_saved_with_its_lines()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'D1', N'8400000000701', N'Dátil', 5, 10)")
        Dim pid = CInt(MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'D1'", True))
        ' A box would tell that the save failed: it is noted and closed.
        Dim cajas As New List(Of String)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        cajas.Add(m.GetType().Name)
                                        m.Close()
                                    Next
                                End Sub
        answer.Start()
        登录后(Sub()
                Global.My.MyProject.Forms.FormMainMenu.ToolStripButton_Sale.PerformClick()
                Dim sale = Global.My.MyProject.Forms.FormOrders
                sale.BindingNavigatorAddNewItem.PerformClick()
                sale.Order_DetailsDataGridView.AllowUserToAddRows = False
                Dim line = sale.JalvitiaDataSet.Order_Details.NewRow()
                line("ProductID") = pid
                line("UserCode") = "D1"
                line("ProductName") = "Dátil"
                line("UnitPrice") = 5D
                line("Quantity") = 2D
                sale.JalvitiaDataSet.Order_Details.Rows.Add(line)
                ' 10 % on top, as the discounts' dialog (FormOrderDiscountPlus) hands it to the sale.
                Dim 销售 = CType(GetType(FormOrders).GetProperty("_销售", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(sale), 销售)
                销售._orders.OrderDiscounts = New DORVOLIO.Models.Entity.OrderDiscount With {.Total = 10, .SubTotal = 10, .DiscountI = 10}
                sale.OrdersBindingNavigatorSaveItem.PerformClick()
                Assert.Empty(cajas)
                Assert.Equal("D1", MsSQL.SQL_quiry1("SELECT UserCode FROM [Order Details] WHERE OrderID = " & sale.OrderIDTextBox.Text, True))
                sale.Close()
            End Sub)
        answer.Dispose()
    End Sub
End Class
