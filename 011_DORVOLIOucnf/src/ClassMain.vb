' Shared helpers that narrow a WinForms date picker to a recent window and place a requested date
' within a picker's bounds, returning the date actually set.
Imports System.Windows
Imports System.Windows.Forms

Public Class ClassMain
    Friend Shared Function DateTimePicker1(ByVal DateTimePickerMonthF As DateTimePicker, ByVal ReportMonth As Boolean) As DateTimePicker
        ' With ReportMonth True the picker keeps its existing bounds.
        If ReportMonth = False Then
            With DateTimePickerMonthF
                ' Both bounds are midnight, so the window spans eight calendar days ending today.
                .MinDate = Now.Date.AddDays(-7)
                .MaxDate = Now.Date()
            End With
        End If
        Return DateTimePickerMonthF
    End Function

    Friend Shared Function DateTimePicker2(ByVal DateTimePickerMonthF_end As DateTimePicker, ByVal ReportMonth As Boolean) As DateTimePicker
        If ReportMonth = False Then
            With DateTimePickerMonthF_end
                .MinDate = Now.Date.AddDays(-7)
                .MaxDate = Now.Date()
            End With
        End If
        Return DateTimePickerMonthF_end
    End Function
    Friend Shared Function DateTimePickerMin(ByVal DateTimePickerMonthF As System.Windows.Forms.DateTimePicker, ByVal date1 As Date) As Date
        ' Dates at or before MinDate snap to MinDate, and later dates are assigned as given.
        If date1 <= DateTimePickerMonthF.MinDate Then
            DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate
        Else
            DateTimePickerMonthF.Value = date1
        End If
        Return DateTimePickerMonthF.Value
    End Function
    Friend Shared Function DateTimePickerMax(ByVal DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker, ByVal date1 As Date) As Date
        ' Any date outside MinDate..MaxDate, even an early one, falls back to MaxDate, so with a
        ' today-7..today window, today-10 becomes today.
        If date1 >= DateTimePickerMonthF_end.MinDate AndAlso date1 <= DateTimePickerMonthF_end.MaxDate Then
            DateTimePickerMonthF_end.Value = date1
        Else
            DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate
        End If
        Return DateTimePickerMonthF_end.Value
    End Function
End Class
