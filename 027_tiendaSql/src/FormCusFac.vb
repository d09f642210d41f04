' Lists customer totals for a date range chosen in UcTwoDates1 and passes the selected customer on
' to other forms. The grid is filled from DataTableCusFacTableAdapter using both dates and the
' NumericUpDown1 value. Button1 and Button2 each open a second form, copy the range into its date
' pickers and then call it with the current row's CustomerID. ButtonExp exports the grid to Excel.
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormCusFac
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The form is shown before its pickers and CheckBoxFac are set, and load_cid2 runs
            ' last, so it sees the copied range.
            FormPayMode.Show()
            Dim I_GetDates As List(Of Date) = UcTwoDates1.GetDates()
            FormPayMode.UcTwoDates1.DateTimePickerMonthF.Value = I_GetDates(0).FirstSecond
            FormPayMode.UcTwoDates1.DateTimePickerMonthF_end.Value = I_GetDates(1).LastSecond
            FormPayMode.CheckBoxFac.Checked = True
            ' With an empty grid CurrentCell is Nothing, and the Catch shows the error
            ' message.
            FormPayMode.load_cid2(Convert.ToInt32(DataTableCusFacDataGridView.Rows(DataTableCusFacDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            Dim I_GetDates As List(Of Date) = UcTwoDates1.GetDates()
            ' Only indexes 0 and 1 of GetDates are read; fewer than two dates raise an error that
            ' the Catch shows.
            DataTableCusFacTableAdapter.Fill(JalvitiaDataSet.DataTableCusFac, I_GetDates(0).FirstSecond, I_GetDates(1).LastSecond, NumericUpDown1.Value)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FormCusFac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Button1 is visible only when ReportHide is True.
        Button1.Visible = DORVOLIO.vb.AuthoritysOld.ReportHide
    End Sub

    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        ' Only an exact "es-ES" setting gets the first file name; any other language uses the
        ' second. Both names end with the current date and time.
        If My.Settings.Language = "es-ES" Then
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataTableCusFacDataGridView, "Lista_para_mod347- " & Now(), 1, False, False, False, False, "", Nothing)
        Else
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataTableCusFacDataGridView, "客户发票合计- " & Now(), 1, False, False, False, False, "", Nothing)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try

            Dim I_GetDates As List(Of Date) = UcTwoDates1.GetDates()
            ' Same order as Button1: show, set the range, then call report. CheckBoxFac is not set
            ' here.
            FormReportMounthIvaDetalles.Show()
            FormReportMounthIvaDetalles.UcTwoDates1.DateTimePickerMonthF.Value = I_GetDates(0).FirstSecond
            FormReportMounthIvaDetalles.UcTwoDates1.DateTimePickerMonthF_end.Value = I_GetDates(1).LastSecond
            FormReportMounthIvaDetalles.report(Convert.ToInt32(DataTableCusFacDataGridView.Rows(DataTableCusFacDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
