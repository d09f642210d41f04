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
