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
            Assert.Equal({"hoy pagado", "hoy"}, list.JalvitiaDataSet.Orders.Select(Function(r) r("Remark").ToString()).ToArray())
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
            Dim order = f.JalvitiaDataSet.Orders.NewOrdersRow()
            f.JalvitiaDataSet.Orders.AddOrdersRow(order)
            Dim line = f.JalvitiaDataSet.Order_Details.NewOrder_DetailsRow()
            line.OrderID = order.OrderID
            For Each c As DataColumn In line.Table.Columns
                If Not c.AllowDBNull AndAlso line.IsNull(c) Then line(c) = If(c.DataType Is GetType(String), CObj(""), CObj(0))
            Next
            line("UnitPrice") = 50
            line("Quantity") = 2
            line("Discount") = 0
            line("Tax") = 0.21
            f.JalvitiaDataSet.Order_Details.AddOrder_DetailsRow(line)
            ' Mono's BindingSource drops the relation its designer gives before the data source: given again.
            f.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders"
            f.Show()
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
End Class
