Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027 FormOrders, the sale screen: opened from the main menu with a product line, then held
' (SaveToolStripMenuItem) or checked out (ToolStripButtonToPay), on the program's schema in the
' SQL Server stand-in.
Public Class FormOrdersTests
    Implements IClassFixture(Of FormOrdersTests.Tienda)

    ''' <summary>One database for the class: the program keeps its ORM's connection once made.</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public ReadOnly ProductID As Integer
        Public Sub New()
            Using cnn As New SqlConnection(Server.ConnectionString("jalvitia"))
                cnn.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
                ProductID = New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'A1', N'8400000000011', N'Piña', 2.5, 10); SELECT CAST(SCOPE_IDENTITY() AS int)", cnn).ExecuteScalar()
            End Using
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _tienda As Tienda

    Public Sub New(tienda As Tienda)
        _tienda = tienda
    End Sub

    ''' <summary>
    ''' Opens the sale screen from the main menu, puts 3 × Piña at 2.50 on a new ticket and hands it
    ''' to 做 with the database's connection. Its dialogs are answered: by 答 where it answers them, the payment with
    ''' its proposed cash, every other one by closing it.
    ''' </summary>
    Private Sub 在销售界面(做 As Action(Of FormOrders, SqlConnection), Optional 答 As Func(Of Form, Boolean) = Nothing)
        Dim cs = _tienda.Server.ConnectionString("jalvitia")
        Dim pid = _tienda.ProductID
        ' The program's other data access (DORVOLIO.vb.MsSQL) on this database too, as the other
        ' tests set it.
        DORVOLIO.vb.MsSQL.ConnectionString = cs
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name}
        Dim beforeShow = s.ShowSqlSelect
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        If 答 IsNot Nothing AndAlso 答(f) Then Continue For
                                        If TypeOf f Is FormPay Then CType(f, FormPay).OK_Button.PerformClick() Else f.Close()
                                    Next
                                End Sub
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

            menu.ToolStripButton_Sale.PerformClick()
            Dim sale = Global.My.MyProject.Forms.FormOrders
            Assert.True(sale.Visible)
            ' A new ticket (the screen may still show the last one).
            sale.BindingNavigatorAddNewItem.PerformClick()
            Assert.Equal(0, sale.StatusComboBox.SelectedIndex)
            Assert.Equal(0, sale.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            ' A product line of the ticket (the grid's own new row is left out: Mono's grid
            ' adds a second line under one being typed into it).
            Dim g = sale.Order_DetailsDataGridView
            g.AllowUserToAddRows = False
            Dim line = sale.JalvitiaDataSet.Order_Details.NewRow()
            line("ProductID") = pid
            line("UserCode") = "A1"
            line("BarCode") = "8400000000011"
            line("ProductName") = "Piña"
            line("UnitPrice") = 2.5D
            line("Quantity") = 3D
            sale.JalvitiaDataSet.Order_Details.Rows.Add(line)
            Assert.Equal("A1", g.Rows(0).Cells("UserCode_Orders").Value)

            answer.Start()
            Using cnn As New SqlConnection(cs)
                cnn.Open()
                做(sale, cnn)
            End Using
            answer.Stop()
            sale.Close()
            menu.Close()
        Finally
            answer.Dispose()
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub

    <Fact>
    Public Sub A_sale_entered_and_held_lands_in_Orders_and_Order_Details()
        在销售界面(Sub(sale, cnn)
                   sale.SaveToolStripMenuItem.PerformClick()

                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Assert.Equal(1, CInt(New SqlCommand("SELECT COUNT(*) FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                   Using r = New SqlCommand("SELECT UserCode, ProductName, UnitPrice, Quantity FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteReader()
                       Assert.True(r.Read())
                       Assert.Equal("A1", r.GetString(0))
                       Assert.Equal("Piña", r.GetString(1))
                       Assert.Equal(2.5D, r.GetDecimal(2))
                       Assert.Equal(3D, r.GetDecimal(3))
                       Assert.False(r.Read())
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub A_save_whose_removal_of_the_old_lines_fails_leaves_the_line_once()
        在销售界面(Sub(sale, cnn)
                   sale.OrdersBindingNavigatorSaveItem.PerformClick()
                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   ' The next save's first delete (the old lines') runs into a lock timeout.
                   Dim fsql = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)().fsql
                   Dim 拒绝 = 1
                   Dim 超时 As EventHandler(Of FreeSql.Aop.CommandBeforeEventArgs) =
                       Sub(o, e)
                           If 拒绝 > 0 AndAlso e.Command.CommandText.TrimStart().StartsWith("DELETE", StringComparison.OrdinalIgnoreCase) Then 拒绝 = 0 : Throw New TimeoutException("Lock request time out period exceeded.")
                       End Sub
                   AddHandler fsql.Aop.CommandBefore, 超时
                   Try
                       sale.OrdersBindingNavigatorSaveItem.PerformClick()
                   Finally
                       RemoveHandler fsql.Aop.CommandBefore, 超时
                   End Try
                   Assert.Equal(0, 拒绝)
                   Assert.Equal(1, CInt(New SqlCommand("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteScalar()))
               End Sub)
    End Sub

    <Fact>
    Public Sub A_sale_checked_out_is_paid_and_its_products_leave_stock()
        在销售界面(Sub(sale, cnn)
                   sale.ToolStripButtonToPay.PerformClick()

                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Using r = New SqlCommand("SELECT Status, Receivd FROM Orders WHERE OrderID = " & oid, cnn).ExecuteReader()
                       Assert.True(r.Read())
                       Assert.Equal("已结账", r.GetString(0))
                       Assert.Equal(7.5D, r.GetDecimal(1))
                   End Using
                   Assert.Equal(7.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'A1'", cnn).ExecuteScalar()))
                   Assert.True(sale.Order_DetailsDataGridView.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_discount_voucher_the_printer_refuses_leaves_the_sale_usable()
        Dim s = Global.My.MySettings.Default
        Dim before = (s.PrnTicketUnicode, s.PrinterName, s.PRINT_PREVIEW, s.OrderUseAllDto, s.OrderAllDtoPersent)
        ' Tickets go to a printer that is not there; a sale earns a 10 % voucher.
        s.PrnTicketUnicode = True
        s.PrinterName = "Impresora apagada"
        s.PRINT_PREVIEW = False
        s.OrderUseAllDto = True
        s.OrderAllDtoPersent = 10D
        Try
            在销售界面(Sub(sale, cnn)
                       ' A stored ticket of 75.00, as a reprint finds it.
                       sale.SaveToolStripMenuItem.PerformClick()
                       sale.RequiredDateLabel.Text = Now.ToString()
                       sale.SubtotalLabel1.Text = "75.00"
                       sale.TextBoxOthers.Text = "0"
                       ' The ticket's reprint as gift ticket with its voucher (its error boxes closed).
                       GetType(FormOrders).GetMethod("PrnDayChn", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sale, {New DORVOLIO.Model.Pay.Pay_Information With {.重打礼品单 = True, .打印代金券 = True}})
                       Assert.True(sale.Enabled)
                       Assert.False(ModuleMain.IsOPOSPrinting)
                   End Sub)
        Finally
            s.PrnTicketUnicode = before.Item1
            s.PrinterName = before.Item2
            s.PRINT_PREVIEW = before.Item3
            s.OrderUseAllDto = before.Item4
            s.OrderAllDtoPersent = before.Item5
        End Try
    End Sub
End Class
