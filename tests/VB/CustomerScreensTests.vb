Imports System.IO
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's order list and customer screens (FormOrdersList, FormCustomer, FormCustomerDetails,
' FormCustomerPay, FormCustomerPayHis, FormCustometPayStatus) as their menu items open them, on the
' program's schema in the SQL Server stand-in, with the program's services (App.Main).
Public Class CustomerScreensTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("custscreens027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "custscreens027"
        state.connectionString = cs
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            ' Customer 1 is the counter sale's, which the details screen does not edit.
            MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Contado')")
        End If
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
    End Sub

    Private Shared Function 客户(name As String, Optional payDays As Integer = 0) As Integer
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, Prepaid, PayDays) VALUES (N'" & name & "', 0, " & payDays & ")")
        Return CInt(MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'" & name & "'", True))
    End Function

    Private Shared Sub 单据(cid As Integer, status As String, subTotal As Decimal, receivd As Decimal, Optional daysAgo As Integer = 0)
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd, Cash, VISA, PayOthers, Bank, OrderDate) VALUES (" & cid & ", N'" & status & "', " & subTotal & ", " & receivd & ", 0, 0, 0, 0, DATEADD(day, -" & daysAgo & ", GETDATE()))")
    End Sub

    ''' <summary>Answers each message box that opens while 做 runs: No, or closed.</summary>
    Private Shared Sub 回答对话框(做 As Action)
        Using answer As New Timer With {.Interval = 100}
            AddHandler answer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            box.DialogResult = DialogResult.No
                                        Next
                                    End Sub
            answer.Start()
            做()
        End Using
    End Sub

    <Fact>
    Public Sub The_order_list_shows_its_rows_finds_a_customers_orders_and_totals_an_empty_month_as_zero()
        Dim cid = 客户("Lista SL")
        单据(cid, "已结账", 6.2D, 6.2D)
        单据(cid, "服务中", 1.2D, 0)
        单据(客户("Otro SL"), "已结账", 10, 0)
        Using list As New FormOrdersList
            list.Show()
            list.StatusComboBox.Text = "全部"
            list.ButtonOrderMonthF.PerformClick()
            ' The grid shows the orders the list read (the other tests' orders of today too).
            Assert.True(list.JalvitiaDataSet.Orders.Count >= 3)
            Assert.Equal(list.JalvitiaDataSet.Orders.Count, list.OrdersDataGridView.RowCount)

            list.客户号ToolStripMenuItem.PerformClick()
            list.ToolStripTextBoxFind.Text = cid.ToString()
            list.ToolStripButtonFind.PerformClick()
            Assert.Equal(2, list.OrdersDataGridView.RowCount)
            Assert.Equal(FormatNumber_SaleDiamelBits(7.4), list.LabelTotal.Text)

            ' A month with no orders (the next one): no sum, and no error box to stop the test.
            list.UcTwoDates1.ComboBoxMes.SelectedIndex = Now.Month Mod 12
            list.ButtonOrderMonthF.PerformClick()
            Assert.Equal(0, list.OrdersDataGridView.RowCount)
            Assert.Equal(FormatNumber_SaleDiamelBits(0), list.LabelTotal.Text)
        End Using
    End Sub

    ''' <summary>A paid order of cid as the sale stores it (today's date, TaxInclude 0 or 1) with a line of the product named.</summary>
    Private Shared Function 带行单据(cid As Integer, taxInclude As Integer, product As String) As Integer
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd, Cash, VISA, PayOthers, Bank, OrderDate, TaxInclude) VALUES (" & cid & ", N'已结账', 2, 2, 2, 0, 0, 0, '" & Today.ToString("yyyy-MM-dd HH:mm:ss.fff") & "', " & taxInclude & ")")
        Dim oid = CInt(MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders", True))
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES (" & oid & ", 1, N'X', N'" & product & "', 1, 2, 0)")
        Return oid
    End Function

    ' A click on another order of the list shows its tax box and its lines (the click ended the program).
    <Fact>
    Public Sub A_click_on_another_order_of_the_list_shows_its_tax_box_and_its_lines()
        Dim cid = 客户("Clic SL")
        带行单据(cid, 0, "Pan")
        带行单据(cid, 1, "Sal")
        Using list As New FormOrdersList
            list.Show()
            list.客户号ToolStripMenuItem.PerformClick()
            list.ToolStripTextBoxFind.Text = cid.ToString()
            list.ToolStripButtonFind.PerformClick()
            For Each x In {(1, CheckState.Unchecked, "Pan"), (0, CheckState.Checked, "Sal")}
                GridTypingTests.点击(list.OrdersDataGridView, "OrderID", x.Item1)
                Assert.Equal(x.Item2, list.TaxIncludeCheckBox.CheckState)
                Assert.Equal({x.Item3}, list.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("DataGridViewTextBoxColumn8").Value))
            Next
        End Using
    End Sub

    ' The order list by pay mode (OrderPList) shows the lines of the order clicked.
    <Fact>
    Public Sub The_paid_orders_list_shows_the_lines_of_the_order_clicked()
        Dim cid = 客户("Lineas SL")
        Dim oids = {带行单据(cid, 0, "Uva"), 带行单据(cid, 0, "Kiwi")}
        Using list As New FormOrderList2
            list.Show()
            For Each x In {(oids(1), "Kiwi"), (oids(0), "Uva")}
                Dim row = list.DataGridView2.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("OrderID").Value) = x.Item1)
                GridTypingTests.点击(list.DataGridView2, "OrderID", row.Index)
                Assert.Equal({x.Item2}, list.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub The_customer_list_adds_and_edits_a_customer_through_the_details_screen()
        Using list As New FormCustomer
            list.Show()
            list.BindingNavigatorAddNewItem.PerformClick()
            Dim details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            ' Typed into the box, then the click on OK takes the focus (which hands the text on).
            details.CompanyNameTextBox.Focus()
            details.CompanyNameTextBox.Text = "Nuevo SL"
            details.ButtonOK.Focus()
            details.ButtonOK.PerformClick()
            Assert.False(details.Visible)
            Assert.Contains("Nuevo SL", list.JalvitiaDataSet.Customers.Select(Function(r) r.CompanyName))

            list.TextBoxFind.Text = "nuevo"
            list.ButtonFind.PerformClick()
            Assert.Equal(1, list.CustomersDataGridView.RowCount)
            list.ToolStripButtonEdit.PerformClick()
            details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            Assert.Equal("Nuevo SL", details.CompanyNameTextBox.Text)
            details.PhoneTextBox.Focus()
            details.PhoneTextBox.Text = "600100200"
            details.ButtonOK.Focus()
            details.ButtonOK.PerformClick()
        End Using
        Assert.Equal("600100200", MsSQL.SQL_quiry1("SELECT Phone FROM Customers WHERE CompanyName = N'Nuevo SL'", True))
    End Sub

    ' The toolbar's save, then OK: the new customer is stored once.
    <Fact>
    Public Sub A_new_customer_saved_and_then_confirmed_is_stored_once()
        Using list As New FormCustomer
            list.Show()
            list.BindingNavigatorAddNewItem.PerformClick()
            Dim details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            details.CompanyNameTextBox.Focus()
            details.CompanyNameTextBox.Text = "Una Vez SL"
            details.ButtonOK.Focus()
            details.CustomersBindingNavigatorSaveItem.PerformClick()
            details.ButtonOK.PerformClick()
            Assert.False(details.Visible)
        End Using
        Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Customers WHERE CompanyName = N'Una Vez SL'", True))
    End Sub

    <Fact>
    Public Sub The_attached_tax_box_shows_the_customers_setting_saves_its_change_and_the_details_close()
        Dim cid = 客户("Recargo SL")
        MsSQL.SQL_quiry1("UPDATE Customers SET AttachTax = 1 WHERE CustomerID = " & cid)
        Using list As New FormCustomer
            list.Show()
            list.TextBoxFind.Text = "recargo"
            list.ButtonFind.PerformClick()
            list.ToolStripButtonEdit.PerformClick()
            Dim details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            details.TabControl1.SelectedTab = details.TabPage2
            Application.DoEvents()
            Assert.True(details.AttachTaxCheckBox.Checked)
            ' Cleared by a click, then OK takes the focus.
            details.AttachTaxCheckBox.Focus()
            details.AttachTaxCheckBox.Checked = False
            details.ButtonOK.Focus()
            details.ButtonOK.PerformClick()
            Assert.False(details.Visible)
        End Using
        Assert.Equal("0|Recargo SL", MsSQL.SQL_quiry1("SELECT CAST(CAST(AttachTax AS int) AS nvarchar(9)) + N'|' + CompanyName FROM Customers WHERE CustomerID = " & cid, True))
    End Sub

    ''' <summary>The control that stands directly right of c, in c's row, as the screen shows it.</summary>
    Private Shared Function 右边的(c As Control) As Control
        Return c.Parent.Controls.Cast(Of Control)().
            Where(Function(x) x IsNot c AndAlso x.Left >= c.Right AndAlso x.Top < c.Bottom AndAlso x.Bottom > c.Top).
            OrderBy(Function(x) x.Left).FirstOrDefault()
    End Function

    ' Each field's label stands directly left of its own box, so what is typed beside PhoneLabel and
    ' TaxNumberLabel is stored as the phone and the tax number.
    <Fact>
    Public Sub The_boxes_beside_the_phone_and_tax_number_labels_store_the_phone_and_the_tax_number()
        Using list As New FormCustomer
            list.Show()
            list.BindingNavigatorAddNewItem.PerformClick()
            Dim details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            Dim phone = 右边的(details.TabPage1.Controls("PhoneLabel"))
            Dim taxNumber = 右边的(details.TabPage1.Controls("TaxNumberLabel"))
            Assert.Same(details.PhoneTextBox, phone)
            Assert.Same(details.TaxNumberTextBox, taxNumber)
            For Each typed In {(右边的(details.TabPage1.Controls("CompanyNameLabel")), "Junto SL"), (phone, "600222333"), (taxNumber, "B12345678")}
                typed.Item1.Focus()
                typed.Item1.Text = typed.Item2
            Next
            details.ButtonOK.Focus()
            details.ButtonOK.PerformClick()
            Assert.False(details.Visible)
        End Using
        Assert.Equal("600222333|B12345678", MsSQL.SQL_quiry1("SELECT Phone + N'|' + TaxNumber FROM Customers WHERE CompanyName = N'Junto SL'", True))
    End Sub

    ' The empty name box has the focus that the screen's TimerFocus gives it, and the click on OK takes it.
    <Fact>
    Public Sub A_customer_without_a_name_is_not_stored_and_its_details_stay_open()
        Dim before = MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Customers", True)
        Using list As New FormCustomer
            list.Show()
            list.BindingNavigatorAddNewItem.PerformClick()
            Dim details = Application.OpenForms.OfType(Of FormCustomerDetails)().Last()
            ProductsMoreTests.等(Function() details.ActiveControl Is details.CompanyNameTextBox)
            Assert.Same(details.CompanyNameTextBox, details.ActiveControl)
            details.ButtonOK.Focus()
            回答对话框(Sub() details.ButtonOK.PerformClick())
            Assert.True(details.Visible)
            details.Close()
        End Using
        Assert.Equal(before, MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Customers", True))
    End Sub

    <Fact>
    Public Sub A_payment_from_the_all_customers_list_pays_the_debts_ticked_and_the_rows_customer()
        Dim uno = 客户("Pago Uno")
        Dim dos = 客户("Pago Dos")
        单据(uno, "已结账", 10, 0)
        单据(dos, "已结账", 6, 0)
        ' An open ticket owes nothing yet.
        单据(dos, "服务中", 3, 0)
        Using f As New FormCustomerPay
            f.Show()
            f.ToolStripButtonAllClient.PerformClick()
            Assert.Equal(0, f.OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) CInt(r.Cells("CustomerID").Value) = dos AndAlso CDec(r.Cells("SubTotal").Value) = 3))
            f.ButtonCheckAll.PerformClick()
            Assert.Equal(16D, CDec(f.Label4.Text))
            f.ComboBoxPayMode.SelectedIndex = 0
            f.ReceivdTextBox.Text = "10"
            回答对话框(Sub() f.付款操作())
        End Using
        Assert.Equal("10.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM Orders WHERE CustomerID = " & uno, True))
        Assert.Equal("10.0000", MsSQL.SQL_quiry1("SELECT Prepaid FROM Customers WHERE CustomerID = " & uno, True))
        Assert.Equal("10.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM CustomerPay WHERE CustomerID = " & uno, True))
    End Sub

    <Fact>
    Public Sub A_payment_goes_to_the_customer_the_payment_screen_shows_when_it_opens()
        Dim cid = CInt(MsSQL.SQL_quiry1("SELECT MIN(CustomerID) FROM Customers", True))
        单据(cid, "已结账", 5, 0)
        Using f As New FormCustomerPay
            f.Show()
            Application.DoEvents()
            Assert.Equal(cid, CInt(f.CustomerIDComboBox.SelectedValue))
            f.ReceivdTextBox.Text = "5"
            回答对话框(Sub() f.付款操作())
        End Using
        Assert.Equal("5.0000", MsSQL.SQL_quiry1("SELECT Receivd FROM CustomerPay WHERE CustomerID = " & cid, True))
    End Sub

    <Fact>
    Public Sub The_payment_list_shows_the_stored_payments()
        Dim cid = 客户("Historia SL")
        MsSQL.SQL_quiry1("INSERT INTO CustomerPay (CustomerID, PayDate, Receivd, Status) VALUES (" & cid & ", GETDATE(), 5, 1)")
        MsSQL.SQL_quiry1("INSERT INTO CustomerPay (CustomerID, PayDate, Receivd, Status) VALUES (" & cid & ", GETDATE(), 7, 1)")
        Using f As New FormCustomerPayHis
            f.Show()
            Assert.Equal(CInt(MsSQL.SQL_quiry1("SELECT COUNT(*) FROM CustomerPay", True)), f.CustomerPayDataGridView.RowCount)
            Assert.True(f.CustomerPayDataGridView.RowCount >= 2)
        End Using
    End Sub

    <Fact>
    Public Sub The_debt_record_lists_the_unpaid_checked_out_sales_and_the_overdue_ones_past_the_pay_days()
        Dim cid = 客户("Moroso SL", 30)
        单据(cid, "已结账", 20, 5, 60)
        单据(cid, "已结账", 8, 0)
        单据(cid, "服务中", 4, 0)
        Using f As New FormCustometPayStatus With {.Edit_CustomerID = cid}
            f.Show()
            Assert.Equal({15D, 8D}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells("NoPay").Value)).ToArray())
        End Using
        ShowPassDateNeedPay = True
        Using f As New FormCustometPayStatus With {.Edit_CustomerID = cid}
            f.Show()
            Assert.Equal({15D}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells("NoPay").Value)).ToArray())
        End Using
        Assert.False(ShowPassDateNeedPay)
        ' The reminders (FormMainMenu's 提醒中心 timer) name the overdue debts, and their row opens this list.
        Global.My.MyProject.Forms.FormMainMenu.提醒中心检查()
        Dim alert = Global.My.MyProject.Forms.FormAlert, t = Now.AddSeconds(10)
        While alert.DataGridView1.RowCount = 0 AndAlso Now < t
            Application.DoEvents()
        End While
        Assert.True(alert.DataGridView1.RowCount > 0, alert.TextBoxMsg.Text)
        Assert.Equal("客户到期欠款", alert.DataGridView1(0, 0).Value)
        alert.Close()
    End Sub

    ' The tax and base of a line of 2 are its own (the sale stores them as the line's totals), not twice them.
    <Fact>
    Public Sub The_invoice_tax_detail_splits_an_order_by_its_tax_rates()
        Dim cid = 客户("Iva SL")
        单据(cid, "已结账", 24.2D, 24.2D)
        Dim oid = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE CustomerID = " & cid, True)
        ' The line as the sale stores it (单据合计处理): 2 × 12.10, the line's base 20 and tax 4.2 beside the price with tax.
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, ProductName, UnitPrice, Quantity, Discount, Tax, PriceBase, TaxC) VALUES (" & oid & ", 1, N'Uno', 12.1, 2, 0, 0.21, 20, 4.2)")
        ' The order's tax and base as the sale's checkout stores them (单据合计处理) show in the 税 and Base boxes
        MsSQL.SQL_quiry1("UPDATE Orders SET TaxC = 4.2, PriceBase = 20, AttachTax = 0 WHERE OrderID = " & oid)
        Using f As New FormIVA_detais
            f.Show()
            f.OrderIDToolStripTextBox.Text = oid
            f.ButtonOrderMonthF.PerformClick()
            Assert.Equal(1, f.OrderDetails_TaxDataGridView.RowCount)
            Assert.Equal(20D, CDec(f.OrderDetails_TaxDataGridView.Rows(0).Cells("PriceBaseTotal").Value))
            Assert.Contains("21% :", f.Label2.Text)
            Assert.EndsWith(FormatNumber_SaleDiamelBits(4.2).TrimEnd("0"c), f.Label2.Text.Trim())
            Assert.Equal(4.2D, CDec(f.TextBoxTax.Text))
            Assert.Equal(20D, CDec(f.TextBoxBase.Text))
        End Using
    End Sub

    ' The id box shows the designer's width (Mono laid it out 1 px wide: an id typed was not seen, and End hung
    ' the program), and an id typed, Home, End and BackSpace work in it as the keyboard sends them.
    <Fact>
    Public Sub The_invoice_tax_details_id_box_shows_its_width_and_takes_End_and_BackSpace()
        Using f As New FormIVA_detais
            f.Show()
            Dim box = f.OrderIDToolStripTextBox.TextBox
            Assert.Equal(100, box.Width)
            box.Focus()
            Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim 按 = Sub(msg As Integer, key As Integer) wndProc.Invoke(box, {Message.Create(box.Handle, msg, New IntPtr(key), IntPtr.Zero)})
            按(&H102, AscW("5"c)) : 按(&H102, AscW("7"c))
            按(&H100, Keys.Home) : 按(&H100, Keys.End)
            按(&H100, Keys.Back) : 按(&H102, 8)
            按(&H102, AscW("9"c))
            Assert.Equal("59", f.OrderIDToolStripTextBox.Text)
        End Using
    End Sub
End Class
