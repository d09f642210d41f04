' Loads purchase rows between two dates chosen in UcTwoDates1 into the PucharseMonthReport table,
' then redraws the report viewer; any error is shown in a message box.
Imports DORVOLIO
Imports DORVOLIO.Extensions

Namespace tienda_Sql
Public Class FormPucharseMonthReport

    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            Dim dates = UcTwoDates1.GetDates()
            ' The query range runs from FirstSecond of the first returned date to LastSecond of
            ' the second.
            PucharseMonthReportTableAdapter.Fill(JalvitiaDataSet.PucharseMonthReport, dates(0).FirstSecond, dates(1).LastSecond)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FormPucharseMonthReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' On load, the button is passed to UcTwoDates1 through Btn查询按钮.
        UcTwoDates1.Btn查询按钮 = ButtonOrderMonthF
    End Sub
End Class
End Namespace
