Namespace tienda_Sql
Public Class FormPDAReport

    Private Sub FormPDAReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Exactly one of the two date columns is shown, chosen by the OrderSaveTime setting.
        DataGridViewMounth.Columns.Item("OrderDate").Visible = Not My.Settings.OrderSaveTime
        DataGridViewMounth.Columns.Item("RequiredDate").Visible = My.Settings.OrderSaveTime
        ' Each picker is replaced by what its helper returns, so later code uses the returned
        ' controls.
        DateTimePickerMonthF = DateTimePicker1(DateTimePickerMonthF)
        DateTimePickerMonthF_end = DateTimePicker2(DateTimePickerMonthF_end)
        ' Only the start picker is reset to today; the end picker keeps the value its helper left.
        DateTimePickerMonthF.Value = Today.Date
        ' Runs the click handler so the grids are filled when the form opens.
        ButtonOrderMonthF.PerformClick()
    End Sub
    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            ' Passing .Date drops the time of day, so both bounds of the range are at midnight.
            Me.Order_Subtotals_DayTableAdapter.FillBy2Date2(Me.jalvitiaDataSet.Order_Subtotals_Day, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
        Catch ex As ConstraintException
            ' The day's rows are loaded and shown; only the table's constraints refuse them.
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            ' This runs in its own Try, so a failed first query does not stop it.
            Me.PayMode2DatesTableAdapter.Fill(Me.jalvitiaDataSet.PayMode2Dates, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        DataGridView1.Visible = True
        Try
            ' Errors here are ignored, including when the grid has no first row, which leaves
            ' PayBack unset.
            DataGridView1.Rows(0).Cells("PayBack").Value = Me.CustomerPayTableAdapter.ScalarQueryTotal(Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
