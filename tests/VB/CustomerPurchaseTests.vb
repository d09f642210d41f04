Imports System.IO
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's customer and purchase screens (FormCustomerPay, FormPurchase, FormCustomerDetails), on the
' program's schema (Data/jalvitia.sql) in the SQL Server stand-in, with the program's services
' (App.Main) as the start makes them.
Public Class CustomerPurchaseTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("custpur027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(_cs)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function 库存(code As String) As Double
        Return Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE UserCode = N'" & code & "'", True))
    End Function

    <Fact>
    Public Sub A_purchase_closed_adds_its_units_to_the_stock_and_a_write_off_takes_them_out()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, UnitsInStock) VALUES (N'P1', N'8400000000101', N'Pera', 1.5, 3, 5)")
        ' The stock alert's purchase plan queues the line (PidI code, PidC quantity) and opens the purchase.
        PidI = {"P1"}
        PidC = {4.0}
        PidCount = 1
        Using f As New FormPurchase
            f.Show()
            f.BindingNavigatorAddNewItem.PerformClick()
            f.获取进货数据ToolStripMenuItem.PerformClick()
            Assert.Equal(1, f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal("6.00", Convert.ToDecimal(f.JalvitiaDataSet.Purchase(0).SubTotal).ToString("0.00"))
            f.ToolStripButtonToPay.PerformClick()
            Dim id = f.OrderIDTextBox.Text
            Assert.Equal("已结账", MsSQL.SQL_quiry1("SELECT Status FROM Purchase WHERE OrderID = " & id, True))
            Assert.Equal(9.0, 库存("P1"), 3)
            ' Closed, it stays as it is: a second close adds nothing.
            f.ToolStripButtonToPay.PerformClick()
            Assert.Equal(9.0, 库存("P1"), 3)

            ' A write-off (报损单) takes its units out of the stock.
            f.BindingNavigatorAddNewItem.PerformClick()
            PidI = {"8400000000101"}
            PidC = {2.0}
            PidCount = 1
            f.获取进货数据ToolStripMenuItem.PerformClick()
            f.报损单ToolStripMenuItem.PerformClick()
            f.ToolStripButtonToPay.PerformClick()
            Assert.Equal(7.0, 库存("P1"), 3)
        End Using
    End Sub
    ''' <summary>
    ''' The program's store (FreeSql) on the same database, as the start opens it.
    ''' </summary>
    Private Sub 打开数据()
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "custpur027"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
    End Sub

    <Fact>
    Public Sub A_customer_payment_pays_the_oldest_debts_and_lowers_what_is_owed()
        打开数据()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, Prepaid) VALUES (N'Cliente Pago', 0)")
        Dim cid = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Cliente Pago'", True)
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd, Cash, VISA, PayOthers, Bank, OrderDate) VALUES (" & cid & ", N'已结账', 30, 0, 0, 0, 0, 0, '2024-01-02')")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd, Cash, VISA, PayOthers, Bank, OrderDate) VALUES (" & cid & ", N'已结账', 50, 10, 0, 0, 0, 0, '2024-02-03')")
        Using f As New FormCustomerPay
            f.Show()
            f.CustomerIDComboBox.SelectedValue = CInt(cid)
            Assert.Equal(70D, CDec(f.LabelTotalNoPay.Text))
            f.ComboBoxPayMode.SelectedIndex = 0
            f.ReceivdTextBox.Text = "45"
            ' The payment asks whether to print its slip: No.
            Dim 不打印 As New Timer With {.Interval = 100}
            AddHandler 不打印.Tick, Sub()
                                     For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f AndAlso x.Modal).ToList()
                                         box.DialogResult = DialogResult.No
                                     Next
                                 End Sub
            不打印.Start()
            f.付款操作()
            不打印.Dispose()
            Assert.Equal(25D, CDec(f.LabelTotalNoPay.Text))
        End Using
        Assert.Equal("30.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM Orders WHERE CustomerID = " & cid & " AND SubTotal = 30", True))
        Assert.Equal("25.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM Orders WHERE CustomerID = " & cid & " AND SubTotal = 50", True))
        Assert.Equal("45.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM CustomerPay WHERE CustomerID = " & cid, True))
    End Sub
    <Fact>
    Public Sub The_customer_screen_offers_the_provinces_of_the_region_fill_with_their_codes()
        ConfigLocalOld.save_configLocal("RegionAutoFill", "意大利", "地区自动填充", "configLocal")
        Using f As New FormCustomerDetails
            f.Show()
            Assert.Equal(107, f.ComboBoxRegion.Items.Count)
            f.ComboBoxRegion.SelectedItem = "Roma"
            Assert.Equal("RM", f.ComboBoxRegionISO.SelectedItem)
        End Using
        ConfigLocalOld.save_configLocal("RegionAutoFill", "西班牙", "地区自动填充", "configLocal")
        Using f As New FormCustomerDetails
            f.Show()
            f.ComboBoxRegion.SelectedItem = "Madrid"
            Assert.Equal("M", f.ComboBoxRegionISO.SelectedItem)
        End Using
    End Sub
    ' The prepaid and amount-due boxes open with the management code of the settings; another answer leaves them read-only.
    <Fact>
    Public Sub The_customer_screen_opens_the_prepaid_boxes_with_the_management_code_of_the_settings()
        Dim settings = Global.My.MySettings.Default
        Dim antes = settings.CustomerManageCode
        settings.CustomerManageCode = "7391"
        Try
            Using f As New FormCustomerDetails
                f.Show()
                f.TabControl1.SelectedTab = f.TabPage2
                Application.DoEvents()
                ProductsMoreTests.模态(Sub() f.Button2.PerformClick(), "DS")
                Assert.True(f.PrepaidTextBox.ReadOnly)
                ProductsMoreTests.模态(Sub() f.Button2.PerformClick(), "7391")
                Assert.False(f.PrepaidTextBox.ReadOnly)
                Assert.False(f.TextBoxNeedPay.ReadOnly)
            End Using
        Finally
            settings.CustomerManageCode = antes
        End Try
    End Sub
    <Fact>
    Public Sub The_direct_entry_takes_the_Chinese_out_of_the_names_before_the_add()
        Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormPurchaseDirect20)()
            f.Show()
            Dim i = f.dgv录入.Rows.Add()
            f.dgv录入.Item(2, i).Value = "Pera 梨 Conferencia"
            f.buttonRemoveChn.PerformClick()
            Assert.Equal("Pera  Conferencia", f.dgv录入.Item(2, i).Value)
        End Using
    End Sub
End Class
