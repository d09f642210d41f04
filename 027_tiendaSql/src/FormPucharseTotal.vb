' Shows aggregated purchase totals per product from a typed dataset, filtered by the text box, and
' opens a purchase-details grid for the row the user picks. A row click refreshes the details only
' while that grid is shown, and a double-click toggles the grid and refreshes it when it appears.
' Button2 writes each listed row's stock back to the products table.
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormPucharseTotal

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Puchase_Top_Products2TableAdapter.FillByNoSame(Me.JalvitiaDataSet.Puchase_Top_Products2)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim I As Integer
            Dim QT As Integer
            Dim preQ As Integer
            Dim PreStock As Integer
            Dim preProductID As Integer
            ' Each row's stock becomes QuantityTotal minus UnitsOnOrder, for example 50 - 20 = 30,
            ' and UnitsOnOrder is passed back unchanged. Any failing row stops the loop, but the
            ' rows already updated stay written.
            For I = 0 To Puchase_Top_Products2DataGridView.RowCount - 1
                QT = Puchase_Top_Products2DataGridView.Rows(I).Cells("QuantityTotal").Value
                preQ = Puchase_Top_Products2DataGridView.Rows(I).Cells("UnitsOnOrder").Value
                PreStock = Puchase_Top_Products2DataGridView.Rows(I).Cells("UnitsInStock").Value
                PreStock = QT - preQ
                preProductID = Puchase_Top_Products2DataGridView.Rows(I).Cells("ProductID").Value
                Me.ProductsTableAdapter.UpdateQueryUnitsInStock(PreStock, preQ, preProductID)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub FormPucharseTotal_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        winformCtrl.setBackColor(Me, "ReportBG")
        ' Fills the same way as Button1, so the form opens with the unfiltered list.
        Me.Puchase_Top_Products2TableAdapter.FillByNoSame(Me.JalvitiaDataSet.Puchase_Top_Products2)

    End Sub

    Private Sub TextBoxID_TextChanged(sender As Object, e As EventArgs) Handles TextBoxID.TextChanged
        ' The typed text is wrapped in percent signs, so it matches anywhere in the compared
        ' column, and the grid refills on every keystroke.
        Me.Puchase_Top_Products2TableAdapter.FillBy(Me.JalvitiaDataSet.Puchase_Top_Products2, "%" & TextBoxID.Text & "%")

    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellClick
        If Me.Purchase_DetailsDataGridView.Visible = True Then


            Try

                ' A header click gives row index -1, which makes the row lookup throw, and the
                ' message box then reports it.
                Me.Purchase_DetailsTableAdapter.FillByProductID(Me.JalvitiaDataSet.Purchase_Details, CInt(Me.Puchase_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductID").Value))
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellContentClick

    End Sub

    Private Sub Puchase_Top_Products2DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Puchase_Top_Products2DataGridView.CellDoubleClick
        ' The grid is toggled first, so details load only on the click that shows it.
        Me.Purchase_DetailsDataGridView.Visible = Not Me.Purchase_DetailsDataGridView.Visible
        If Me.Purchase_DetailsDataGridView.Visible = True Then


            Try

                Me.Purchase_DetailsTableAdapter.FillByProductID(Me.JalvitiaDataSet.Purchase_Details, CInt(Me.Puchase_Top_Products2DataGridView.Rows(e.RowIndex).Cells("ProductID").Value))
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
End Namespace
