Imports System.Data.SqlClient
Imports tienda_Sql

' 027 FormOrders: a handler of the owner's list ([M]) on the sale screen that FormOrdersTests drives.
Partial Public Class FormOrdersTests

    <Fact>
    Public Sub 对货_on_an_open_ticket_opens_the_goods_check_on_its_stored_lines()
        在销售界面(Sub(sale, cnn)
                   sale.对货ToolStripMenuItem.PerformClick()

                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Dim check = Global.My.MyProject.Forms.OrdersCheckQty
                   Assert.True(check.Visible)
                   Assert.Equal(oid, check.OrderID)
                   Assert.Equal(1, check.DataGridView1.Rows.Count)
                   Assert.Equal("A1", check.DataGridView1.Rows(0).Cells("UserCode").Value)
                   check.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub 关联文件_on_an_open_ticket_lists_the_files_kept_with_it()
        在销售界面(Sub(sale, cnn)
                   Dim oid = sale.OrderIDTextBox.Text
                   Dim dir = IO.Path.Combine(Application.StartupPath, "OrderFiles", oid)
                   IO.Directory.CreateDirectory(dir)
                   IO.File.WriteAllText(IO.Path.Combine(dir, "albaran.txt"), "x")
                   Try
                       sale.关联文件ToolStripMenuItem.PerformClick()

                       Dim files = Global.My.MyProject.Forms.FormOrderFiles
                       Assert.True(files.Visible)
                       Assert.Equal(oid, files.OrderID)
                       Assert.Equal({"albaran.txt"}, files.ListBox1.Items.Cast(Of String)().ToArray())
                       files.Close()
                   Finally
                       IO.Directory.Delete(dir, True)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub 设置为不打折商品_marks_the_line_out_of_the_discounts_with_no_discount()
        在销售界面(Sub(sale, cnn)
                   Dim g = sale.Order_DetailsDataGridView
                   g.CurrentCell = g(g.Columns("UserCode_Orders").Index, 0)
                   g.Rows(0).Cells("Discount_Orders").Value = 10
                   sale.Menu设置为不打折商品.PerformClick()
                   sale.保存单据ToolStripMenuItem.PerformClick()

                   Dim 标记 = Global.My.MySettings.Default.ProductCanNotDto
                   Using r = New SqlCommand("SELECT ProductName, Discount FROM [Order Details] WHERE OrderID = " & CInt(sale.OrderIDTextBox.Text), cnn).ExecuteReader()
                       Assert.True(r.Read())
                       Assert.Equal(标记 & "Piña", r.GetString(0))
                       Assert.Equal(0D, Convert.ToDecimal(r(1)))
                   End Using
               End Sub)
    End Sub
End Class
