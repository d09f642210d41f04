Imports System.IO
Imports tienda_Sql

' The purchase (Buy > 商品入仓) as a user types it, and the direct entry (Buy > 初期数据录入) that sends its lines on
' as a purchase: the purchase's SubTotal, an untouched row, the direct entry's lines.
Public Class PurchaseEntryTests
    Implements IClassFixture(Of PurchaseEntryTests.Tienda)

    ''' <summary>One database for the class, with three products bought at 0.40, 1.10 and 0.30.</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Server.LoadSchema("jalvitia", "INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, Tax, UnitsInStock) VALUES (N'P001', N'8400000000011', N'Agua 1L', 0.4, 1, 0.21, 10), (N'P002', N'8400000000028', N'Leche', 1.1, 2.5, 0.1, 10), (N'P003', N'8400000000035', N'Pan', 0.3, 0.8, 0.04, 10)")
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _cs As String

    Public Sub New(tienda As Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    Private Shared Function 查(sql As String) As String
        Return DORVOLIO.vb.MsSQL.SQL_quiry1(sql, True)
    End Function

    ''' <summary>Opens 商品入仓, does 做 to its lines grid, then 结账; gives the purchase's number.</summary>
    Private Function 进货(做 As Action(Of FormPurchase, DataGridView)) As String
        Dim id = ""
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                  做(f, f.Order_DetailsDataGridView)
                  f.ToolStripButtonToPay.PerformClick()
                  id = f.OrderIDTextBox.Text
                  f.Dispose() ' with its timers: the next purchase it makes after 结账 is not made in the next tests
              End Sub)
        Return id
    End Function

    ' P001 + Tab and its quantity 5 + Tab (the line is still the grid's new row), P003 + Enter: 结账 stores the
    ' sum of the lines, 2.0 + 0.3 (it stored 2.0: the lines were summed before the line typed last was committed, and
    ' not again once the purchase was closed).
    <Fact>
    Public Sub A_purchase_with_a_line_ended_by_Tab_stores_the_sum_of_its_lines()
        Dim id = 进货(Sub(f, g)
                           GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                           GridTypingTests.输入(g, "P001", Keys.Tab)
                           GridTypingTests.点击(g, "Quantity_Orders", 0)
                           GridTypingTests.输入(g, "5", Keys.Tab)
                           GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                           GridTypingTests.输入(g, "P003")
                       End Sub)
        Assert.Equal(2.3, CDbl(查("SELECT SubTotal FROM Purchase WHERE OrderID = " & id)), 4)
        Assert.Equal(2.3, CDbl(查("SELECT SUM(UnitPrice * Quantity) FROM [Purchase Details] WHERE OrderID = " & id)), 4)
    End Sub

    ' Three codes + Tab, the first line's quantity + Tab, the last line's quantity + Enter, then a code + Enter into
    ' the row the Enter moved to and its quantity + Enter: 结账 stores the four lines and no line without a product (the
    ' click on the first line left an empty row above the new row, which the Enter moved to and which took no code; the
    ' new row that the last Enter took was stored as a line with no product).
    <Fact>
    Public Sub Lines_ended_by_Enter_in_the_purchases_last_line_are_stored_and_no_empty_line()
        Dim id = 进货(Sub(f, g)
                           For Each code In {"P001", "8400000000028", "P003"}
                               GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                               GridTypingTests.输入(g, code, Keys.Tab)
                           Next
                           GridTypingTests.点击(g, "Quantity_Orders", 0)
                           GridTypingTests.输入(g, "10", Keys.Tab)
                           GridTypingTests.点击(g, "Quantity_Orders", 2)
                           GridTypingTests.输入(g, "20")
                           GridTypingTests.点击(g, "UserCode_Orders", g.CurrentCellAddress.Y)
                           GridTypingTests.输入(g, "P002")
                           GridTypingTests.点击(g, "Quantity_Orders", 3)
                           GridTypingTests.输入(g, "5")
                       End Sub)
        Assert.Equal("4", 查("SELECT COUNT(ProductID) FROM [Purchase Details] WHERE OrderID = " & id))
        Assert.Equal("0", 查("SELECT COUNT(*) FROM [Purchase Details] WHERE ProductID IS NULL"))
    End Sub

    ' One line, printed by 专业条码打印机方案 on a two-column label printer: its label is printed, with the name as
    ' it is (an odd last label was never printed, and the name went with its apostrophe doubled).
    <Fact>
    Public Sub The_label_printer_prints_the_odd_last_label_with_its_name()
        Dim settings = Global.My.MySettings.Default, antes = (settings.tscColumn, WindowsFormsPrint.TSCLIB_DLL.LabelFile)
        settings.tscColumn = 2
        WindowsFormsPrint.TSCLIB_DLL.LabelFile = Path.GetTempFileName()
        Try
            进货(Sub(f, g)
                   DORVOLIO.vb.MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, Tax, UnitsInStock) VALUES (N'P004', N'8400000000042', N'Pan d''oro', 2, 4, 0.1, 10)")
                   GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                   GridTypingTests.输入(g, "P004")
                   f.专业条码打印机方案ToolStripMenuItem.PerformClick()
               End Sub)
            Assert.Equal("Pan d'oro", File.ReadAllLines(WindowsFormsPrint.TSCLIB_DLL.LabelFile).Single().Split(vbTab)(0))
        Finally
            File.Delete(WindowsFormsPrint.TSCLIB_DLL.LabelFile)
            settings.tscColumn = antes.Item1
            WindowsFormsPrint.TSCLIB_DLL.LabelFile = antes.Item2
        End Try
    End Sub

    ' A code that found no product (ZZZ999 + Enter, the box 商品不存在，添加新商品吗? answered No) between two codes is
    ' no line: 结账 stores the two lines, their SubTotal and stock, and nothing for it (it was stored as a line with
    ' OrderID and ProductID NULL).
    <Fact>
    Public Sub A_code_that_found_no_product_is_stored_as_no_line()
        Dim 框 As New Timer With {.Interval = 100}
        AddHandler 框.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(box) box.Close())
        Dim 库存 As Double
        框.Start()
        Try
            Dim id = 进货(Sub(f, g)
                               库存 = CDbl(查("SELECT SUM(UnitsInStock) FROM Products"))
                               For Each code In {"P001", "ZZZ999", "P002"}
                                   GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                                   GridTypingTests.输入(g, code)
                               Next
                           End Sub)
            Assert.Equal(1.5, CDbl(查("SELECT SubTotal FROM Purchase WHERE OrderID = " & id)), 4)
            Assert.Equal("2", 查("SELECT COUNT(*) FROM [Purchase Details] WHERE OrderID = " & id))
            Assert.Equal("0", 查("SELECT COUNT(*) FROM [Purchase Details] WHERE ProductID IS NULL"))
            Assert.Equal(库存 + 2, CDbl(查("SELECT SUM(UnitsInStock) FROM Products")))
        Finally
            框.Dispose()
        End Try
    End Sub

    ' A line, then 挂单 (ToolStripDropDownButton1 > Save) with PARK1 typed at its prompt: the purchase's Remark holds
    ' the note (it stayed empty: Mono's EndEdit writes back no bound box that the code set).
    <Fact>
    Public Sub A_purchase_parked_with_a_note_stores_the_note()
        在主菜单(_cs, Sub(menu)
                      menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                      Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                      Dim g = f.Order_DetailsDataGridView
                      Dim id = f.OrderIDTextBox.Text
                      GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                      GridTypingTests.输入(g, "P002", Keys.Tab)
                      ProductsMoreTests.模态(Sub() f.SaveToolStripMenuItem.PerformClick(), "PARK1")
                      f.Dispose()
                      Assert.Equal("PARK1", 查("SELECT Remark FROM Purchase WHERE OrderID = " & id))
                  End Sub)
    End Sub

    ' The direct entry (初期数据录入) pastes two rows and 添加 sends them on as a purchase; the next 商品入仓 opens
    ' empty (it took the two lines again: they stayed queued in PidI/PidC).
    <Fact>
    Public Sub The_next_purchase_after_the_direct_entrys_add_opens_empty()
        Dim 框 As New Timer With {.Interval = 100}
        AddHandler 框.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(box) box.Close())
        Try
            在主菜单(_cs, Sub(menu)
                          menu.TSMenuItem_MM_Buy_初期数据录入.PerformClick()
                          Dim d = Application.OpenForms.OfType(Of FormPurchaseDirect20)().Last()
                          ' Code, barcode, name, buy and sale price, units, units, quantity, … tax (14th), …, supplier (16th).
                          Dim 行 = Function(code As String, q As Integer) String.Join(vbTab, {code, "84" & code, "Art " & code, "2", "3", "1", "1", q.ToString(), "", "", "", "", "", "0.1", "", "Sur SL"})
                          My.Computer.Clipboard.SetText(行("D1", 12) & vbLf & 行("D2", 6) & vbLf)
                          d.Button粘贴.PerformClick()
                          Dim sw = Stopwatch.StartNew()
                          Do While sw.ElapsedMilliseconds < 20000 AndAlso Not "D2".Equals(d.dgv录入.Rows(1).Cells(0).Value)
                              Application.DoEvents()
                          Loop
                          框.Start()
                          d.Button执行添加.PerformButtonClick()
                          框.Stop()
                          Assert.Contains("/2", d.LabelMsg.Text) ' both rows counted as done (it said /0: the row index never moved on)
                          d.Close()
                          Assert.Equal(36D, CDec(查("SELECT SubTotal FROM Purchase WHERE Remark = N'快速录入-进货'")))

                          menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                          Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                          sw.Restart()
                          Do While sw.ElapsedMilliseconds < 2500
                              Application.DoEvents()
                          Loop
                          Dim 行数 = f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
                          Dim id = f.OrderIDTextBox.Text
                          f.Dispose()
                          Assert.Equal(0, 行数)
                          Assert.Equal("0", 查("SELECT COUNT(*) FROM [Purchase Details] WHERE OrderID = " & id))
                      End Sub)
        Finally
            框.Dispose()
        End Try
    End Sub
End Class
