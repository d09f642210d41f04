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

    ''' <summary>The keys its buttons name: F2 products, F12 checkout.</summary>
    Private Sub FormOrdersSimple_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ToolStripButtonMenu.PerformClick()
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
