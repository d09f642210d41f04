Imports System.IO
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's sale (class 销售) and its totals (单据合计处理): the order's lines give its amounts.
Public Class SalesTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("sales027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_lines_of_a_sale_give_its_totals_and_its_tax_by_rate()
        Dim 销售 As New 销售 With {._orderDetails = New List(Of OrderDetailsLite) From {
            New OrderDetailsLite With {.ProductName = "Pan", .Quantity = 2, .UnitPrice = 10.5D, .UnitPricePuchase = 5, .Discount = 0, .Tax = 0.1F},
            New OrderDetailsLite With {.ProductName = "Vino", .Quantity = 1, .UnitPrice = 121, .UnitPricePuchase = 60, .Discount = 10, .Tax = 0.21F}}}
        Dim 静态 = 销售静态变量.Create()
        ' Prices that include the tax.
        静态.Tax_Type = 2
        Dim 合计 As New 单据合计处理(New 销售Optons With {.销售 = 销售, .静态 = 静态})

        合计.计算合计接口("test", True)

        ' 2 x 10.50 + 121 less 10%: 21 + 108.90.
        Assert.Equal(129.9D, 销售.pub_Total)
        Assert.Equal(129.9D, 销售._orders.SubTotal)
        Assert.Equal(3, 销售.total_Quantity)
        Assert.Equal(12.1D, 销售.total_discunt)
        Assert.Equal(129.9D - 70D, 销售.总利润)
        ' 108.90 at 21% holds 90 of base and 18.90 of tax; 21 at 10% holds 19.09 and 1.91.
        Assert.Equal(90D, Math.Round(销售._orderDetails(1).PriceBase.Value, 2))
        Assert.Equal(18.9D, Math.Round(销售._orderDetails(1).TaxC.Value, 2))
        Assert.Equal(20.81D, Math.Round(销售.TaxTotal, 2))
        Dim 小票 = 合计.小票打印税率计算()
        Assert.Contains("21%", 小票)
        Assert.Contains(ModuleMain.FormatNumber_SaleDiamelBits(18.9D), 小票)
        Assert.Contains(ModuleMain.FormatNumber_SaleDiamelBits(1.91D), 小票)
    End Sub

    <Fact>
    Public Sub The_two_discounts_on_top_come_off_the_sale_and_go_to_it_on_OK()
        Dim 销售 As New 销售
        Dim 合计 As New 单据合计处理(New 销售Optons With {.销售 = 销售, .静态 = 销售静态变量.Create()})
        Dim d As New DORVOLIO.Models.Entity.OrderDiscount With {.Total = 200, .SubTotal = 180}
        Using f As New FormOrderDiscountPlus
            f.初始化(合计, d)
            f.Show()
            f.InputNumber折上折I.numericUpDown1.Value = 10
            f.InputNumber折上折II.numericUpDown1.Value = 5
            ' 180 less 10% is 162, less 5% is 153.90: 46.10 off the 200 of the lines.
            Assert.Equal(153.9D, d.SubTotalII)
            Assert.Equal(46.1D, d.DiscountValueFinal)
            f.OK_Button.PerformClick()
        End Using
        Assert.Same(d, 销售._orders.OrderDiscounts)
    End Sub

    <Fact>
    Public Sub The_ticket_of_a_sale_lists_its_lines_and_its_total()
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, EmployeeID, Status, SubTotal, OrderDate, RequiredDate, AlbaranID, FacturaID, Receivd, Cash, VISA, Bank, PayOthers, Vouchers, Discount, TaxType) VALUES (1, 1, N'已结账', 16, GETDATE(), GETDATE(), 1, 0, 20, 20, 0, 0, 0, 0, 0, 0)")
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders", True))
        MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES ({id}, 1, N'A1', N'Pan', 2, 3, 0)")
        MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES ({id}, 2, N'B2', N'Vino', 10, 1, 0)")
        tienda_Sql.App.连接数据(ModuleMain.ConPublic.ConnectionString)
        ' The shop's local settings: no gift ticket; a preview instead of the printer.
        ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket") = "False"
        Global.My.MySettings.Default.PRINT_PREVIEW = True
        Dim 小票 = New 打印处理().PrnDay(id, False, "", "", False, 16)
        Assert.Contains("Pan", 小票)
        Assert.Contains("Vino", 小票)
        Assert.Contains(ModuleMain.FormatNumber_SaleDiamelBits(16), 小票)
    End Sub

    <Fact>
    Public Sub A_sale_over_the_gift_threshold_ends_with_a_gift_ticket_not_a_second_voucher()
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, EmployeeID, Status, SubTotal, OrderDate, RequiredDate, AlbaranID, FacturaID, Receivd, Cash, VISA, Bank, PayOthers, Vouchers, Discount, TaxType) VALUES (1, 1, N'已结账', 16, GETDATE(), GETDATE(), 1, 0, 16, 16, 0, 0, 0, 0, 0, 0)")
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders", True))
        MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES ({id}, 1, N'A1', N'Pan', 2, 8, 0)")
        tienda_Sql.App.连接数据(ModuleMain.ConPublic.ConnectionString)
        ' A gift ticket from 10 on; a sale earns a 10 % voucher; the tickets are built, none printed.
        ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket") = "True"
        ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicketValue") = "10"
        Dim s = Global.My.MySettings.Default
        Dim before = (s.AlbaranP, s.OrderUseAllDto, s.OrderAllDtoPersent)
        s.PRINT_PREVIEW = True
        s.AlbaranP = 0
        s.OrderUseAllDto = True
        s.OrderAllDtoPersent = 10D
        Try
            Dim 小票 = New 打印处理().PrnDay(id, False, "", "", False, 16, New DORVOLIO.Model.Pay.Pay_Information With {.打印代金券 = True})
            Assert.Contains(ModuleMain.multi_leng_str.TicketGift_txt, 小票)
        Finally
            ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket") = "False"
            s.AlbaranP = before.Item1
            s.OrderUseAllDto = before.Item2
            s.OrderAllDtoPersent = before.Item3
        End Try
    End Sub

    <Fact>
    Public Sub The_reprint_of_a_sale_paid_in_cash_and_by_bank_shows_nothing_pending()
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, EmployeeID, Status, SubTotal, OrderDate, RequiredDate, AlbaranID, FacturaID, Receivd, Cash, VISA, Bank, PayOthers, Vouchers, Discount, TaxType) VALUES (1, 1, N'已结账', 16, GETDATE(), GETDATE(), 1, 0, 16, 10, 0, 6, 0, 0, 0, 0)")
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders", True))
        MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES ({id}, 1, N'A1', N'Pan', 2, 8, 0)")
        tienda_Sql.App.连接数据(ModuleMain.ConPublic.ConnectionString)
        ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket") = "False"
        Global.My.MySettings.Default.PRINT_PREVIEW = True
        Global.My.MySettings.Default.Order_Out_Pedido = True
        Try
            Dim 重打 = True
            Dim 小票 = New 打印处理().PrnDay(id, False, "", "", False, 16, Nothing, 重打)
            Assert.DoesNotContain(ModuleMain.multi_leng_str.Pendiente_txt, 小票)
            Assert.DoesNotContain(ModuleMain.multi_leng_str.NO_client_txt, 小票)
        Finally
            Global.My.MySettings.Default.Order_Out_Pedido = False
        End Try
    End Sub

    <Fact>
    Public Sub The_older_sale_screen_adds_the_attach_tax_on_its_base()
        ' The tax types the screen offers (table String).
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [String]", True) = "0" Then
            For t = 0 To 4
                MsSQL.SQL_quiry1($"INSERT INTO [String] (TaxTypeName, TaxType) VALUES (N'T{t}', {t})")
            Next
        End If
        Using f As New FormOrders_Style2
            f.Show()
            f.CheckBoxAttachTax.Checked = True
            f.TextBoxBase.Text = "250"
            ' 4% of the base.
            Assert.Equal(ModuleMain.FormatNumber_BuyDiamelBits(10), f.TextBoxAttachTax.Text)
        End Using
    End Sub
End Class
