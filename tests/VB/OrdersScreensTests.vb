Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's order screens (the simple ticket, the order list, the invoice series …), driven through
' their own code.
Public Class OrdersScreensTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("orders027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_order_list_lists_the_saved_orders_of_the_dates_and_checks_out_the_selected_ones()
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (GETDATE(), N'服务中', 10, N'hoy')")
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (GETDATE(), N'已结账', 5, N'hoy pagado')")
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (DATEADD(day, -40, GETDATE()), N'服务中', 7, N'antes')")
        ' The button shows only where the setting asks for it.
        Dim shown = Global.My.MySettings.Default.OrderListShowBatchProc
        Global.My.MySettings.Default.OrderListShowBatchProc = True
        Using list As New FormOrdersList
            list.Show()
            list.StatusComboBox.Text = "全部"
            list.ButtonOrderMonthF.PerformClick()
            ' (A ticket the simple sale opened, without a remark, may be listed too.)
            Assert.Equal({"hoy pagado", "hoy"}, list.JalvitiaDataSet.Orders.Where(Function(r) r("Remark").ToString() <> "").Select(Function(r) r("Remark").ToString()).ToArray())
            Assert.Equal(FormatNumber_SaleDiamelBits(15), list.LabelTotal.Text)

            ' Mono's grid shows none of the rows its binding source gets after it is bound: bound again.
            list.OrdersDataGridView.DataSource = Nothing
            list.OrdersDataGridView.DataSource = list.OrdersBindingSource
            list.OrdersDataGridView.ClearSelection()
            For Each row As DataGridViewRow In list.OrdersDataGridView.Rows
                row.Selected = True
            Next

            list.ButtonBatchProc.PerformClick()
            Assert.Equal("0", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Orders WHERE Remark LIKE N'hoy%' AND Status <> N'已结账'", True))
            Assert.Equal("服务中", MsSQL.SQL_quiry1("SELECT Status FROM Orders WHERE Remark = N'antes'", True))
        End Using
        Global.My.MySettings.Default.OrderListShowBatchProc = shown
    End Sub

    <Fact>
    Public Sub The_simple_ticket_adds_the_tax_of_its_lines_on_top_when_it_becomes_an_invoice()
        Using f As New FormOrdersSimple
            For Each name In {"Sin IVA", "IVA no incluido", "IVA incluido"}
                Dim t = f.JalvitiaDataSet.Tables(f.StringBindingSource.DataMember).NewRow()
                t("TaxTypeName") = name
                f.JalvitiaDataSet.Tables(f.StringBindingSource.DataMember).Rows.Add(t)
            Next
            ' The screen opens a new ticket; a product's code typed + Enter gives it its line.
            f.Show()
            MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice, Tax) VALUES (N'T100', N'Cien', 100, 0.21)")
            Dim g = f.Order_DetailsDataGridView
            g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
            g.BeginEdit(True)
            g.EditingControl.Text = "T100"
            f.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New Message(), Keys.Enter})
            Dim before = Global.My.MySettings.Default.DefaultTaxType
            Try
                Global.My.MySettings.Default.DefaultTaxType = 1
                f.CheckBoxFac.Checked = True
                Assert.Equal(FormatNumber_BuyDiamelBits(21), f.TextBoxTax.Text)
                Assert.Equal(FormatNumber_BuyDiamelBits(121), f.SubtotalLabel1.Text)
                f.CheckBoxAttachTax.Checked = True
                Assert.Equal(FormatNumber_BuyDiamelBits(125), f.SubtotalLabel1.Text)
                f.CheckBoxFac.Checked = False
                Assert.False(f.PanelTax.Visible)
                Assert.Equal(FormatNumber_BuyDiamelBits(100), f.SubtotalLabel1.Text)
            Finally
                Global.My.MySettings.Default.DefaultTaxType = before
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_search_box_hands_its_host_the_type_and_the_text_without_quotes()
        Using box As New UcSerch With {.type = "ConfigSerch"}
            Dim got As New List(Of String)
            AddHandler box.BtnClick, Sub(msg) got.Add(msg)
            box.Controls.Find("ProductName", True)(0).Text = "o'k"
            Assert.Equal({"ConfigSerch:ok"}, got.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub The_goods_check_counts_the_scanned_codes_against_the_lines_of_the_order()
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (DATEADD(day, -400, GETDATE()), N'服务中', 3, N'对货')")
        Dim id = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark = N'对货'", True)
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Quantity) VALUES (" & id & ", 1, N'8400000000011', N'A1', N'Piña', 1, 2)")
        ' As FormOrdersList's 对货 opens it (its first step closes the sale screen, which needs the
        ' whole program): shown, then filled with the order.
        Using check As New OrdersCheckQty
            check.Show()
            check.Fill1(CInt(id))
            Assert.Equal(1, check.DataGridView1.Rows.Count)
            For Each code In {"8400000000011", "A1", "X9"}
                check.TextBoxCode.Text = code
                check.GetType().GetMethod("TextBoxCode_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(check, {check.TextBoxCode, New KeyEventArgs(Keys.Enter)})
            Next
            Assert.Equal(2.0, CDbl(check.对货表.Rows(0)("对货")))
            Assert.Equal("对货 2 / 2", check.LabelTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_sales_widget_shows_the_running_totals_of_the_sale()
        Dim 静态 = 销售静态变量.Create()
        静态.总合计 = 12.5D
        静态.DG = "3"
        Using widget As New FormWidgetOrders
            widget.Show()
            Dim until = Now.AddSeconds(5)
            Do While Not widget.Label1.Text.Contains("单据合计") AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            Dim lines = widget.Label1.Text.Split({vbNewLine}, StringSplitOptions.None)
            Assert.Equal(vbTab & CStr(12.5D), lines(1))
            Assert.Equal(vbTab & "3", lines(4))
        End Using
    End Sub

    <Fact>
    Public Sub The_main_menu_opens_the_simple_ticket_the_order_list_the_invoice_series_and_the_app_import()
        Using sql As New SqlServerStandIn()
            Dim cs = sql.ConnectionString("jalvitia")
            Using cnn As New SqlClient.SqlConnection(cs)
                cnn.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
                Call New SqlClient.SqlCommand("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (GETDATE(), N'已结账', 4, N'menu')", cnn).ExecuteNonQuery()
            End Using
            Dim s = Global.My.MySettings.Default
            Dim before = {s.ConnectionString, s.SQLDB_name}
            Dim beforeShow = s.ShowSqlSelect
            Dim popped As New List(Of String)
            Dim answer As New Timer With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            popped.Add(f.GetType().Name & ":" & f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                            f.Close()
                                        Next
                                    End Sub
            answer.Start()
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

                menu.ToolStripButton_SimpleSale.PerformClick()
                Assert.True(Global.My.MyProject.Forms.FormOrdersSimple.Visible)
                Global.My.MyProject.Forms.FormOrdersSimple.Close()

                menu.TSMenuItem_MM_Client_查询发票.PerformClick()
                Dim list = Global.My.MyProject.Forms.FormOrdersList
                Assert.True(list.Visible)
                Assert.Contains("menu", list.JalvitiaDataSet.Orders.Select(Function(r) r("Remark").ToString()))
                list.Close()

                ' The invoice series and the app file's import, registered in the service container.
                For Each item In {menu.btnFormInvoiceSerial, menu.btnFormAppSqlite}
                    item.PerformClick()
                Next
                Dim opened = Application.OpenForms.Cast(Of Form)().ToList()
                Dim series = opened.OfType(Of FormInvoiceSerial)().Single()
                Assert.True(series.Visible)
                Assert.True(opened.OfType(Of FormAppSqlite)().Single().Visible)
                For Each f In opened.Where(Function(x) TypeOf x Is FormInvoiceSerial OrElse TypeOf x Is FormAppSqlite)
                    f.Close()
                Next
                menu.Close()
                Assert.Equal("", String.Join(";", popped))
            Finally
                answer.Stop()
                s.ConnectionString = before(0)
                s.SQLDB_name = before(1)
                s.ShowSqlSelect = beforeShow
                s.Save()
            End Try
        End Using
    End Sub

    ' A line of 2 as the sale stores it (单据合计处理): its TaxC and PriceBase are the line's, not each unit's.
    <Fact>
    Public Sub The_tax_totals_sum_the_paid_sales_of_the_dates_by_rate()
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, SubTotal, Remark) VALUES (DATEADD(day, -800, GETDATE()), N'已结账', 0, N'iva')")
        Dim id = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark = N'iva'", True)
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, ProductName, UnitPrice, Discount, Quantity, Tax, TaxC, PriceBase) VALUES (" & id & ", 1, N'a', 12.1, 0, 2, 0.21, 4.2, 20)")
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, ProductName, UnitPrice, Discount, Quantity, Tax, TaxC, PriceBase) VALUES (" & id & ", 1, N'b', 11, 0, 1, 0.1, 1, 10)")
        Using f As New FormTaxTotal With {.date1 = Today.AddDays(-800), .date2 = Today.AddDays(-800)}
            f.Show()
            Dim t = CType(f.DataGridView税率统计.DataSource, DataTable)
            Dim byRate = t.Rows.Cast(Of DataRow)().ToDictionary(Function(r) Math.Round(CDbl(r("Tax")), 2), Function(r) r)
            Assert.Equal(2, byRate.Count)
            Assert.Equal(24.2, CDbl(byRate(0.21)("Subtotal")), 2)
            Assert.Equal(4.2, CDbl(byRate(0.21)("TaxTotal")), 2)
            Assert.Equal(20.0, CDbl(byRate(0.21)("Basetotal")), 2)
            Assert.Equal(1.0, CDbl(byRate(0.1)("TaxTotal")), 2)
        End Using
    End Sub
End Class
