Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's forms that its code calls and that were missing: tickets, payment, passwords,
' exports and the small editors, on the SQL Server stand-in and a receipt printer listening on
' this machine.
Public Class MissingFormsTests
    Implements IClassFixture(Of MissingFormsTests.Datos)

    Public Class Datos
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            MsSQL.ConnectionString = Server.ConnectionString("jalvitia")
            For Each stmt In {
                "CREATE TABLE [Order Details] (ID int IDENTITY(1,1) PRIMARY KEY, OrderID int, ProductID int, BarCode nvarchar(50), UserCode nvarchar(50), ProductName nvarchar(100), UnitPrice money, Discount float, Quantity float)",
                "CREATE TABLE Products (ProductID int PRIMARY KEY, UserCode nvarchar(50), BarCode nvarchar(50), ProductName nvarchar(100), ProductName2 nvarchar(100), UnitPrice money, PricePurchase money, UnitsInStock float, CategoryID int, SupplierID int)",
                "CREATE TABLE Config (EmployeeID int IDENTITY(1,1) PRIMARY KEY, UserID nvarchar(50), UserPW nvarchar(50))",
                "CREATE TABLE Suppliers (SupplierID int IDENTITY(1,1) PRIMARY KEY, CompanyName nvarchar(100), ContactName nvarchar(100), Phone nvarchar(50), Address nvarchar(100), City nvarchar(50), HomePage nvarchar(100))",
                "CREATE TABLE Employees (EmployeeID int IDENTITY(1,1) PRIMARY KEY, LastName nvarchar(50), FirstName nvarchar(50), Title nvarchar(50), Address nvarchar(100), City nvarchar(50), HomePhone nvarchar(50), Notes nvarchar(200))",
                "CREATE TABLE Categories (CategoryID int PRIMARY KEY, CategoryName nvarchar(50))",
                "INSERT INTO Categories VALUES (3, N'Fruta')",
                "INSERT INTO Categories VALUES (4, N'Pan')",
                "INSERT INTO Products VALUES (1, N'A1', N'8400000000011', N'Piña', N'Pineapple', 2.50, 1.00, 10, 3, 1)",
                "INSERT INTO Products VALUES (2, N'B2', N'8400000000028', N'Pan', N'Bread', 1.00, 0.40, 5, 4, 1)",
                "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Discount, Quantity) VALUES (7, 1, N'A1', N'Piña', 2.50, 0, 2)",
                "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Discount, Quantity) VALUES (7, 2, N'B2', N'Pan', 1.00, 50, 3)",
                "INSERT INTO Config (UserID, UserPW) VALUES (N'ana', N'1234')"}
                Assert.NotEqual("", MsSQL.SQL_quiry1(stmt, False, True))
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Public Sub New(d As Datos)
        MsSQL.ConnectionString = d.Server.ConnectionString("jalvitia")
    End Sub

    ''' <summary>A printer on this machine: returns the port and the task that yields all it received.</summary>
    Friend Shared Function 打印机(ByRef port As Integer, Optional encoding As String = "GB2312") As Task(Of String)
        ' The program's socket sender reads the port as a 16-bit number: one below 32768 is taken.
        Dim l As TcpListener = Nothing
        For p = 20000 + (Process.GetCurrentProcess().Id Mod 1000) * 10 To 32000
            Try
                l = New TcpListener(IPAddress.Loopback, p)
                l.Start()
                port = p
                Exit For
            Catch ex As SocketException
            End Try
        Next
        Return Task.Run(Function()
                            Using c = l.AcceptTcpClient(), ms As New MemoryStream
                                c.GetStream().CopyTo(ms)
                                l.Stop()
                                Return Text.Encoding.GetEncoding(encoding).GetString(ms.ToArray())
                            End Using
                        End Function)
    End Function

    <Fact>
    Public Sub The_ticket_lines_of_an_order_carry_the_discounted_totals_and_the_gift_ticket_none()
        Global.My.MySettings.Default.PrnOneLineWords = "30"
        Using f As New FormTicket
            f.PrintTicket(7)
            Dim lines = f.TicketNew.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(2, lines.Length)
            Assert.StartsWith("2 Piña", lines(0))
            Assert.EndsWith("5.00", lines(0))
            Assert.EndsWith("1.50", lines(1))
            Assert.Equal(30, lines(0).Length)
            f.PrintTicket2(7)
            Assert.DoesNotContain("5.00", f.TicketNew)
            Assert.Contains("3 Pan", f.TicketNew)
        End Using
    End Sub

    <Fact>
    Public Sub A_ticket_reaches_the_receipt_printer_as_ESC_POS_and_the_line_printer_as_text()
        Dim s = Global.My.MySettings.Default
        s.CompanyName = "TIENDA"
        s.TicketPrintHead = True
        Dim port As Integer
        Dim recibido = 打印机(port)
        s.ipPrinterIpAdress = "127.0.0.1"
        s.ipPrinterPort = port
        Using f As New FormTicketHead
            f.PrintTicket(Chr(27) & "|bC" & "TOTAL 6,50", #2026-01-02 10:30:00#, #2026-01-02 10:30:00#, False, 0, "")
        End Using
        Dim data = recibido.Result
        Assert.Contains(Chr(27) & "a" & Chr(1) & Chr(27) & "E" & Chr(1) & Chr(27) & "!" & Chr(32) & "TIENDA", data)
        Assert.Contains(Chr(27) & "E" & Chr(1) & "TOTAL 6,50", data)
        Assert.DoesNotContain("|bC", data)
        Assert.Contains(Chr(29) & "V", data)

        recibido = 打印机(port)
        s.PrinterForNetwork = "127.0.0.1:" & port
        Using f As New FormTicketLPT
            f.PrintTicket("2 Piña 5.00", #2026-01-02#, #2026-01-05#, False)
        End Using
        data = recibido.Result
        Assert.Contains("TIENDA", data)
        Assert.Contains("2/1/2026", data)
        Assert.Contains("5/1/2026", data)
        Assert.Contains("2 Pi" & Chr(27) & "R" & Chr(7) & "|" & Chr(27) & "R" & Chr(0) & "a 5.00", data)

        recibido = 打印机(port, "ISO-8859-1")   ' the drawer's bytes as they are
        Using f As New FormTicketLPT
            f.Open_CashDrawer()
        End Using
        Assert.Equal(Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250), recibido.Result)
        s.ipPrinterIpAdress = ""
        s.PrinterForNetwork = ""
    End Sub

    <Fact>
    Public Sub The_payment_gives_the_change_and_is_refused_while_short()
        ' The short payment's message box is counted and closed.
        Dim 消息 = 0
        Dim close As New Timer With {.Interval = 200}
        AddHandler close.Tick, Sub()
                                   For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                       消息 += 1
                                       m.Close()
                                   Next
                               End Sub
        close.Start()
        Using f As New FormPay
            f.Show()
            f.TextBoxTTOTAL.Text = "12.50"
            f.TextBoxPay.Text = "10"
            f.TextBoxVISA.Text = "0"
            f.TextBoxOthers.Text = "0"
            Assert.Equal((-2.5D).ToString("0.00"), f.TextBoxChange.Text)
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.None, f.DialogResult)
            Assert.Equal(1, 消息)
            f.TextBoxVISA.Text = "5"
            Assert.Equal((2.5D).ToString("0.00"), f.TextBoxChange.Text)
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        close.Dispose()
    End Sub

    <Fact>
    Public Sub A_password_changes_only_with_the_right_one_and_unlocks_the_lock()
        Using f As New FormChgPW
            f.Show()
            f.TextBoxUser.Text = "ana"
            f.TextBoxOld.Text = "0000"
            f.TextBoxNew.Text = "9999"
            f.TextBoxNew2.Text = "9999"
            f.OK_Button.PerformClick()
            Assert.False(FormLoginLock.密码正确("ana", "9999"))
            f.TextBoxOld.Text = "1234"
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.True(FormLoginLock.密码正确("ana", "9999"))
        Assert.False(FormLoginLock.密码正确("ana", "1234"))
    End Sub

    <Fact>
    Public Sub An_orders_lines_are_exported_to_Excel()
        Dim orm As New ClassOrdersORM
        orm.单据详单(7, 0, "", 2)
        Dim file = orm.Excel输出("Order7-test", 2)
        Dim rows = MiniExcelLibs.MiniExcel.Query(file, useHeaderRow:=True).Cast(Of IDictionary(Of String, Object)).ToList()
        Assert.Equal(2, rows.Count)
        Assert.Equal("Pineapple", rows(0)("ProductName"))
        Assert.Equal(1.5, Convert.ToDouble(rows(1)("Total")), 3)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub The_record_editors_add_and_edit_rows()
        Using f As New FormSupplierDetails
            f.Show()
            f.Controls.Find("CompanyName", True)(0).Text = "Frutas SL"
            f.OK_Button.PerformClick()
        End Using
        Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Suppliers WHERE CompanyName = N'Frutas SL'", True))
        MsSQL.SQL_quiry1("INSERT INTO Employees (LastName, FirstName) VALUES (N'Ruiz', N'Eva')")
        Using f As New FormEmpEdit With {.editid = 1}
            f.Show()
            Dim first = f.Controls.Find("FirstName", True)(0)
            Assert.Equal("Eva", first.Text)
            first.Text = "Eva María"
            f.OK_Button.PerformClick()
        End Using
        Assert.Equal("Eva María", MsSQL.SQL_quiry1("SELECT FirstName FROM Employees WHERE EmployeeID = 1", True))
    End Sub

    <Fact>
    Public Sub Prices_change_by_category_and_an_edited_order_returns_its_stock()
        Using f As New FormPriceBatchUpdate
            f.Show()
            f.ComboBoxCategory.SelectedValue = 3
            Assert.Equal(3, f.ComboBoxCategory.SelectedValue)
            f.NumericUpDownPercent.Value = 10
            f.ButtonUpdate.PerformClick()
        End Using
        Assert.Equal(2.75, Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitPrice FROM Products WHERE ProductID = 1", True)), 3)
        Assert.Equal(1.0, Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitPrice FROM Products WHERE ProductID = 2", True)), 3)
        Using f As New FormModifyStock
            f.Orders_PtotalWii_menos_s2(7)
        End Using
        Assert.Equal(12.0, Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE ProductID = 1", True)), 3)
        Assert.Equal(8.0, Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE ProductID = 2", True)), 3)
    End Sub
End Class

' The missing forms opened from their callers in the program, on the program's schema (Data/jalvitia.sql).
Public Class MissingFormsFromCallersTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("forms027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_employee_list_edits_an_employee_through_FormEmpEdit()
        MsSQL.SQL_quiry1("INSERT INTO Employees (LastName, FirstName) VALUES (N'Ruiz', N'Eva')")
        Using list As New FormEmp
            list.Show()
            Application.DoEvents()
            Dim 编辑 As New Timer With {.Interval = 100}
            AddHandler 编辑.Tick, Sub()
                                    Dim f = Application.OpenForms.OfType(Of FormEmpEdit)().FirstOrDefault()
                                    If f Is Nothing OrElse Not f.Visible Then Return
                                    编辑.Stop()
                                    f.Controls.Find("FirstName", True)(0).Text = "Eva María"
                                    f.OK_Button.PerformClick()
                                End Sub
            编辑.Start()
            list.ToolStripButtonEdit.PerformClick()
            编辑.Dispose()
            Assert.Equal("Eva María", MsSQL.SQL_quiry1("SELECT FirstName FROM Employees WHERE LastName = N'Ruiz'", True))
            ' The list reloads after the dialog.
            Assert.Contains(list.JalvitiaDataSet.Employees, Function(r) r.FirstName = "Eva María")
        End Using
    End Sub

    <Fact>
    Public Sub Closing_the_bin_names_opens_the_stock_per_bin()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName) VALUES (N'C3', N'Café')")
        Dim pid = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'C3'", True)
        MsSQL.SQL_quiry1("INSERT INTO Stock (StockId, ProductID, Units) VALUES (12, " & pid & ", 4)")
        MsSQL.SQL_quiry1("INSERT INTO Stock (StockId, ProductID, Units) VALUES (12, " & pid & ", 3)")
        Using bins As New FormStockName
            bins.Show()
            bins.Close()
        End Using
        Dim stock = Application.OpenForms.OfType(Of FormStockSQL)().FirstOrDefault()
        Assert.NotNull(stock)
        Dim row = stock.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) "C3".Equals(r.Cells("UserCode").Value))
        Assert.Equal(7, Convert.ToInt32(row.Cells("Units").Value))
        stock.Close()
    End Sub
End Class
