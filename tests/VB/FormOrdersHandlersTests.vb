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
End Class
