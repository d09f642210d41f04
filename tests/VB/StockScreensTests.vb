Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's stock screens (locations, labels, stock figures) opened as their menu items open them, in the
' SQL Server stand-in: P001 Manzana (3 in stock, reorder level 10, expires 2099-12-31), P002 Pan (50 in stock, level 10);
' location B-01 holds 4 Manzana.
Public Class StockScreensTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("stock027r")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            For Each stmt In {"INSERT INTO Products (CategoryID, BarCode, UserCode, ProductName, UnitPrice, UnitsInStock, ReorderLevel, ProductName4) VALUES (1, N'8400000000011', N'P001', N'Manzana', 2.5, 3, 10, N'2099-12-31')",
                              "INSERT INTO Products (CategoryID, BarCode, UserCode, ProductName, UnitPrice, UnitsInStock, ReorderLevel) VALUES (1, N'8400000000028', N'P002', N'Pan', 1.2, 50, 10)",
                              "INSERT INTO StockName (stock_ID) VALUES (N'B-01')",
                              "INSERT INTO Stock (StockId, ProductID, Units) VALUES (1, 1, 4)"}
                MsSQL.SQL_quiry1(stmt)
            Next
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "stock027r"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Clicks the item of the shown main menu and gives the window of type T it opened.</summary>
    Private Shared Function 点击(Of T As Form)(item As Func(Of FormMainMenu, ToolStripItem)) As T
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        item(menu).PerformClick()
        Application.DoEvents()
        Return 已打开(Of T)()
    End Function

    ''' <summary>The open and shown window of exactly type T (the test fails when there is none).</summary>
    Private Shared Function 已打开(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.GetType() Is GetType(T))
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open")
        Return f
    End Function

    <Fact>
    Public Sub The_receipts_find_makes_the_location_typed_and_picks_it()
        Dim wms = 点击(Of FormWMSMain)(Function(m) m.TSMenuItem_MM_Stock_库位商品存放管理)
        Dim f As FormAddStock = Nothing
        Try
            wms.收货ToolStripMenuItem.PerformClick()
            f = 已打开(Of FormAddStock)()
            f.StockIdComboBox.Text = "A-01"
            f.ButtonFindStockid.PerformClick()
            Dim id = MsSQL.SQL_quiry1("SELECT id FROM StockName WHERE stock_ID = N'A-01'", True)
            Assert.Equal(id, Convert.ToString(f.StockIdComboBox.SelectedValue))
            f.ProductIDComboBox.Text = "P002"
            f.ButtonFindPro.PerformClick()
            Assert.Equal("Pan", f.ProductIDComboBox.Text)
        Finally
            f?.Close()
            wms.Close()
        End Try
    End Sub

    ' 成品条码经营历程 shows a ready barcode's Sale ticked, and a box cleared is saved by OK, which closes it.
    <Fact>
    Public Sub The_ready_barcode_log_shows_and_saves_its_sale_box()
        MsSQL.SQL_quiry1("INSERT INTO PuechasePreBarcode (ProductID, Barcode, Sale) VALUES (0, N'PB1', 1)")
        Dim f = 点击(Of FormPreBarcodeLog)(Function(m) m.成品条码经营历程ToolStripMenuItem)
        Assert.True(f.SaleCheckBox.Checked)
        f.SaleCheckBox.Focus()
        f.SaleCheckBox.Checked = False
        f.ButtonOK.Focus()
        f.ButtonOK.PerformClick()
        Assert.False(f.Visible)
        Assert.Equal("0", MsSQL.SQL_quiry1("SELECT CAST(CAST(Sale AS int) AS nvarchar(9)) FROM PuechasePreBarcode WHERE Barcode = N'PB1'", True))
    End Sub

    <Fact>
    Public Sub The_barcode_screen_writes_the_label_of_the_product_chosen()
        Dim labels = Path.GetTempFileName(), was = WindowsFormsPrint.TSCLIB_DLL.LabelFile
        WindowsFormsPrint.TSCLIB_DLL.LabelFile = labels
        Dim f = 点击(Of FormBarcode)(Function(m) m.TSMenuItem_MM_Stock_鞋类管理_生成条码)
        Try
            f.ComboBoxFind.SelectedValue = "P002"
            f.Button1.PerformClick()
            Assert.Equal("Pan" & vbTab & "8400000000028", String.Join(vbTab, File.ReadAllLines(labels).Single().Split(vbTab).Take(2)))
            Assert.Equal("8400000000028", f.DataGridViewBarcode.Rows(0).Cells(0).Value)
        Finally
            f.Close()
            File.Delete(labels)
            WindowsFormsPrint.TSCLIB_DLL.LabelFile = was
        End Try
    End Sub

    <Fact>
    Public Sub The_stock_screens_show_the_product_below_its_level_the_stock_per_location_and_the_expiry_dates()
        Dim alert = 点击(Of FormStockAlert2)(Function(m) m.TSMenuItem_MM_Stock_库存报警采购计划)
        Dim db = 点击(Of FormStockDB)(Function(m) m.TSMenuItem_MM_Stock_库存数量)
        Dim was = Global.My.MySettings.Default.ShiPinBaoZhiQi
        Global.My.MySettings.Default.ShiPinBaoZhiQi = True
        Dim bzq = 点击(Of FormBaoZhiQi)(Function(m) m.TSMenuItem_MM_Stock_保质期查询)
        Try
            Assert.Equal({"Manzana"}, alert.ProductsDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("ProductNameDataGridViewTextBoxColumn").Value)).ToArray())
            Assert.Equal(MsSQL.SQL_quiry1("SELECT CAST(COUNT(*) AS nvarchar(9)) FROM Stock", True) & ":4", db.StockDataGridView.Rows.Count & ":" & db.StockDataGridView.Rows(0).Cells(4).Value)
            Assert.Equal("P001", CStr(bzq.JalvitiaDataSet.ProductsRemote.Single()("UserCode")))
        Finally
            Global.My.MySettings.Default.ShiPinBaoZhiQi = was
            alert.Close()
            db.Close()
            bzq.Close()
        End Try
    End Sub

    ' 库位调拨 (FormStockMoveOrders) whose destination can't be stored moves nothing: B-01 keeps its 4 Manzana.
    <Fact>
    Public Sub A_stock_move_that_cannot_store_its_destination_takes_nothing_from_the_source()
        Dim f As New FormStockMoveOrders With {.ProductID1 = 1}
        f.Timer1.Enabled = False
        f.Show()
        f.StockDetailsTableAdapter.FillByStockIdNoInside(f.JalvitiaDataSet.StockDetails, 1, 0)
        f.NumericUpDownMove1.Value = 2
        f.LabelDestAlmacenID.Text = ""
        Using 答 As New Timer With {.Interval = 200}
            AddHandler 答.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(m) m.Close())
            答.Start()
            Try
                f.ButtonAdd.PerformClick()
            Catch ex As InvalidCastException
                ' The source list's refill on the empty destination; the program's error handler reports it.
            End Try
        End Using
        f.Close()
        Assert.Equal("4", MsSQL.SQL_quiry1("SELECT SUM(Units) FROM Stock WHERE StockId = 1 AND ProductID = 1", True))
    End Sub
End Class
