' Fills the Products table through a date-range query when the form loads, when the picked date
' changes and when the button is clicked, so the rows shown always follow the current picker
' value.
Namespace tienda_Sql
Public Class FormPrConfig

    Private Sub FormPrConfig_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        DateTimePicker1.CustomFormat = "d/M/yyyy"
        BaoZhiAlt()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        BaoZhiAlt()
    End Sub

    Private Sub BaoZhiAlt()

        Dim TempDate2 As DateTime
        ' Fixed early lower bound, so the range covers everything before the upper bound.
        Dim TempDate1 As DateTime = "01/01/1001"

        Dim IntervaloDias As Integer = Convert.ToInt32(NumericUpDownDay.Value)


        ' A day count of 7 puts the upper bound one week after the picked day.
        TempDate2 = DateTimePicker1.Value.Date.AddDays(IntervaloDias).Date


        ' Both bounds are passed as strings in the current culture's format.
        ProductsTableAdapter.FillByBaiZhiDateAletrt(JalvitiaDataSet.Products, TempDate1.ToString, TempDate2.ToString)


    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        BaoZhiAlt()

    End Sub
End Class
End Namespace
