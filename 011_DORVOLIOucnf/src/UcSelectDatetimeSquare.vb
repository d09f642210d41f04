''' <summary>
''' Builds a start and end moment from separate date and time pickers and hands them to a query
''' button the host supplies. The host calls Reload to register that button and to lock or unlock
''' month selection. Picking a month from the combo box refills both date pickers and then runs
''' Apply, which clicks the registered button. Ticking the all-dates box stretches the range to the
''' pickers' limits and covers the whole day.
''' </summary>
Public Class UcSelectDatetimeSquare
    Public someone As Control
    Public Btn查询按钮 As Button
    ''' <summary>
    ''' Each end takes only the calendar day from the date picker and only the hour, minute and
    ''' second from its time picker, so any date part of the time picker is ignored.
    ''' </summary>
    Function GetDates() As List(Of Date)
        '定义开始时间
        Dim t1 As Date = New Date(Me.DateTimePickerMonthF.Value.Date.Year, Me.DateTimePickerMonthF.Value.Date.Month,
                                  Me.DateTimePickerMonthF.Value.Date.Day, DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second)
        '定义结束时间
        Dim t2 As Date = New Date(Me.DateTimePickerMonthF_end.Value.Date.Year, Me.DateTimePickerMonthF_end.Value.Date.Month,
                                  Me.DateTimePickerMonthF_end.Value.Date.Day, DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second)
        ' For example, T1 showing 08:30:00 gives a start at 08:30:00 on the day picked in
        ' DateTimePickerMonthF; the list always holds two items, start then end.
        Return New List(Of Date) From {t1, t2}
    End Function
    ''' <summary>
    ''' 该函数设计意图声明Btn查询按钮后点一点Me.Btn查询按钮 会调用该函数 这样设计简洁
    ''' </summary>
    Public Function Apply(Optional LunchFormTopLevelControl As Boolean = False) As List(Of Date)
        '定义开始时间
        Dim t1 As Date = New Date(Me.DateTimePickerMonthF.Value.Date.Year, Me.DateTimePickerMonthF.Value.Date.Month,
                                  Me.DateTimePickerMonthF.Value.Date.Day, DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second)
        '定义结束时间
        Dim t2 As Date = New Date(Me.DateTimePickerMonthF_end.Value.Date.Year, Me.DateTimePickerMonthF_end.Value.Date.Month,
                                  Me.DateTimePickerMonthF_end.Value.Date.Day, DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second)
        Dim res = New List(Of Date) From {t1, t2}
        Try
            ' With the flag set, the range is returned without clicking the button.
            If LunchFormTopLevelControl = True Then Exit Try

            ' Errors raised by the click are passed on to the caller.
            If Me.Btn查询按钮 IsNot Nothing Then Btn查询按钮.PerformClick()

        Catch ex As Exception
            ' Errors are passed on here; when Apply runs from the month combo box, that handler
            ' turns them into a message box.
            Throw
        End Try
        Return res

    End Function
    Sub New()
        InitializeComponent()
        月份列表(Me.ComboBoxMes)
    End Sub
    Sub Reload(btnApply As Button, Optional Max7Days As Boolean = False)
        If btnApply IsNot Nothing Then
            Me.Btn查询按钮 = btnApply
        End If
        ' Max7Days turns off month selection and is passed, negated, to DateTimePicker1 for each
        ' date picker.
        Me.ComboBoxMes.Enabled = Not Max7Days
        Me.DateTimePickerMonthF = DateTimePickerExtensions.DateTimePicker1(Me.DateTimePickerMonthF, Not Max7Days)
        Me.DateTimePickerMonthF_end = DateTimePickerExtensions.DateTimePicker1(Me.DateTimePickerMonthF_end, Not Max7Days)
        someone = Me.CheckBoxAllDates
    End Sub
    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        Try
            ComboBox选择(Me.ComboBoxMes, Me.DateTimePickerMonthF, Me.DateTimePickerMonthF_end)
            ' The pickers must be refilled first, so the click sees the new month.
            Apply()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxAllDates_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAllDates.CheckedChanged
        If Me.CheckBoxAllDates.Checked = True Then
            Me.DateTimePickerMonthF.Value = Me.DateTimePickerMonthF.MinDate
            Me.DateTimePickerMonthF_end.Value = Me.DateTimePickerMonthF_end.MaxDate
            ' Only the time of day matters here, because GetDates and Apply discard the date part
            ' of these pickers.
            Me.DateTimePickerT1.Value = New Date(2000, 1, 1, 0, 0, 0)
            Me.DateTimePickerT2.Value = New Date(2000, 1, 1, 23, 59, 59)
        End If
    End Sub
End Class
