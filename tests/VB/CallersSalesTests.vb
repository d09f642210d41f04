Imports System.IO
Imports System.Reflection
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's written forms of the sale and customer screens, each opened by its caller's own code
' (the menu item, button or link the program wires), on the program's schema in the SQL Server
' stand-in, after the program's start (App.Main).
Public Class CallersSalesTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String
    Private Const Db As String = "callers027s"

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString(Db)
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(_cs)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
        ' The counter customer (ID 1) and a product.
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, ConsumerOnOrder, Prepaid) VALUES (N'Contado', 100, 50)")
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'A1', N'8400000000011', N'Piña', 2.5, 10)")
    End Sub

    ''' <summary>
    ''' Runs 做 while each modal dialog that opens is handed to 答 (once); returns the type names
    ''' of the dialogs answered.
    ''' </summary>
    Friend Shared Function 应答(答 As Action(Of Form), 做 As Action) As List(Of String)
        Dim seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not seen.Contains(x)).ToList()
                                   seen.Add(f)
                                   答(f)
                               Next
                           End Sub
        t.Start()
        Try
            做()
        Finally
            t.Dispose()
        End Try
        Return seen.Select(Function(f) f.GetType().Name).ToList()
    End Function

    ''' <summary>Whether f loads while 做 runs (a default instance that the caller shows and closes again).</summary>
    Private Shared Function 载入(f As Form, 做 As Action) As Boolean
        Dim loaded = False
        AddHandler f.Load, Sub() loaded = True
        做()
        Return loaded
    End Function

    ''' <summary>A click on the link, as the user's: the LinkClicked its form handles.</summary>
    Private Shared Sub 点(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' A click on a button of a tab page not shown (PerformClick clicks only a visible one; under
    ''' Mono a change of tab ends the next dialogs' loops at once).
    ''' </summary>
    Private Shared Sub 点(button As Button)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub The_sale_screen_prints_through_FormTicket_and_its_printers_and_opens_its_pickers_quote_and_files()
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name, s.PrinterForNetwork, s.ipPrinterIpAdress}
        Dim flags = {s.ShowSqlSelect, s.prnLPT, s.PRINT_PREVIEW, s.PuchaseInputPreBarcode, s.OrderSaveTime}
        Dim port = s.ipPrinterPort
        Dim copies = s.AlbaranP
        Dim dir = Path.Combine(Path.GetTempPath(), "callers027s-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(dir)
        Dim pid = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'A1'", True)
        Try
            s.ConnectionString = _cs
            s.ShowSqlSelect = False
            s.prnLPT = False
            s.PRINT_PREVIEW = False
            s.AlbaranP = 1
            ' Tickets dated with their order date (OrderSaveTime puts the delivery date, empty on a
            ' ticket entered in this session, in its place).
            s.OrderSaveTime = False
            ' The shop's local setting that the ticket reads last (no gift ticket of its own).
            ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket") = "False"
            Call New FormSQLSelect().Show()
            Dim login = Global.My.MyProject.Forms.FormLogin
            login.ComboBoxUser.Text = "admin"
            login.TextBoxPW.Text = ""
            login.ButtonOK.PerformClick()
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            ' The table of the e-invoices, which the ticket's foot reads, as the database's upgrade makes it.
            Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
            tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().升级E_Invoice(state.fsql, state.dbname)
            menu.ToolStripButton_Sale.PerformClick()
            Dim sale = Global.My.MyProject.Forms.FormOrders
            sale.BindingNavigatorAddNewItem.PerformClick()
            Dim g = sale.Order_DetailsDataGridView
            g.AllowUserToAddRows = False
            Dim line = sale.JalvitiaDataSet.Order_Details.NewRow()
            line("ProductID") = CInt(pid)
            line("UserCode") = "A1"
            line("BarCode") = "8400000000011"
            line("ProductName") = "Piña"
            line("UnitPrice") = 2.5D
            line("Quantity") = 0.5D
            sale.JalvitiaDataSet.Order_Details.Rows.Add(line)

            ' 输入条码B: a line under one unit picks one of the product's finished-goods barcodes.
            s.PuchaseInputPreBarcode = True
            MsSQL.SQL_quiry1("INSERT INTO PuechasePreBarcode (ProductID, Barcode) VALUES (" & pid & ", N'PB-0001')")
            g.CurrentCell = g.Rows(0).Cells("UserCode_Orders")
            Assert.Equal({"FormPreBarcodeSelect"}, 应答(Sub(f) CType(f, FormPreBarcodeSelect).OK_Button.PerformClick(),
                                                      Sub() sale.输入条码BToolStripMenuItem.PerformClick()))
            Assert.Equal("PB-0001", g.Rows(0).Cells("BarCode_Orders").Value)

            ' Held: its mark and its question are closed.
            应答(Sub(box) box.Close(), Sub() sale.SaveToolStripMenuItem.PerformClick())
            Dim oid = CInt(sale.OrderIDTextBox.Text)

            ' 分发配货单据: the employee picked goes into the order's fjson.
            Assert.Equal({"FormSelectEmp"}, 应答(Sub(f) CType(f, FormSelectEmp).OK_Button.PerformClick(),
                                               Sub() sale.ToolStripMenuItem分发配货单据.PerformClick()))
            Dim fjson = MsSQL.SQL_quiry1("SELECT fjson FROM Orders WHERE OrderID = " & oid, True)
            Assert.Contains("disEmployeeID", fjson)

            ' The preview: FormTicket builds the lines that the preview shows.
            Assert.True(载入(Global.My.MyProject.Forms.FormTicket, Sub() sale.打印预览ToolStripMenuItem.PerformClick()))
            Dim preview = Global.My.MyProject.Forms.FormPrintPreview
            Assert.Contains("Piña", preview.RichTextBox1.Text)
            preview.Close()

            ' The line printer (prnLPT) gets the ticket as text.
            s.prnLPT = True
            s.PrinterForNetwork = Path.Combine(dir, "lpt")
            sale.打印预览ToolStripMenuItem.PerformClick()
            Assert.Contains("Pi", File.ReadAllText(Path.Combine(dir, "lpt")))
            s.prnLPT = False

            ' The checkout: FormPay takes the payment, FormTicketHead prints the ticket.
            s.ipPrinterIpAdress = Path.Combine(dir, "head")
            s.ipPrinterPort = 0
            Dim paid = 应答(Sub(f)
                              If TypeOf f Is FormPay Then CType(f, FormPay).OK_Button.PerformClick() Else f.Close()
                          End Sub, Sub() sale.ToolStripButtonToPay.PerformClick())
            Assert.Equal("FormPay", paid(0))
            Assert.Equal("已结账", MsSQL.SQL_quiry1("SELECT Status FROM Orders WHERE OrderID = " & oid, True))
            Assert.Contains("Piña", Global.My.MyProject.Forms.FormTicketHead.RichTextBox1.Text)
            Assert.True(File.Exists(Path.Combine(dir, "head:0")))

            ' 打印报价单: the A4 note of this order, printed at once (打印预览 off) and closed.
            sale.ToolStripMenuItem打印报价单.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of FormOrderA4_3)())
            Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Sys_log_All WHERE OrderID = " & oid & " AND Employye LIKE N'%打印A4结束'", True))

            ' 关联文件 (网站APP相关 of the sale): the order's files.
            sale.关联文件ToolStripMenuItem.PerformClick()
            Dim files = Application.OpenForms.OfType(Of FormOrderFiles)().Single()
            Assert.Equal(CStr(oid), files.OrderID)
            files.Close()

            sale.Close()
            menu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.PrinterForNetwork = before(2)
            s.ipPrinterIpAdress = before(3)
            s.ShowSqlSelect = flags(0)
            s.prnLPT = flags(1)
            s.PRINT_PREVIEW = flags(2)
            s.PuchaseInputPreBarcode = flags(3)
            s.OrderSaveTime = flags(4)
            s.ipPrinterPort = port
            s.AlbaranP = copies
            s.Save()
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub Editing_a_paid_sale_on_the_older_screen_takes_it_off_the_customer_and_returns_its_stock()
        Dim pid = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'A1'", True)
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, CustomerID, Status, SubTotal, Receivd, Remark) VALUES (GETDATE(), 1, N'已结账', 5, 5, N'style2')")
        Dim oid = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark = N'style2'", True)
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity) VALUES (" & oid & ", " & pid & ", N'A1', N'Piña', 2.5, 2)")
        Dim stock = CDbl(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE ProductID = " & pid, True))
        Dim owed = CDec(MsSQL.SQL_quiry1("SELECT ConsumerOnOrder FROM Customers WHERE CustomerID = 1", True))
        AuthoritysOld.检查权限(1)
        Dim noStock = Global.My.MySettings.Default.FacturaNoStock
        Global.My.MySettings.Default.FacturaNoStock = False
        Try
            Using f As New FormOrders_Style2
                f.Show()
                f.OrderIDTextBox.Text = oid
                f.SubtotalLabel1.Text = "5"
                f.ReceivdTextBox.Text = "5"
                f.Order_DetailsDataGridView.ReadOnly = True
                Dim customer = Global.My.MyProject.Forms.FormOrdersCustomer
                ' The question "edit this order?" is answered Yes.
                Dim asked = 应答(Sub(box) box.DialogResult = DialogResult.Yes,
                                Sub() Assert.True(载入(customer, Sub() f.ToolStripButtonEdit.PerformClick())))
                Assert.Single(asked)
                Assert.Equal(owed - 5D, CDec(MsSQL.SQL_quiry1("SELECT ConsumerOnOrder FROM Customers WHERE CustomerID = 1", True)))
                Dim modify = Application.OpenForms.OfType(Of FormModifyStock)().Single()
                Assert.Equal(stock + 2, CDbl(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE ProductID = " & pid, True)), 3)
                modify.Close()
            End Using
        Finally
            Global.My.MySettings.Default.FacturaNoStock = noStock
        End Try
    End Sub

    <Fact>
    Public Sub The_order_list_opens_the_A4_note_the_documents_of_its_reference_and_hands_an_order_out()
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark, fjson) VALUES (GETDATE(), N'服务中', 10, N'lista', N'{""UKEY"":""R-7""}')")
        Dim oid = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark = N'lista'", True))
        Using list As New FormOrdersList
            list.Show()
            list.StatusComboBox.Text = "全部"
            list.ButtonOrderMonthF.PerformClick()
            ' Mono's grid shows none of the rows its binding source gets after it is bound: bound again.
            list.OrdersDataGridView.DataSource = Nothing
            list.OrdersDataGridView.DataSource = list.OrdersBindingSource
            Dim row = list.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(r) oid.Equals(r.Cells("OrderID").Value))
            list.OrdersDataGridView.CurrentCell = row.Cells(2)

            ' The A4 note of the order, printed at once (打印预览 off) and closed.
            list.打印出货单ToolStripMenuItem.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of FormOrderA4_3)())
            Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Sys_log_All WHERE OrderID = " & oid & " AND Employye LIKE N'%打印A4结束'", True))

            ' The documents of the order's reference (its fjson's UKEY, read through the schema's
            ' dbo.fn_parsejson) open in their list; a "SQL" box, if one shows, is closed.
            应答(Sub(box) box.Close(), Sub() list.查询相关单据ToolStripMenuItem.PerformClick())
            Dim same = Application.OpenForms.OfType(Of FormOrderCKHList)().Single()
            Assert.Contains("N'UKEY'", same.queryString)
            same.Close()

            Assert.Equal({"FormSelectEmp"}, 应答(Sub(f) CType(f, FormSelectEmp).OK_Button.PerformClick(),
                                               Sub() list.ToolStripMenuItem分发配货单据.PerformClick()))
            Assert.Contains("disEmployeeID", MsSQL.SQL_quiry1("SELECT fjson FROM Orders WHERE OrderID = " & oid, True))
        End Using
    End Sub

    <Fact>
    Public Sub The_A4_note_sets_its_margins_in_the_page_setup()
        Dim s = Global.My.MySettings.Default
        Dim top = s.MarginTop
        Try
            Using a4 As New FormOrdersA4 With {.OrderID = 1}
                a4.Show()
                Assert.Equal({"FormPageSetup"}, 应答(Sub(f)
                                                      CType(f.Controls(0).Controls(1), NumericUpDown).Value = 12.5D
                                                      CType(f, FormPageSetup).OK_Button.PerformClick()
                                                  End Sub, Sub() a4.ButtonPageSetup.PerformClick()))
            End Using
            Assert.Equal(12.5, CDbl(s.MarginTop), 3)
        Finally
            s.MarginTop = top
            s.Save()
        End Try
    End Sub

    <Fact>
    Public Sub The_customer_screen_opens_the_tax_try_the_VIP_card_and_the_account_log()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, VIPID, ConsumerOnPurchase, Prepaid) VALUES (N'Cliente VIP', N'V-42', 30, 12)")
        Dim cid = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE VIPID = N'V-42'", True)
        MsSQL.SQL_quiry1("INSERT INTO cus_log (CID, SubTotal) VALUES (" & cid & ", 10)")
        MsSQL.SQL_quiry1("INSERT INTO cus_log (CID, SubTotal) VALUES (" & cid & ", -3)")
        Using f As New FormCustomerDetails
            f.Show()
            Dim result = ""
            Assert.Equal({"FormTestTax"}, 应答(Sub(t)
                                                result = CType(t, FormTestTax).LabelResult.Text
                                                t.Close()
                                            End Sub, Sub() 点(f.ButtonTestTax)))
            Assert.Contains("Total", result)

            f.TextBoxVIP.Text = "V-42"
            f.Button3.PerformClick()
            Dim vip = Application.OpenForms.OfType(Of FormCusVIP)().Single()
            Assert.Contains("Cliente VIP", vip.LabelInfo.Text)
            vip.Close()

            ' The account log sums the customer's lines as it loads (and closes).
            f.CustomerIDLabel1.Text = cid
            f.CompanyNameTextBox.Text = "Cliente VIP"
            Assert.True(载入(Global.My.MyProject.Forms.FormCusLog, Sub() 点(f.LinkLabel1)))
            Assert.Equal("7.0000", MsSQL.SQL_quiry1("SELECT Suma FROM cus_log WHERE CID = " & cid & " AND SubTotal > 0", True))
        End Using
    End Sub

    ' The account log's running total with a fraction is stored as a number under a comma culture (es-ES).
    <Fact>
    Public Sub The_account_log_stores_a_fractional_running_total_under_a_comma_culture()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, VIPID) VALUES (N'Cliente coma', N'V-43')")
        Dim cid = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE VIPID = N'V-43'", True)
        MsSQL.SQL_quiry1("INSERT INTO cus_log (CID, SubTotal) VALUES (" & cid & ", 2.5)")
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Using f As New FormCustomerDetails
            f.Show()
            f.CustomerIDLabel1.Text = cid
            f.CompanyNameTextBox.Text = "Cliente coma"
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
            Try
                Assert.True(载入(Global.My.MyProject.Forms.FormCusLog, Sub() 点(f.LinkLabel1)))
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = before
            End Try
        End Using
        Assert.Equal("2.5000", MsSQL.SQL_quiry1("SELECT Suma FROM cus_log WHERE CID = " & cid, True))
    End Sub

    <Fact>
    Public Sub The_A4_invoice_settings_try_the_ticket_lines_of_an_order()
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (GETDATE(), N'服务中', 5, N'prueba')")
        Dim oid = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark = N'prueba'", True)
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Discount, Quantity) VALUES (" & oid & ", 1, N'A1', N'Piña', 2.5, 0, 2)")
        Using f As New FormConfigA4Factura
            f.Show()
            点(f.LinkLabel1)
            Dim test = Application.OpenForms.OfType(Of FormDetailsTicketTest)().Single()
            test.NumericUpDownOrderID.Value = CInt(oid)
            test.ButtonTest.PerformClick()
            Assert.Contains("Piña", test.RichTextBox1.Text)
            test.Close()
        End Using
    End Sub
End Class
