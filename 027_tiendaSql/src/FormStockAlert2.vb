' Fills two purchase-plan tables of a typed dataset when the form loads and again from a refresh
' menu item, and exports the products grid to Excel under a file name chosen by the language
' setting.
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormStockAlert2
    Private Sub FormStockAlert2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Me.PurchaseplanTableAdapter.Fill(Me.JalvitiaDataSet.Purchaseplan)
        Me.PurchaseplanFromOrders1TableAdapter.Fill(Me.JalvitiaDataSet.PurchaseplanFromOrders1)

    End Sub

    Private Sub 导出ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出ExcelToolStripMenuItem.Click
        ' Only the exact value "es-ES" gets the Spanish name; any other setting gets the Chinese
        ' one. Appending Now stamps the name with the current date and time.
        If My.Settings.Language = "es-ES" Then
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.ProductsDataGridView, "plan-de-compra " & Now, 1, False, False, False, False, "", Nothing)
        Else
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.ProductsDataGridView, "采购计划- " & Now, 1, False, False, False, False, "", Nothing)
        End If
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        ' These two fills repeat the ones in Load, so changes there should be kept in step here.
        Me.PurchaseplanTableAdapter.Fill(Me.JalvitiaDataSet.Purchaseplan)
        Me.PurchaseplanFromOrders1TableAdapter.Fill(Me.JalvitiaDataSet.PurchaseplanFromOrders1)
    End Sub
End Class
End Namespace
