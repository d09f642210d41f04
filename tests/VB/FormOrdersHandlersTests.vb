Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' 027 FormOrders: a handler and the exports of its menus on the sale screen that
' FormOrdersTests drives.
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

    ' ToolStripDropDownButton1 > 输出销售到 asks for the format (输出文本文件) and the file, and writes the ticket's lines,
    ' its total and its customer's text there ("" for MsgBoxDS's Boolean CheckBoxVisible ended it before it asked).
    <Fact>
    Public Sub 输出销售到_writes_the_tickets_lines_total_and_customer_to_a_text_file()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        在销售界面(Sub(sale, cnn)
                   两行有客户(sale, cnn)
                   sale.输出销售到ToolStripMenuItem.PerformClick()

                   Dim text = IO.File.ReadAllText(file)
                   IO.File.Delete(file)
                   Assert.StartsWith("A1" & vbTab & "3" & vbTab & "A1" & vbTab & "Piña" & vbTab, text)
                   Assert.Contains(vbLf & "A2" & vbTab & "2" & vbTab & "A2" & vbTab & "Pan" & vbTab, text)
                   Assert.Contains("合计:" & sale.SubtotalLabel1.Text & vbCrLf & "公司名称:  默认客户", text)
                   Assert.Contains("联系人 :  ANA PEREZ", text)
                   ' The open ticket was saved before the export, which showed its progress on the sale's echo line.
                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Assert.Equal(2, CInt(New SqlCommand("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                   Assert.Equal(Val(sale.SubtotalLabel1.Text), Val(Convert.ToString(New SqlCommand("SELECT SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar())))
                   Assert.StartsWith("导出:处理总记录", sale.LabelMSG.Text)
               End Sub, 答输出(file))
    End Sub

    ' 打印推销员折扣单 saves an open ticket before it reads its stored salesperson discount, and leaves a paid one as it
    ' is stored (nothing listened to the 保存主单 that the sale's 客制化功能 raises).
    <Fact>
    Public Sub 打印推销员折扣单_saves_an_open_ticket_and_not_a_paid_one()
        在销售界面(Sub(sale, cnn)
                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Dim 存 = Function() Val(Convert.ToString(New SqlCommand("SELECT SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                   sale.打印推销员折扣单ToolStripMenuItem.PerformClick()
                   Assert.Equal(7.5, 存())
                   Assert.Equal(1, CInt(New SqlCommand("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteScalar()))

                   sale.ToolStripButtonToPay.PerformClick()
                   Call New SqlCommand("UPDATE Orders SET SubTotal = 1 WHERE OrderID = " & oid, cnn).ExecuteNonQuery()
                   sale.打印推销员折扣单ToolStripMenuItem.PerformClick()
                   Assert.Equal(1.0, 存())
               End Sub)
    End Sub

    ' 单据类型 > Menu打印输出 > 传送至上级主机 with the head office (uplevelServer, RemotePort) on this stand-in stores the
    ' ticket with its customer's text in ExtOrders, and FormClienteInfo, which makes that text, is gone after it and after
    ' 输出销售到, whose file gets the customer's text again (Mono refused its close over the empty 默认折扣, so it stayed up and
    ' its next Show ran no Load: the text was the customer's number); the program's upgrade made ExtOrders with its ID only.
    <Fact>
    Public Sub 传送至上级主机_then_输出销售到_carry_the_customers_text_and_leave_no_FormClienteInfo()
        Dim s = Global.My.MySettings.Default
        Dim server = s.uplevelServer, port = s.RemotePort
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Try
            s.uplevelServer = "127.0.0.1"
            s.RemotePort = _tienda.Server.Port
            在销售界面(Sub(sale, cnn)
                       两行有客户(sale, cnn)
                       sale.传送至上级主机ToolStripMenuItem.PerformClick()
                       Application.DoEvents()
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of FormClienteInfo)(), Function(f) f.Visible)
                       Using r = New SqlCommand("SELECT ExtOrderTxt, ClientPhone, ClientInfo FROM ExtOrders", cnn).ExecuteReader()
                           Assert.True(r.Read())
                           Assert.Contains(vbLf & "A2" & vbTab & "2" & vbTab & "A2" & vbTab & "Pan" & vbTab, r.GetString(0))
                           Assert.Equal("600111222", r.GetString(1))
                           Assert.Contains("联系人 :  ANA PEREZ", r.GetString(2))
                       End Using

                       sale.输出销售到ToolStripMenuItem.PerformClick()
                       Application.DoEvents()
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of FormClienteInfo)(), Function(f) f.Visible)
                       Assert.Contains("联系人 :  ANA PEREZ", IO.File.ReadAllText(file))
                       IO.File.Delete(file)
                   End Sub, 答输出(file))
        Finally
            s.uplevelServer = server
            s.RemotePort = port
            s.Save()
        End Try
    End Sub

    ' 传送至上级主机 under a comma culture (es-ES): the ticket's fractional total and the date reach ExtOrders as SQL reads them.
    <Fact>
    Public Sub 传送至上级主机_stores_a_fractional_total_under_a_comma_culture()
        Dim s = Global.My.MySettings.Default
        Dim server = s.uplevelServer, port = s.RemotePort
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            s.uplevelServer = "127.0.0.1"
            s.RemotePort = _tienda.Server.Port
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
            在销售界面(Sub(sale, cnn)
                       两行有客户(sale, cnn)
                       ' The ticket's total (3 × 2.50 + 2 × 1.20) as the sale recomputes it on a click of CheckBoxFac and back.
                       sale.CheckBoxFac.Checked = Not sale.CheckBoxFac.Checked
                       sale.CheckBoxFac.Checked = Not sale.CheckBoxFac.Checked
                       Assert.Equal(9.9D, CDec(sale.SubtotalLabel1.Text))
                       Dim n = CInt(New SqlCommand("SELECT COUNT(*) FROM ExtOrders", cnn).ExecuteScalar())
                       sale.传送至上级主机ToolStripMenuItem.PerformClick()
                       Application.DoEvents()
                       Assert.Equal(n + 1, CInt(New SqlCommand("SELECT COUNT(*) FROM ExtOrders", cnn).ExecuteScalar()))
                       Assert.Equal(9.9D, CDec(New SqlCommand("SELECT TOP 1 Total FROM ExtOrders ORDER BY ID DESC", cnn).ExecuteScalar()))
                   End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            s.uplevelServer = server
            s.RemotePort = port
            s.Save()
        End Try
    End Sub

    ''' <summary>A second line, 2 × Pan at 1.20, under the ticket's Piña, with the grid's new row below them as the sale shows it;
    ''' the ticket's customer (默认客户) gets a contact and a phone.</summary>
    Private Sub 两行有客户(sale As FormOrders, cnn As SqlConnection)
        Dim line = sale.JalvitiaDataSet.Order_Details.NewRow()
        line("ProductID") = _tienda.ProductID
        line("UserCode") = "A2"
        line("ProductName") = "Pan"
        line("UnitPrice") = 1.2D
        line("Quantity") = 2D
        sale.JalvitiaDataSet.Order_Details.Rows.Add(line)
        sale.Order_DetailsDataGridView.AllowUserToAddRows = True
        Call New SqlCommand("UPDATE Customers SET ContactName = N'ANA PEREZ', Phone = N'600111222' WHERE CustomerID = " & CInt(sale.Label_CID.Text), cnn).ExecuteNonQuery()
    End Sub

    ''' <summary>Answers 输出销售到's format question with 输出文本文件, and its file dialog with file.</summary>
    Private Shared Function 答输出(file As String) As Func(Of Form, Boolean)
        Return Function(f)
                   If TypeOf f Is DialogBakup Then
                       CType(f, DialogBakup).OK_Button.PerformClick()
                   ElseIf TypeOf f.AcceptButton Is Button AndAlso f.Controls.OfType(Of ComboBox)().Any(Function(c) c.Text.EndsWith(".txt")) Then
                       f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".txt")).Text = file
                       f.AcceptButton.PerformClick()
                   Else
                       Return False
                   End If
                   Return True
               End Function
    End Function
End Class
