Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Text
Imports System
Imports AxOposPOSPrinter_1_9_Lib
Imports AxOposCashDrawer_1_9_Lib
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Devices

Namespace tienda_Sql
Partial Class FormOrders

    ' The handlers of this form, as its other version FormOrders_Style2 has them.

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SaveToolStripMenuItem.PerformClick()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' Only status 0 orders can be held; the typed note is appended to any existing remark.
        If StatusComboBox.SelectedIndex = 0 Then
            TextBoxRemark.Visible = True
            TextBoxRemark.Text = TextBoxRemark.Text & InputBox("请输入记号或者客户名字以方便调单。如不需要，直接按Intro即可。", "挂单操作")
            OrdersBindingNavigatorSaveItem.PerformClick()
            Dim sms As MsgBoxResult = MsgBox("建立新单据吗?", MsgBoxStyle.YesNo, "销售")
            If sms = MsgBoxResult.Yes Then
                Me.BindingNavigatorAddNewItem.PerformClick()
            End If
        End If
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick

    End Sub

    Private Sub ProductsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles ProductsDataGridView.CellFormatting
        If e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index OrElse e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index Then
            Try
                ' Stock at or below the reorder level turns pink; empty cells make the comparison
                ' throw and are left unstyled.
                If ProductsDataGridView.Rows(e.RowIndex).Cells("ReorderLevel").Value >= ProductsDataGridView.Rows(e.RowIndex).Cells("UnitsInStock").Value Then

                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Pink
                    e.CellStyle.SelectionForeColor = Color.Black

                End If
            Catch
            End Try
        End If
    End Sub

    Private Sub 备注ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 备注ToolStripMenuItem.Click
        TextBoxRemark.Visible = Not TextBoxRemark.Visible
        TextBoxRemark.Focus()
    End Sub

    Private Sub 使用价格2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 使用价格2ToolStripMenuItem.Click
        使用价格2ToolStripMenuItem.Checked = Not 使用价格2ToolStripMenuItem.Checked
    End Sub

    Private Sub FacturaIDTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FacturaIDTextBox.TextChanged

    End Sub

    Private Sub ToolStripButtonDiscunt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonDiscunt.Click
        If My.Settings.DtoOneTicket Then
            Try
                Dim dto As Integer
                If My.Settings.Language = "es-ES" Then
                    ' Non-numeric input makes the conversion throw and shows the range message;
                    ' decimal input is rounded to an integer.
                    dto = InputBox("Entre discuento %", "discuento%", "0")
                Else
                    dto = InputBox("请输入折扣%", "折扣%", "0")
                End If

                ' RowCount - 2 leaves out the grid's last row, which is the new-row placeholder.
                For x As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
                    Order_DetailsDataGridView.Rows(x).Cells("Discount_Orders").Value = dto
                Next
            Catch ex As Exception
                If My.Settings.Language = "es-ES" Then
                    MsgBox("Error!(0 a 100).")
                Else
                    MsgBox("错误，只能输入整数 0-100")
                End If

            End Try

            Exit Sub
        End If
        If My.Settings.Language = "es-ES" Then
            MsgBox("Discuento Esta Prohibido!")
        Else
            MsgBox("整但折扣功能被管理员禁用")
        End If

    End Sub

    ''' <summary>
    ''' Opens the cash drawer and returns the cursor to the first column of the last row. Any error
    ''' is ignored.
    ''' </summary>
    Private Sub ToolStripButtonCash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonCash.Click
        Try
            FormTicketHead.Open_CashDrawer()
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the ticket: the header first (a new order gets its OrderID there), then its lines under
    ''' that ID.
    ''' </summary>
    Private Sub OrdersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ORM_保存主单SaveSqlOrders()
        If IsNumeric(OrderIDTextBox.Text) Then ORM_保存详单(CInt(OrderIDTextBox.Text))
    End Sub

End Class
End Namespace
