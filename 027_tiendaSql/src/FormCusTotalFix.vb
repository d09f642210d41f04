' Shows a grid of customer totals loaded through FillBy1, and copies each row's SubTotal and
' Receivd values into the Customers table as ConsumerOnOrder and Prepaid before reloading the
' grid. The other buttons open the payment-status or orders form for the customer in the grid's
' current row.
Namespace tienda_Sql
Public Class FormCusTotalFix
    Private Sub FormCusTotalFix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Me.CusTotalFixTableAdapter.FillBy1(Me.JalvitiaDataSet.CusTotalFix)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim cellValue As Decimal
            Dim receivdValue As Decimal
            Dim cusH As Integer
            ProgressBar1.Visible = True
            ' The last loop index equals RowCount - 1, so it matches Maximum; with 5 rows the bar
            ' takes values 0 through 4.
            ProgressBar1.Maximum = CusTotalFixDataGridView.RowCount - 1
            Dim cmdstring = "UPDATE Customers SET ConsumerOnOrder = @ConsumerOnOrder, Prepaid = @Prepaid WHERE   (CustomerID = @Original_CustomerID)"
            For gi = 0 To CusTotalFixDataGridView.RowCount - 1
                ' Processing pending messages here lets the progress bar repaint while the loop
                ' runs.
                System.Windows.Forms.Application.DoEvents()
                ProgressBar1.Value = gi
                cellValue = Convert.ToDecimal(CusTotalFixDataGridView.Rows(gi).Cells("SubTotal").Value)
                receivdValue = Convert.ToDecimal(CusTotalFixDataGridView.Rows(gi).Cells("Receivd").Value)
                cusH = CInt(CusTotalFixDataGridView.Rows(gi).Cells("CustomerID").Value)
                ' Invariant culture keeps a decimal such as 12.5 written with a period, whatever
                ' the machine's regional settings.
                cmdstring = String.Format(Globalization.CultureInfo.InvariantCulture, "UPDATE Customers SET ConsumerOnOrder = {0}, Prepaid = {1} WHERE   (CustomerID = {2})", cellValue, receivdValue, cusH)
                SQL_quiry1(cmdstring, False, False)
            Next
            ProgressBar1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The reload runs whether or not the loop failed, so the grid shows what is now stored.
        Me.CusTotalFixTableAdapter.FillBy1(Me.JalvitiaDataSet.CusTotalFix)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            FormCustometPayStatus.Edit_CustomerID = CInt(CusTotalFixDataGridView.Rows(CusTotalFixDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value.ToString)
            FormCustometPayStatus.Show()
        Catch ex As Exception
            ' If no row is selected, the form still opens without Edit_CustomerID being set here.
            FormCustometPayStatus.Show()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            FormOrdersList.Show()
            FormOrdersList.load_cid(Convert.ToInt32(CusTotalFixDataGridView.Rows(CusTotalFixDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value))
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
End Namespace
