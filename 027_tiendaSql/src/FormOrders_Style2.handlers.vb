Imports System.Drawing.Printing
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Class FormOrders_Style2

    ' The handlers of this form's menus and controls, as its newer version FormOrders has them.

    Private Sub 组装单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 组装单ToolStripMenuItem.Click
        FormDensenPC.Show()
    End Sub

    Private Sub 输入成品条码BToolStripMenuItem_Click(s As Object, e As EventArgs) Handles 输入条码BToolStripMenuItem.Click
        输入成品条码(s, e)
    End Sub

    ''' <summary>
    ''' The finished-goods barcode of the current line: picked from the product's unsold ones
    ''' (PuchaseInputPreBarcode), else typed and added to the line's barcodes (comma-separated).
    ''' </summary>
    Private Sub 输入成品条码(sender As Object, e As EventArgs)
        Dim row = Order_DetailsDataGridView.CurrentRow
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub
        If My.Settings.PuchaseInputPreBarcode Then
            FormPreBarcodeSelect.TextBox1.Text = Convert.ToString(row.Cells("ProductID_Orders").Value)
            FormPreBarcodeSelect.FindByPID()
            FormPreBarcodeSelect.ShowDialog()
            FormPreBarcodeSelect.Dispose()
            Dim 静态 = 销售静态变量.Create()
            If 静态.BarcodeFinished.Length > 0 Then row.Cells("BarCode_Orders").Value = 静态.BarcodeFinished
            静态.BarcodeFinished = ""
        Else
            Dim BarCode As String = InputBox(If(My.Settings.Language = "es-ES", "Código de barra", "条码"), If(My.Settings.Language = "es-ES", "Código de barras", "条码管理"))
            If BarCode <> "" Then
                Dim 原 = Convert.ToString(row.Cells("BarCode_Orders").Value)
                row.Cells("BarCode_Orders").Value = If(原.Length > 0, 原 & "," & BarCode, BarCode)
            End If
        End If
    End Sub

    Private Sub LabelMSG_Click(sender As Object, e As EventArgs) Handles LabelMSG.Click
        屏幕回显信息("", True, "")
    End Sub

    ''' <summary>The message on screen (LabelMSG): reset replaces the text (empty hides it), else msg is added.</summary>
    Private Sub 屏幕回显信息(msg As String, reset As Boolean, Optional 附加 As String = "")
        Dim t = msg & 附加
        LabelMSG.Text = If(reset OrElse LabelMSG.Text.Length = 0, t, LabelMSG.Text & vbNewLine & t)
        LabelMSG.Visible = LabelMSG.Text.Length > 0
    End Sub

    ''' <summary>The line menu opens on a line that holds a product only.</summary>
    Private Sub ContextMenuStripProduct_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripProduct.Opening
        Dim row = Order_DetailsDataGridView.CurrentRow
        e.Cancel = row Is Nothing OrElse row.IsNewRow
        If Not e.Cancel Then 察看详细资料ToolStripMenuItem.Enabled = Convert.ToString(row.Cells("UserCode_Orders").Value).Length > 0
    End Sub

    ''' <summary>Deletes the current line and sums the order again.</summary>
    Private Sub 删除ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 删除ToolStripMenuItem1.Click
        If Order_DetailsDataGridView.CurrentRow Is Nothing OrElse Order_DetailsDataGridView.CurrentRow.IsNewRow Then Exit Sub
        ' The line leaves the lines' list, which the grid follows (Mono's Rows.Remove took out the grid's row alone); the
        ' current cell is let go first, or Mono's grid would move it into its new row and take that row amid the removal.
        Dim item = Order_DetailsDataGridView.CurrentRow.DataBoundItem
        Order_DetailsDataGridView.CurrentCell = Nothing
        Order_DetailsBindingSource.Remove(item)
        Orders_Ptotal()
        tax_Ptotal()
    End Sub

    ''' <summary>Opens the current line's product.</summary>
    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        Dim row = Order_DetailsDataGridView.CurrentRow
        If row Is Nothing Then Exit Sub
        商品编辑(Convert.ToString(row.Cells("UserCode_Orders").Value), Nothing, Nothing, False)
    End Sub

    Private Sub 以下产品不显示价格ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 以下产品不显示价格ToolStripMenuItem.Click
        以下产品不显示价格ToolStripMenuItem.Checked = Not 以下产品不显示价格ToolStripMenuItem.Checked
    End Sub

    ''' <summary>The ticket shows the barcode (setting OrderUseBarCode).</summary>
    Private Sub 出票使用条形码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 出票使用条形码ToolStripMenuItem.Click
        出票使用条形码ToolStripMenuItem.Checked = Not 出票使用条形码ToolStripMenuItem.Checked
        My.Settings.OrderUseBarCode = 出票使用条形码ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>Tickets are shown instead of printed (setting PRINT_PREVIEW).</summary>
    Private Sub 打印预览ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印预览ToolStripMenuItem.Click
        打印预览ToolStripMenuItem.Checked = Not 打印预览ToolStripMenuItem.Checked
        My.Settings.PRINT_PREVIEW = 打印预览ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 显示条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示条码ToolStripMenuItem.Click
        Order_DetailsDataGridView.Columns("BarCode_Orders").Visible = Not Order_DetailsDataGridView.Columns("BarCode_Orders").Visible
    End Sub

    ''' <summary>The codes of the product pad (FormDensenPC.Pids 1 to 18) as new lines of the order.</summary>
    Private Sub 获取订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 获取订单ToolStripMenuItem.Click
        orderByDenssen1 = True
        For a = 1 To 18
            Dim code = FormDensenPC.Pids(a)
            If code Is Nothing Then Continue For
            code = code.Trim(ControlChars.Cr, ControlChars.Lf, ControlChars.Tab, " "c)
            If code.Length = 0 Then Continue For
            Try
                Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView("UserCode_Orders", Order_DetailsDataGridView.RowCount - 1)
                Order_DetailsDataGridView.BeginEdit(False)
                Order_DetailsDataGridView.CurrentCell.Value = code
                Order_DetailsDataGridView.EndEdit()
                Validate()
            Catch ex As Exception
            End Try
        Next
        orderByDenssen1 = False
        Orders_Ptotal()
        tax_Ptotal()
        Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>Prints the ticket again (Chinese ticket with TicketChn).</summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If My.Settings.TicketChn Then
            PrnDayChn()
        Else
            PrnDay()
        End If
    End Sub

    ''' <summary>The user's password (FormChgPW), as FormOrders' lock button.</summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim nFormChgPW As FormChgPW = App.serviceProvider.GetRequiredService(Of FormChgPW)
        nFormChgPW.ShowDialog()
        nFormChgPW.Dispose()
    End Sub

    ''' <summary>The attach tax (4% of the base shown) follows the base while it is on.</summary>
    Private Sub TextBoxBase_TextChanged(sender As Object, e As EventArgs) Handles TextBoxBase.TextChanged
        If Not CheckBoxAttachTax.Checked OrElse Not IsNumeric(TextBoxBase.Text) Then Exit Sub
        TextBoxAttachTax.Text = FormatNumber_BuyDiamelBits(CDbl(TextBoxBase.Text) * 单据合计处理.附加税率)
    End Sub

    ''' <summary>The ticket (prn_string under its head prn_string_head), as FormOrders prints it.</summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        With PrintDocument1.DefaultPageSettings.Margins
            .Left = 0 : .Right = 0 : .Top = 0 : .Bottom = 0
        End With
        Dim rect As New RectangleF(0, 0, 284, 0)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        Dim head = If(prn_string_head, "")
        Using headFont As New Font("Arial Black", 12)
            e.Graphics.DrawString(head & vbCrLf, headFont, Brushes.Black, rect, format)
        End Using
        Dim 空行 = If(head.Length > 18, vbCrLf & vbCrLf & vbCrLf & vbCrLf, vbCrLf & vbCrLf)
        Try
            Using bodyFont As New Font(My.Settings.ChnTicketDefaultFont, Convert.ToSingle(My.Settings.CookFontSize))
                e.Graphics.DrawString(空行 & prn_string & vbCrLf & vbCrLf, bodyFont, Brushes.Black, rect, format)
            End Using
        Catch ex As Exception
            Using fallbackFont As New Font("Chinese2312_2x1", 9)
                e.Graphics.DrawString(prn_string, fallbackFont, Brushes.Black, rect, format)
            End Using
        End Try
    End Sub

End Class
End Namespace
