' Lists products whose stock needs attention in a grid and a local report. CheckBoxSuppliers
' decides both the RDLC file under AppPath and which table adapter query fills
' JalvitiaDataSet.ProductsRemote. The same query-and-report sequence runs on load, when
' CheckBoxSuppliers changes, and after a product is edited from the context menu. Grid column 7 is
' computed as column 6 minus column 4, or minus column 5 when CheckBox1 is checked. Button1 copies
' each row's UserCode and Column1 into the shared PidI, PidC and PidCount before showing
' FormPurchase.
Imports System.Drawing.Printing
Imports DORVOLIO.vb

Namespace tienda_Sql
Public Class FormStockAlert
    ''' <summary>
    ''' Set to True only after the context-menu handler refills the grid; no shown method reads it.
    ''' </summary>
    Dim loadok As Boolean = False
    Private Sub FormStockAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' DoEvents lets FormLoading paint before the fill blocks the UI thread; the cursor and
        ' FormLoading are restored at the end of the method.
        FormLoading.Show()
        Application.DoEvents()
        Cursor = Cursors.WaitCursor

        ' CheckedChanged fires only on a change, so the columns are synced to CheckBox1's starting
        ' state here.
        ProductsDataGridView.Columns("Column2").Visible = CheckBox1.Checked
        ProductsDataGridView.Columns("Column3").Visible = CheckBox1.Checked

        '如果勾选，那么启用按照供应商附表的单据。
        If CheckBoxSuppliers.Checked Then
            ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert2.rdlc"
            ProductsDataGridView.Columns("ProductName4").Visible = True
            Try
                ' A failing FillByStockPP is swallowed and the table keeps whatever it held, while
                ' FillByStockAlert in the other branch is not wrapped.
                Me.ProductsRemoteTableAdapter.FillByStockPP(Me.JalvitiaDataSet.ProductsRemote)
            Catch ex As Exception
            End Try

        Else
            ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert1.rdlc"
            Me.ProductsRemoteTableAdapter.FillByStockAlert(Me.JalvitiaDataSet.ProductsRemote)
        End If

        ReportViewer1.RefreshReport()

        Cursor = Cursors.Default
        FormLoading.Close()
    End Sub

    Private Sub ButtonIMP_Click(sender As Object, e As EventArgs) Handles ButtonIMP.Click
        ReportViewer1.Visible = Not ReportViewer1.Visible
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' CheckBox1 picks one of two captions for TextBox1 and shows or hides the same two
            ' columns as at load.
            TextBox1.Text = "盘库表格"
        Else
            TextBox1.Text = "订货表格"
        End If
        ProductsDataGridView.Columns("Column2").Visible = CheckBox1.Checked
        ProductsDataGridView.Columns("Column3").Visible = CheckBox1.Checked
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Dim i As Integer
        ' Example: column 6 = 10 and column 4 = 3 give column 7 = 7; with CheckBox1 checked and
        ' column 5 = 8 the result is 2. A row whose cells can't convert to Double, such as DBNull,
        ' throws and is skipped, keeping its old column 7.
        For i = 0 To ProductsDataGridView.RowCount - 1
            Try
                Dim C1 As Double = ProductsDataGridView.Item(6, i).Value
                Dim C2 As Double = ProductsDataGridView.Item(4, i).Value

                If CheckBox1.Checked = True Then
                    C2 = ProductsDataGridView.Item(5, i).Value
                End If

                ProductsDataGridView.Item(7, i).Value = C1 - C2

            Catch ex As Exception

            End Try
        Next

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSuppliers.CheckedChanged

        FormLoading.Show()
        Application.DoEvents()
        Cursor = Cursors.WaitCursor

        Try
            If CheckBoxSuppliers.Checked Then
                ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert2.rdlc"
                ProductsDataGridView.Columns("ProductName4").Visible = True
                Try
                    Me.ProductsRemoteTableAdapter.FillByStockPP(Me.JalvitiaDataSet.ProductsRemote)
                Catch ex As Exception

                End Try

            Else
                ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert1.rdlc"
                ' Unlike the load handler, this branch also hides ProductName4, so switching back
                ' restores the narrower grid.
                ProductsDataGridView.Columns("ProductName4").Visible = False
                Me.ProductsRemoteTableAdapter.FillByStockAlert(Me.JalvitiaDataSet.ProductsRemote)
            End If
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try

        ReportViewer1.RefreshReport()

        Cursor = Cursors.Default
        FormLoading.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both arrays are sized to the row count, so PidCount ends equal to RowCount; with no rows
        ' they are empty and the loop doesn't run.
        ReDim PidI(ProductsDataGridView.RowCount - 1)
        ReDim PidC(ProductsDataGridView.RowCount - 1)
        PidCount = 0
        For i = 0 To ProductsDataGridView.RowCount - 1
            PidI(PidCount) = CStr(ProductsDataGridView.Rows(i).Cells("UserCode").Value)
            PidC(PidCount) = CDbl(ProductsDataGridView.Rows(i).Cells("Column1").Value)
            PidCount = PidCount + 1
        Next

        FormPurchase.Show()
    End Sub

    Private Sub 查看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看详细资料ToolStripMenuItem.Click
        ' Without the purchase-price permission the user gets a message, in Spanish when the
        ' language setting is es-ES and in Chinese otherwise, and nothing is opened.
        If Not AuthoritysOld.Purchase_PricePurchase Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Prohibido！", vbInformation, "Control")
            Else
                MsgBox("你没有权限操作本菜单！", vbInformation, "权限控制")
            End If
            Exit Sub
        End If


        Try
            Dim ProductId As String = ProductsDataGridView?.Rows(ProductsDataGridView.CurrentCell?.RowIndex).Cells("UserCode")?.Value?.ToString()
            商品编辑(ProductId, Nothing, Nothing, False)
            ' After the edit, the query matching the current CheckBoxSuppliers state reruns so the
            ' grid shows the edited values, and column 7 is then recomputed as in CheckBox2's
            ' handler; the outer Try swallows any failure in the lookup, edit or refill.
            If CheckBoxSuppliers.Checked Then
                ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert2.rdlc"
                ProductsDataGridView.Columns("ProductName4").Visible = True
                Try
                    Me.ProductsRemoteTableAdapter.FillByStockPP(Me.JalvitiaDataSet.ProductsRemote)
                Catch ex As Exception

                End Try

            Else
                ReportViewer1.LocalReport.ReportPath = AppPath & "\Product\StockAlert\ReportStockAlert1.rdlc"
                Me.ProductsRemoteTableAdapter.FillByStockAlert(Me.JalvitiaDataSet.ProductsRemote)
            End If
            loadok = True

            For i = 0 To ProductsDataGridView.RowCount - 1
                Try
                    Dim C1 As Double = ProductsDataGridView.Item(6, i).Value
                    Dim C2 As Double = ProductsDataGridView.Item(4, i).Value

                    If CheckBox1.Checked = True Then
                        C2 = ProductsDataGridView.Item(5, i).Value
                    End If

                    ProductsDataGridView.Item(7, i).Value = C1 - C2

                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 采购计划表个ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 采购计划表个ToolStripMenuItem.Click
        ' FormStockAlert2 opens only when the PurchaseplanFromOrders setting is on; otherwise a
        ' message is shown instead.
        If My.Settings.PurchaseplanFromOrders Then
            FormStockAlert2.Show()
        Else
            MsgBox("进入【设置】，【库存】开通本功能")
        End If
    End Sub
End Class
End Namespace
