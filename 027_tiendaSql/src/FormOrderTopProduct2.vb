' A Windows Forms screen that shows two product summary grids, one on the order side and one on
' the purchase side, both filled from a shared typed dataset. Each summary grid has a detail grid
' that opens and closes on double-click and reloads on single click for the chosen product. A text
' box filters both summaries at once. Two toolbar actions walk every summary row and write new
' stock figures to the products table. Each adapter call sits in its own Try, so one failed query
' shows a message box without stopping the next.
Namespace tienda_Sql
Public Class FormOrderTopProduct2

    ''' <summary>
    ''' Overloads the inherited Validate, so the save handler's Me.Validate() runs this version and
    ''' returns what ValidateActiveControl reports for this form.
    ''' </summary>
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub FormOrderTopProduct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs the ToolStripButton3 handler, so the first view is Fill on the order summary and
        ' FillByNoSame on the purchase summary, the same as pressing that button.
        ToolStripButton3.PerformClick()
    End Sub
    Private Sub Order_Top_Products2DataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_Top_Products2DataGridView.CellClick
        ' Single clicks only refresh details while the detail grid is open, so clicking through
        ' the summary with details closed sends no query.
        If Order_DetailsDataGridView.Visible = False Then
            Exit Sub
        End If
        Try
            ' Reads ProductID from the clicked row's cell. A header click gives RowIndex -1, so
            ' the row lookup throws and the Catch shows the message.
            Order_DetailsTableAdapter.FillByProductID(JalvitiaDataSet.Order_Details, CInt(Order_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductID").Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Order_Top_Products2DataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_Top_Products2DataGridView.CellDoubleClick
        ' The toggle happens first, so the same double-click both opens the detail grid and loads
        ' it, or closes it and skips the query.
        Order_DetailsDataGridView.Visible = Not Order_DetailsDataGridView.Visible
        If Order_DetailsDataGridView.Visible = False Then
            Exit Sub
        End If
        Try
            Order_DetailsTableAdapter.FillByProductID(JalvitiaDataSet.Order_Details, CInt(Order_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductID").Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            ' Gives the alternate pairing to ToolStripButton3: FillBy for orders and plain Fill
            ' for purchases.
            Me.Order_Top_Products2TableAdapter.FillBy(Me.JalvitiaDataSet.Order_Top_Products2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Puchase_Top_Products2TableAdapter.Fill(Me.JalvitiaDataSet.Puchase_Top_Products2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            Me.Order_Top_Products2TableAdapter.Fill(Me.JalvitiaDataSet.Order_Top_Products2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Puchase_Top_Products2TableAdapter.FillByNoSame(Me.JalvitiaDataSet.Puchase_Top_Products2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxID.TextChanged
        ' CheckBox1 picks the NoSame query variants for both adapters. Both summaries are
        ' refetched on every keystroke.
        If CheckBox1.Checked = True Then
            ' The text is wrapped in % wildcards for a substring LIKE match, so typing "ab" sends
            ' "%ab%".
            Puchase_Top_Products2TableAdapter.FillByFindNoSame(JalvitiaDataSet.Puchase_Top_Products2, "%" & TextBoxID.Text & "%")
            Order_Top_Products2TableAdapter.FillByFindNoSame(JalvitiaDataSet.Order_Top_Products2, "%" & TextBoxID.Text & "%")
        Else
            Puchase_Top_Products2TableAdapter.FillBy(JalvitiaDataSet.Puchase_Top_Products2, "%" & TextBoxID.Text & "%")
            Order_Top_Products2TableAdapter.FillByFind(JalvitiaDataSet.Order_Top_Products2, "%" & TextBoxID.Text & "%")
        End If

    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellClick
        If Purchase_DetailsDataGridView.Visible = False Then
            Exit Sub
        End If
        Try
            Purchase_DetailsTableAdapter.FillByProductID(JalvitiaDataSet.Purchase_Details, CInt(Puchase_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductIDpu").Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellContentClick

    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellDoubleClick
        Purchase_DetailsDataGridView.Visible = Not Purchase_DetailsDataGridView.Visible
        If Purchase_DetailsDataGridView.Visible = False Then
            Exit Sub
        End If
        Try
            Purchase_DetailsTableAdapter.FillByProductID(JalvitiaDataSet.Purchase_Details, CInt(Puchase_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductIDpu").Value))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Although named ToolStripButton5_Click, this handler is wired to ToolStripButtonOrders.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonOrders.Click
        Try
            Dim Totals As Integer
            Dim unitsInstockNew As Integer
            Dim unitsOnorderNew As Integer
            Dim ProductsID As Integer
            ProgressBar1.Visible = True
            ' Maximum is the last row index, matching the final x of the loop, so the bar fills
            ' exactly on the last row.
            ProgressBar1.Maximum = Order_Top_Products2DataGridView.RowCount - 1
            For x As Integer = 0 To Order_Top_Products2DataGridView.RowCount - 1
                ' DoEvents lets the progress bar repaint between row updates on the UI thread.
                Application.DoEvents()
                Me.ProgressBar1.Value = x
                Totals = CInt(Order_Top_Products2DataGridView.Rows(x).Cells("QuantityTotal").Value)
                unitsOnorderNew = CInt(Order_Top_Products2DataGridView.Rows(x).Cells("UnitsOnOrder").Value)
                unitsInstockNew = CInt(Order_Top_Products2DataGridView.Rows(x).Cells("UnitsInStock").Value)
                ' Stock after orders is stock plus units on order minus the ordered total. For
                ' example, 10 in stock, 5 on order and 8 ordered gives 7.
                unitsInstockNew = unitsInstockNew + unitsOnorderNew - Totals
                ProductsID = CInt(Order_Top_Products2DataGridView.Rows(x).Cells("ProductID").Value)
                ' The ordered total is passed as the second argument alongside the new stock,
                ' keyed by ProductID.
                ProductsTableAdapter.UpdateQueryUnitsInStock(unitsInstockNew, Totals, ProductsID)
            Next
            ' This line is inside the Try, so the bar stays visible if any row throws.
            ProgressBar1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This line sits outside the Try, so the order summary is refetched even after a failed
        ' update and shows what was written.
        Me.Order_Top_Products2TableAdapter.Fill(Me.JalvitiaDataSet.Order_Top_Products2)
    End Sub

    Private Sub ToolStripButtonPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPurchase.Click
        Try
            Dim Totals As Integer
            Dim unitsInstockNew As Integer
            Dim unitsOnorderNew As Integer
            Dim ProductsID As Integer
            ProgressBar1.Visible = True
            ProgressBar1.Maximum = Puchase_Top_Products2DataGridView.RowCount - 1
            For x As Integer = 0 To Puchase_Top_Products2DataGridView.RowCount - 1
                Application.DoEvents()
                Me.ProgressBar1.Value = x
                Totals = CInt(Puchase_Top_Products2DataGridView.Rows(x).Cells("QuantityTotalpu").Value)
                unitsOnorderNew = CInt(Puchase_Top_Products2DataGridView.Rows(x).Cells("UnitsOnOrderpu").Value)
                unitsInstockNew = CInt(Puchase_Top_Products2DataGridView.Rows(x).Cells("UnitsInStockpu").Value)
                ' On the purchase side, the stock written is the purchased total minus units on
                ' order. For example, a total of 12 with 4 on order gives 8.
                unitsInstockNew = Totals - unitsOnorderNew
                ProductsID = CInt(Puchase_Top_Products2DataGridView.Rows(x).Cells("ProductIDpu").Value)
                ' Unlike the order action, the second argument here is units on order, not the
                ' total.
                ProductsTableAdapter.UpdateQueryUnitsInStock(unitsInstockNew, unitsOnorderNew, ProductsID)
            Next
            ProgressBar1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Reloads with FillByNoSame, the same query used at load, so the purchase grid returns
            ' to its default filter.
            Me.Puchase_Top_Products2TableAdapter.FillByNoSame(Me.JalvitiaDataSet.Puchase_Top_Products2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ' Validation runs before Update so that an edit still open in a detail cell is
            ' committed to the dataset and gets saved.
            Me.Validate()
            Me.Order_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Order_Details)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If CheckBox1.Checked = True Then
            ' Unlike the TextChanged handler, the text goes through without % wildcards, so any
            ' pattern must be typed by the user.
            Puchase_Top_Products2TableAdapter.FillByFindNoSame(JalvitiaDataSet.Puchase_Top_Products2, TextBoxID.Text)
            Order_Top_Products2TableAdapter.FillByFindNoSame(JalvitiaDataSet.Order_Top_Products2, TextBoxID.Text)
        Else
            Puchase_Top_Products2TableAdapter.FillBy(JalvitiaDataSet.Puchase_Top_Products2, TextBoxID.Text)
            Order_Top_Products2TableAdapter.FillByFind(JalvitiaDataSet.Order_Top_Products2, TextBoxID.Text)
        End If
    End Sub

    Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Opens FormCusTotalFix as its default instance without blocking, so this form stays
        ' usable.
        FormCusTotalFix.Show()
    End Sub
End Class
End Namespace
