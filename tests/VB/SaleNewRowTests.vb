Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports tienda_Sql

' The sale screen (FormOrders) opened from the main menu's sale button: its lines grid
' (新行DataGridView) and the orders it opens.
Public Class SaleNewRowTests
    Implements IClassFixture(Of SaleNewRowTests.Tienda)

    ''' <summary>One database for the class: the program keeps its ORM's connection once made.</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Server.LoadSchema("jalvitia")
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As Tienda)
        _server = tienda.Server
    End Sub

    ''' <summary>Opens the sale screen from the main menu's sale button and hands it to 做.</summary>
    Private Sub 在销售界面(做 As Action(Of FormOrders, SqlConnection))
        Dim cs = _server.ConnectionString("jalvitia")
        在主菜单(cs, Sub(menu)
                      menu.ToolStripButton_Sale.PerformClick()
                      Dim sale = Global.My.MyProject.Forms.FormOrders
                      ' A new ticket (the screen may still show the last one).
                      sale.BindingNavigatorAddNewItem.PerformClick()
                      Using cnn As New SqlConnection(cs)
                          cnn.Open()
                          做(sale, cnn)
                      End Using
                      sale.Close()
                  End Sub)
    End Sub

    ' Entering the grid's new row, as a click on the code cell does, leaves that untouched
    ' row uncommitted (Mono's grid used to commit it and the program closed) and the code cell current.
    <Fact>
    Public Sub Entering_the_lines_grids_new_row_commits_no_line()
        在销售界面(Sub(sale, cnn)
                   Dim g = sale.Order_DetailsDataGridView

                   g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)

                   Assert.True(sale.Visible)
                   Assert.Equal("UserCode_Orders", g.CurrentCell.OwningColumn.Name)
                   Assert.Equal(0, sale.JalvitiaDataSet.Order_Details.Rows.Count)
               End Sub)
    End Sub

    ' A code typed into the new row's code cell (its editing control) and Enter, as at the till, adds
    ' that product's line; a second code adds the second line under it, and the totals follow.
    <Fact>
    Public Sub Codes_typed_into_the_code_cell_with_Enter_add_their_products_lines()
        在销售界面(Sub(sale, cnn)
                   Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'P011', N'8400000000011', N'Agua 1L', 1, 0.21, 10), (N'P012', N'8400000000012', N'Leche', 2.5, 0.1, 10)", cnn).ExecuteNonQuery()
                   Dim g = sale.Order_DetailsDataGridView
                   Dim 回车 = Sub(code As String)
                                g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
                                g.BeginEdit(True)
                                g.EditingControl.Text = code
                                g.EditingControl.Focus()
                                sale.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sale, {New Message(), Keys.Enter})
                            End Sub

                   回车("8400000000011")
                   回车("P012")

                   Assert.Equal({"Agua 1L", "Leche"}, {g("ProductName_Orders", 0).Value, g("ProductName_Orders", 1).Value})
                   Assert.Equal({1D, 2.5D}, {CDec(g("UnitPrice_Orders", 0).Value), CDec(g("UnitPrice_Orders", 1).Value)})
                   Assert.Equal(2, g.NewRowIndex)
                   Assert.Equal(3.5D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub

    ' An order opened again on the sale screen (刷新, 打开单据) shows its stored lines and total.
    <Fact>
    Public Sub An_order_opened_again_shows_its_stored_lines_and_total()
        在销售界面(Sub(sale, cnn)
                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Call New SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount, Tax) VALUES (" & oid & ", 1, N'P001', N'Agua 1L', 1, 3, 0, 0.21), (" & oid & ", 2, N'P002', N'Leche', 2.5, 2, 0, 0.1)", cnn).ExecuteNonQuery()

                   sale.刷新ToolStripMenuItem.PerformClick()

                   Dim g = sale.Order_DetailsDataGridView
                   Assert.Equal({"P001", "P002"}, {g(1, 0).Value, g(1, 1).Value})
                   Assert.Equal(8D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub
    ' The ticket on screen was voided (被注销) meanwhile; saved again by a user without the
    ' ReportHide right, it goes to a new number and the voided order's row stays as it was.
    <Fact>
    Public Sub A_ticket_voided_meanwhile_is_saved_under_a_new_number()
        Dim 权 = Sub(v As Integer)
                    Using c As New SqlConnection(_server.ConnectionString("jalvitia"))
                        c.Open()
                        Call New SqlCommand("UPDATE Config SET ReportHide = " & v & " WHERE UserID = N'admin'", c).ExecuteNonQuery()
                    End Using
                End Sub
        权(0)
        Try
            在销售界面(Sub(sale, cnn)
                       Dim oid = CInt(sale.OrderIDTextBox.Text)
                       Call New SqlCommand("UPDATE Orders SET Status = N'被注销' WHERE OrderID = " & oid, cnn).ExecuteNonQuery()

                       sale.OrdersBindingNavigatorSaveItem.PerformClick()

                       Assert.NotEqual(oid, CInt(sale.OrderIDTextBox.Text))
                       Assert.Equal("被注销", New SqlCommand("SELECT Status FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar())
                   End Sub)
        Finally
            权(1)
        End Try
    End Sub
    ' The order opened again is paid (FormPay answered with its proposed cash): the order, its
    ' total and the stock change are stored, with the ticket printer set by ipPrinterIpAdress /
    ' ipPrinterPort (a listener here).
    <Fact>
    Public Sub An_order_paid_is_stored_with_its_total_and_the_stock_change()
        Dim l As TcpListener = Nothing
        For port = 21000 To 21999
            Try
                l = New TcpListener(IPAddress.Loopback, port)
                l.Start()
                Exit For
            Catch ex As SocketException
            End Try
        Next
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ipPrinterIpAdress, s.ipPrinterPort, s.PRINT_PREVIEW}
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        If TypeOf f Is FormPay Then CType(f, FormPay).OK_Button.PerformClick() Else f.Close()
                                    Next
                                End Sub
        Try
            s.ipPrinterIpAdress = "127.0.0.1"
            s.ipPrinterPort = CType(l.LocalEndpoint, IPEndPoint).Port
            ' Printed, not previewed (another class leaves PRINT_PREVIEW on in the shared settings).
            s.PRINT_PREVIEW = False
            Dim ticket = Threading.Tasks.Task.Run(Function()
                                                      Using c = l.AcceptTcpClient(), ms As New MemoryStream()
                                                          c.GetStream().CopyTo(ms)
                                                          Return Text.Encoding.GetEncoding("GB2312").GetString(ms.ToArray())
                                                      End Using
                                                  End Function)
            在销售界面(Sub(sale, cnn)
                       Dim oid = CInt(sale.OrderIDTextBox.Text)
                       Call New SqlCommand("INSERT INTO Products (UserCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'P009', N'Pan', 0.8, 30); INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount, Tax) SELECT " & oid & ", ProductID, UserCode, ProductName, UnitPrice, 5, 0, 0.04 FROM Products WHERE UserCode = N'P009'", cnn).ExecuteNonQuery()
                       sale.刷新ToolStripMenuItem.PerformClick()
                       answer.Start()

                       sale.ToolStripButtonToPay.PerformClick()

                       answer.Stop()
                       Using r = New SqlCommand("SELECT Status, SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteReader()
                           Assert.True(r.Read())
                           Assert.Equal("已结账", r.GetString(0))
                           Assert.Equal(4D, r.GetDecimal(1))
                       End Using
                       Assert.Equal(25.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'P009'", cnn).ExecuteScalar()))
                   End Sub)
            Assert.True(ticket.Wait(10000))
            Assert.Contains("Pan", ticket.Result)
            Assert.Contains("4.00", ticket.Result)
        Finally
            answer.Dispose()
            s.ipPrinterIpAdress = before(0)
            s.ipPrinterPort = before(1)
            s.PRINT_PREVIEW = before(2)
            s.Save()
            l.Stop()
        End Try
    End Sub
End Class
