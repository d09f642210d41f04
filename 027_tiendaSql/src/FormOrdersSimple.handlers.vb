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
Partial Class FormOrdersSimple

    ' The handlers of this form, as its other version FormOrders_Style2 has them.

    ''' <summary>商品F2: the product list; the product picked there goes on the ticket (TimerUserCodeFromProduct).</summary>
    Private Sub ToolStripButtonMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonMenu.Click
        FormProduct.Orders_Format = "FormOrdersSimple"
        FormProduct.ShowDialog()
        FormProduct.Close()
    End Sub

    ''' <summary>
    ''' 结账F12: the ticket is saved and its payment taken (FormPay); paid, the sale's checkout
    ''' stores it as checked out with its total and stock and prints it, and a new ticket starts.
    ''' </summary>
    Private Sub ToolStripButtonPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonPrint.Click
        保存单据()
        Using pago As New FormPay
            pago.TextBoxTTOTAL.Text = SubtotalLabel1.Text
            pago.TextBoxPay.Text = SubtotalLabel1.Text
            pago.CheckBoxFac.Checked = CheckBoxFac.Checked
            If pago.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            结账(Convert.ToInt32(OrderIDTextBox.Text), pago)
        End Using
        打开单据(ClassOrders.NewOrder("", "服务中", "", Nothing))
    End Sub

    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        保存单据()
    End Sub

    ''' <summary>挂单: the ticket is saved as it is and a new one starts.</summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        保存单据()
        打开单据(ClassOrders.NewOrder("", "服务中", "", Nothing))
    End Sub

    ''' <summary>
    ''' 调单: the ticket is saved and the one whose number is typed opens; none typed (or none such)
    ''' opens the order list.
    ''' </summary>
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadToolStripMenuItem.Click
        保存单据()
        Dim id As Integer
        If Integer.TryParse(InputBox(If(My.Settings.Language = "es-ES", "entre codico de venta", "请输入流水号"), "POS"), id) AndAlso id > 0 AndAlso Not ClassOrders.IsLockOrder(id) AndAlso OrdersTableAdapter.FillByOrderID(New jalvitiaDataSet.OrdersDataTable, id) > 0 Then
            打开单据(id)
        Else
            FormOrdersList.Show()
        End If
    End Sub

    ''' <summary>销单: an open ticket is cancelled (saved as 被注销) and a new one starts.</summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearToolStripMenuItem.Click
        If StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then Exit Sub
        JalvitiaDataSet.Orders(0).Status = StatusComboBox.Items(DORVOLIO.Enums.销售单状态_销售窗体.被注销)
        保存单据()
        打开单据(ClassOrders.NewOrder("", "服务中", "", Nothing))
    End Sub

    ''' <summary>复位ESC: the ticket as it was last saved, the lines typed since dropped.</summary>
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        打开单据(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    ''' <summary>客户F1: another customer for the open ticket, chosen in the customer list.</summary>
    Private Sub ToolStripButtonClient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonClient.Click
        If Order_DetailsDataGridView.ReadOnly Then Exit Sub
        If FormCustomer.ShowDialog = DialogResult.Yes AndAlso Convert.ToDecimal(FormCustomer.id_from_Customer_list) <> 0 Then
            JalvitiaDataSet.Orders(0).CustomerID = FormCustomer.id_from_Customer_list
            CustomerIDLabel1.Text = FormCustomer.id_from_Customer_list
        End If
        FormCustomer.Dispose()
    End Sub

    ''' <summary>
    ''' 编辑F10: a checked-out ticket opens for edit through the sale's own edit (FormOrders, which
    ''' takes its stock and the customer's total back and stores it open) and shows here again.
    ''' </summary>
    Private Sub ToolStripButtonEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonEdit.Click
        If Not Order_DetailsDataGridView.ReadOnly Then Exit Sub
        Dim id As Integer = Convert.ToInt32(OrderIDTextBox.Text)
        OrdersOldFinOrders.打开单据(id)
        FormOrders.ToolStripButtonEdit.PerformClick()
        FormOrders.Close()
        打开单据(id)
    End Sub

    ''' <summary>钱箱F11: opens the cash drawer; any error is ignored.</summary>
    Private Sub ToolStripButtonCash_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonCash.Click
        Try
            FormTicketHead.Open_CashDrawer()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The keys its buttons name: F1 customer, F2 products, F10 edit, F11 cash drawer, F12 checkout, Esc reset.</summary>
    Private Sub FormOrdersSimple_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                ToolStripButtonClient.PerformClick()
            Case Keys.F2
                ToolStripButtonMenu.PerformClick()
            Case Keys.F10
                ToolStripButtonEdit.PerformClick()
            Case Keys.F11
                ToolStripButtonCash.PerformClick()
            Case Keys.Escape
                ToolStripButton1.PerformClick()
            Case Keys.F12
                If ToolStripButtonPrint.Enabled Then ToolStripButtonPrint.PerformClick()
        End Select
    End Sub

    Private Sub FormOrdersSimple_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's validation of the children refuses the close while a box bound to an amount of the
        ' order that is NULL shows no text (as FormOrders).
        e.Cancel = False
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

End Class
End Namespace
