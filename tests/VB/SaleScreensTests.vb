Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' The sale's product list (FormProduct), the ticket printer's settings
' (FormConfigPi from the settings screen) and the other sale screens, opened as their menus open them.
Public Class SaleScreensTests
    Implements IClassFixture(Of SaleScreensTests.Tienda)

    ''' <summary>One database for the class: the program keeps its ORM's connection once made.</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Using cnn As New SqlConnection(Server.ConnectionString("jalvitia"))
                cnn.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
            End Using
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As Tienda)
        _server = tienda.Server
    End Sub

    ''' <summary>Logs in as admin and hands the main menu to 做.</summary>
    Private Sub 在主界面(做 As Action(Of FormMainMenu, SqlConnection))
        Dim cs = _server.ConnectionString("jalvitia")
        DORVOLIO.vb.MsSQL.ConnectionString = cs
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name, s.ipPrinterIpAdress}
        Dim beforeShow = s.ShowSqlSelect
        Dim beforePort = s.ipPrinterPort
        Try
            s.ConnectionString = cs
            s.ShowSqlSelect = False
            If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
            Call New FormSQLSelect().Show()
            Dim login = Global.My.MyProject.Forms.FormLogin
            login.ComboBoxUser.Text = "admin"
            login.TextBoxPW.Text = ""
            login.ButtonOK.PerformClick()
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            Using cnn As New SqlConnection(cs)
                cnn.Open()
                做(menu, cnn)
            End Using
            menu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ipPrinterIpAdress = before(2)
            s.ipPrinterPort = beforePort
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub

    ''' <summary>Runs 做 on the first modal form of type T once it is open.</summary>
    Private Shared Function 当对话框打开(Of T As Form)(做 As Action(Of T)) As Timer
        Dim w As New Timer With {.Interval = 200}
        AddHandler w.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                               If f Is Nothing Then Exit Sub
                               w.Stop()
                               做(f)
                           End Sub
        w.Start()
        Return w
    End Function

    ''' <summary>Pumps messages until 条件 holds or 10 s pass.</summary>
    Private Shared Sub 等到(条件 As Func(Of Boolean))
        Dim until = Now.AddSeconds(10)
        Do Until 条件() OrElse Now > until
            Application.DoEvents()
        Loop
    End Sub

    ' The sale's product list (ToolStripButtonMenu): a product found by name and picked there
    ' is handed to the sale's add-a-line step.
    <Fact>
    Public Sub A_product_picked_in_the_sales_product_list_is_handed_to_the_sale()
        在主界面(Sub(menu, cnn)
                  Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock, Tax) VALUES (N'P031', N'8400031', N'Galletas', 1.2, 10, 0.1)", cnn).ExecuteNonQuery()
                  menu.ToolStripButton_Sale.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  sale.BindingNavigatorAddNewItem.PerformClick()
                  Using 选 = 当对话框打开(Of FormProduct)(Sub(f)
                                                          f.TextBoxFind.Text = "Galle"
                                                          f.ButtonFind.PerformClick()
                                                          f.ProductsDataGridView.CurrentCell = f.ProductsDataGridView(f.ProductName.Index, 0)
                                                          f.使用ToolStripMenuItem.PerformClick()
                                                      End Sub)
                      sale.ToolStripButtonMenu.PerformClick()
                  End Using

                  ' The pick is handed to the sale's own add-a-line step (id_from_nemu, TimerUserCodeFromProduct).
                  ' Its tick adds the line through the grid's AddNew, which Mono's grid still breaks (the
                  ' new-row fault mended in 新行DataGridView by another job), so the tick is not let run here.
                  Assert.Equal("P031", sale.id_from_nemu)
                  Assert.True(sale.TimerUserCodeFromProduct.Enabled)
                  sale.TimerUserCodeFromProduct.Enabled = False
                  sale.id_from_nemu = Nothing
                  sale.Close()
              End Sub)
    End Sub

    ' The settings screen's ticket group opens FormConfigPi (LinkLabel4, beside the direct-print
    ' port); the printer's IP and port typed there are kept by the settings screen's save.
    <Fact>
    Public Sub The_ticket_printers_address_is_set_from_the_settings_screen()
        在主界面(Sub(menu, cnn)
                  menu.TSMenuItem_MM_Config_设置.PerformClick()
                  Dim cfg = Application.OpenForms.OfType(Of FormConfigOld)().Single()
                  Using 填 = 当对话框打开(Of FormConfigPi)(Sub(f)
                                                           f.TextBoxIP.Text = "127.0.0.1"
                                                           f.NumPort.Value = 9123
                                                           f.Close()
                                                       End Sub)
                      GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cfg.LinkLabel4, {New LinkLabelLinkClickedEventArgs(cfg.LinkLabel4.Links(0))})
                  End Using
                  cfg.ButtonSave.PerformClick()

                  Global.My.MySettings.Default.Reload()
                  Assert.Equal("127.0.0.1", Global.My.MySettings.Default.ipPrinterIpAdress)
                  Assert.Equal(9123, CInt(Global.My.MySettings.Default.ipPrinterPort))
              End Sub)
    End Sub

    ' The simple sale (零售单, the main menu's ToolStripButton_SimpleSale): 商品F2 opens the
    ' product list and the product picked there is handed to the ticket's TimerUserCodeFromProduct.
    <Fact>
    Public Sub The_simple_sales_product_button_hands_the_picked_product_to_the_ticket()
        在主界面(Sub(menu, cnn)
                  Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock, Tax) VALUES (N'P032', N'8400032', N'Queso', 3.5, 10, 0.1)", cnn).ExecuteNonQuery()
                  menu.ToolStripButton_SimpleSale.PerformClick()
                  Dim simple = Global.My.MyProject.Forms.FormOrdersSimple
                  Using 选 = 当对话框打开(Of FormProduct)(Sub(f)
                                                          f.TextBoxFind.Text = "Queso"
                                                          f.ButtonFind.PerformClick()
                                                          f.ProductsDataGridView.CurrentCell = f.ProductsDataGridView(f.ProductName.Index, 0)
                                                          f.使用ToolStripMenuItem.PerformClick()
                                                      End Sub)
                      simple.ToolStripButtonMenu.PerformClick()
                  End Using

                  Assert.Equal("P032", simple.id_from_nemu)
                  Assert.True(simple.TimerUserCodeFromProduct.Enabled)
                  simple.Close()
              End Sub)
    End Sub

    ' The sale (Orders > Order) lists the warehouses in its box; with ALMACEN 2 chosen, a line's
    ' 库位查询 > ButtonMove (FormStockMoveOrders) moves 3 of A101 from ALMACEN 1 to it.
    <Fact>
    Public Sub A_lines_stock_moves_from_another_warehouse_to_the_sales_one()
        在主界面(Sub(menu, cnn)
                  Call New SqlCommand("INSERT INTO StockName (stock_ID) VALUES (N'ALMACEN 1'), (N'ALMACEN 2'); " &
                                      "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock, Tax) VALUES (N'A101', N'8400000000101', N'ACEITE OLIVA 1L', 5.95, 20, 0.1); " &
                                      "INSERT INTO Stock (StockId, ProductID, Units) SELECT s.id, p.ProductID, CASE s.id WHEN 1 THEN 15 ELSE 5 END FROM StockName s, Products p WHERE p.UserCode = N'A101'", cnn).ExecuteNonQuery()
                  menu.TSMenuItem_MM_Orders_Order.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  Dim box = sale.ComboBoxAlmacen
                  Assert.Equal({"ALMACEN 1", "ALMACEN 2"}, box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)))
                  box.SelectedIndex = box.FindStringExact("ALMACEN 2")
                  Dim g = sale.Order_DetailsDataGridView
                  g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
                  g.BeginEdit(True)
                  g.EditingControl.Text = "A101"
                  sale.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sale, {New Message(), Keys.Enter})
                  g.CurrentCell = g("UserCode_Orders", 0)

                  Dim 来源 As String = "", 目标 As String = "", 库位 As String = "", 提示 As New List(Of String)
                  Using 答 As New Timer With {.Interval = 200}
                      AddHandler 答.Tick, Sub()
                                             For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.GetType().Namespace = "System.Windows.Forms").ToList()
                                                 提示.Add(String.Join(" ", m.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                                 m.Close()
                                             Next
                                         End Sub
                      答.Start()
                      Using 查 = 当对话框打开(Of FormStockCheck)(Sub(check)
                                                                Using 移 = 当对话框打开(Of FormStockMoveOrders)(Sub(move)
                                                                                                                   等到(Function() Not move.Timer1.Enabled)
                                                                                                                   来源 = String.Join(";", move.SourceGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("StockName").Value & " " & r.Cells("Units").Value))
                                                                                                                   目标 = move.LabelDestAlmacen.Text
                                                                                                                   ' `3` typed over the box's 0, then the click on ButtonAdd, which takes the focus.
                                                                                                                   move.NumericUpDownMove1.Select()
                                                                                                                   move.NumericUpDownMove1.Controls.OfType(Of TextBox)().Single().Text = "3"
                                                                                                                   move.ButtonAdd.Select()
                                                                                                                   move.ButtonAdd.PerformClick()
                                                                                                                   move.Close()
                                                                                                               End Sub)
                                                                    check.ButtonMove.PerformClick()
                                                                End Using
                                                                库位 = String.Join(";", check.StockDetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("StockName").Value & " " & r.Cells("Units").Value))
                                                                check.Close()
                                                            End Sub)
                          sale.库位查询ToolStripMenuItem.PerformClick()
                      End Using
                  End Using
                  sale.Close()

                  Assert.Equal("ALMACEN 1 15", 来源)
                  Assert.Equal("ALMACEN 2", 目标)
                  ' After the move the check lists the line's product again, with its new stock.
                  Assert.Equal("ALMACEN 1 12;ALMACEN 2 8", 库位)
                  Assert.DoesNotContain(提示, Function(t) t.Contains("库位调拨出错"))
                  Using r = New SqlCommand("SELECT StockId, Units, Remark FROM Stock WHERE Remark LIKE N'MOVE%' ORDER BY id", cnn).ExecuteReader()
                      Assert.True(r.Read())
                      Assert.Equal({1, -3}, {r.GetInt32(0), r.GetInt32(1)})
                      Assert.Equal("MOVE_ORG", r.GetString(2))
                      Assert.True(r.Read())
                      Assert.Equal({2, 3}, {r.GetInt32(0), r.GetInt32(1)})
                      Assert.Equal("MOVE_TAR", r.GetString(2))
                  End Using
              End Sub)
    End Sub
End Class
