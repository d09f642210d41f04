Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's order screens (the simple ticket, the order list, the invoice series …), driven through
' their own code.
Public Class OrdersScreensTests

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
End Class
