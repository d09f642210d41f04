Imports System.Data.SqlClient
Imports tienda_Sql

' The simple sale (FormOrdersSimple, 零售单) opened from the main menu's simple-sale button.
Public Class SimpleSaleTests
    Implements IClassFixture(Of SaleNewRowTests.Tienda)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As SaleNewRowTests.Tienda)
        _server = tienda.Server
    End Sub

    ' Two codes typed with Enter fill their lines; 结账F12 shows their whole total on FormPay and, paid,
    ' stores the ticket checked out with its lines, total and stock (the sale's own checkout).
    <Fact>
    Public Sub A_simple_sale_of_two_products_paid_is_stored_with_its_total_and_stock()
        Dim cs = _server.ConnectionString("jalvitia")
        Dim answer As New Timer With {.Interval = 200}
        Dim 付款合计 As String = ""
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        If TypeOf f Is FormPay Then 付款合计 = CType(f, FormPay).TextBoxTTOTAL.Text : CType(f, FormPay).OK_Button.PerformClick() Else f.Close()
                                    Next
                                End Sub
        Try
            在主菜单(cs, Sub(menu)
                          Using cnn As New SqlConnection(cs)
                              cnn.Open()
                              Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'S1', N'8400000000211', N'Agua', 1, 0.21, 10), (N'S2', N'8400000000212', N'Leche', 2.5, 0.1, 10)", cnn).ExecuteNonQuery()
                              menu.ToolStripButton_SimpleSale.PerformClick()
                              Dim sale = Global.My.MyProject.Forms.FormOrdersSimple
                              Dim g = sale.Order_DetailsDataGridView
                              Dim oid = CInt(sale.OrderIDTextBox.Text)
                              Dim 输入 = Sub(code As String) 输入代码(sale, code)
                              输入("8400000000211")
                              输入("S2")
                              Assert.Equal({"Agua", "Leche"}, {g("ProductName_Orders", 0).Value, g("ProductName_Orders", 1).Value})
                              Assert.Equal(3.5D, CDec(sale.SubtotalLabel1.Text))
                              answer.Start()

                              sale.ToolStripButtonPrint.PerformClick()

                              answer.Stop()
                              Assert.Equal(3.5D, CDec(付款合计))
                              Using r = New SqlCommand("SELECT Status, SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteReader()
                                  Assert.True(r.Read())
                                  Assert.Equal("已结账", r.GetString(0))
                                  Assert.Equal(3.5D, r.GetDecimal(1))
                              End Using
                              Assert.Equal(2, CInt(New SqlCommand("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                              Assert.Equal(9.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'S2'", cnn).ExecuteScalar()))

                              ' A second ticket in the same session is checked out too: the sale screen, left open on the
                              ' first (its empty Bank box failed Mono's validation and kept it open), closes and opens it.
                              Dim oid2 = CInt(sale.OrderIDTextBox.Text)
                              输入("S1")
                              answer.Start()
                              sale.ToolStripButtonPrint.PerformClick()
                              answer.Stop()
                              Assert.Equal("已结账", New SqlCommand("SELECT Status FROM Orders WHERE OrderID = " & oid2, cnn).ExecuteScalar())
                              Assert.Equal(8.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'S1'", cnn).ExecuteScalar()))

                              ' 编辑F10 on a checked-out ticket (the sale's own edit, its question answered Yes) stores it open
                              ' again with its stock back.
                              Dim yes As New Timer With {.Interval = 200}
                              AddHandler yes.Tick, Sub()
                                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso Not TypeOf x Is FormPay).ToList()
                                                           box.DialogResult = DialogResult.Yes
                                                       Next
                                                   End Sub
                              sale.Close()
                              OrdersOldFinOrders.打开单据(oid2)
                              yes.Start()
                              Global.My.MyProject.Forms.FormOrders.ToolStripButtonEdit.PerformClick()
                              yes.Dispose()
                              Assert.Equal("服务中", New SqlCommand("SELECT Status FROM Orders WHERE OrderID = " & oid2, cnn).ExecuteScalar())
                              Assert.Equal(9.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'S1'", cnn).ExecuteScalar()))
                              Global.My.MyProject.Forms.FormOrders.Close()
                              sale.Close()
                          End Using
                      End Sub)
        Finally
            answer.Dispose()
        End Try
    End Sub

    ''' <summary>A code typed into the ticket's new row + Enter, as the keyboard gives it to the screen.</summary>
    Private Shared Sub 输入代码(sale As FormOrdersSimple, code As String)
        Dim g = sale.Order_DetailsDataGridView
        g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = code
        sale.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sale, {New Message(), Keys.Enter})
    End Sub

    ' A ticket held (挂单) is stored open with its total; 调单 with its number typed opens it again with its
    ' lines, 复位ESC drops a line typed since, and 销单 stores it cancelled and starts a new ticket.
    <Fact>
    Public Sub A_held_ticket_keeps_its_total_and_is_recalled_reset_and_cancelled()
        Dim cs = _server.ConnectionString("jalvitia")
        Dim 流水号 As String = ""
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                        f.Controls.OfType(Of TextBox)().First().Text = 流水号
                                        f.AcceptButton.PerformClick()
                                    Next
                                End Sub
        Try
            在主菜单(cs, Sub(menu)
                          Using cnn As New SqlConnection(cs)
                              cnn.Open()
                              Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'H1', N'8400000000311', N'Pan', 0.8, 0.04, 10), (N'H2', N'8400000000312', N'Queso', 4, 0.1, 10)", cnn).ExecuteNonQuery()
                              menu.ToolStripButton_SimpleSale.PerformClick()
                              Dim sale = Global.My.MyProject.Forms.FormOrdersSimple
                              Dim g = sale.Order_DetailsDataGridView
                              Dim 单据 = Function(oid As Integer) New SqlCommand("SELECT Status + N'|' + CAST(SubTotal AS nvarchar) FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar()
                              Dim held = CInt(sale.OrderIDTextBox.Text)
                              输入代码(sale, "H1")
                              输入代码(sale, "H2")
                              sale.SaveToolStripMenuItem.PerformClick()
                              Assert.Equal("服务中|4.8", 单据(held))
                              Assert.NotEqual(held, CInt(sale.OrderIDTextBox.Text))

                              流水号 = held.ToString()
                              answer.Start()
                              sale.LoadToolStripMenuItem.PerformClick()
                              answer.Stop()
                              Assert.Equal(held, CInt(sale.OrderIDTextBox.Text))
                              Assert.Equal({"Pan", "Queso"}, {g("ProductName_Orders", 0).Value, g("ProductName_Orders", 1).Value})
                              输入代码(sale, "H1")
                              Assert.Equal(3, g.NewRowIndex)
                              sale.ToolStripButton1.PerformClick()
                              Assert.Equal(2, g.NewRowIndex)

                              sale.ClearToolStripMenuItem.PerformClick()
                              Assert.Equal("被注销|4.8", 单据(held))
                              Assert.NotEqual(held, CInt(sale.OrderIDTextBox.Text))
                              sale.Close()
                          End Using
                      End Sub)
        Finally
            answer.Dispose()
        End Try
    End Sub

    ' The ticket screen closes (the window's close), its new ticket's amount boxes still empty.
    <Fact>
    Public Sub A_new_ticket_screen_closes()
        在主菜单(_server.ConnectionString("jalvitia"), Sub(menu)
                                                       menu.ToolStripButton_SimpleSale.PerformClick()
                                                       Application.DoEvents()
                                                       Global.My.MyProject.Forms.FormOrdersSimple.Close()
                                                       Assert.Empty(Application.OpenForms.OfType(Of FormOrdersSimple)())
                                                   End Sub)
    End Sub
End Class
