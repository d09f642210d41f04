''' <summary>
''' Gives a whole-day range: the start is midnight of the first picked day and the end is one second
''' before midnight after the last. Reload registers the query button, locks or unlocks month
''' choice, and can preset the current month or the last seven days. Choosing a month refills the
''' pickers and then runs Apply, which clicks the button.
''' </summary>
Public Class UcTwoDates
    Public Btn查询按钮 As Button
    Function GetDates() As List(Of Date)
        Dim t1 As Date = Me.DateTimePickerMonthF.Value.Date
        ' Going to the next midnight and back one second ends the range at 23:59:59 on the picked
        ' day, whatever time the picker holds.
        Dim t2 As Date = Me.DateTimePickerMonthF_end.Value.Date.AddDays(+1).AddSeconds(-1)
        Return New List(Of Date) From {t1, t2}
    End Function
    ''' <summary>
    ''' 该函数设计意图声明Btn查询按钮后点一点Me.Btn查询按钮 会调用该函数 这样设计简洁
    ''' </summary>
    Public Function Apply() As List(Of Date)
        Dim t1 As Date = Me.DateTimePickerMonthF.Value.Date
        Dim t2 As Date = Me.DateTimePickerMonthF_end.Value.Date.AddDays(+1).AddSeconds(-1)
        Dim res = New List(Of Date) From {t1, t2}
        Try
            If Me.Btn查询按钮 IsNot Nothing Then Btn查询按钮.PerformClick()
        Catch ex As Exception
            ' Errors from the click are shown here and not passed on to the caller.
            MsgBox(ex.Message)

        End Try
        Return res
    End Function
    Sub New()
        InitializeComponent()
        月份列表(Me.ComboBoxMes)
    End Sub
    Sub Reload(Optional btnApply As Button = Nothing, Optional Max7Days As Boolean = False, Optional defaultToday As Boolean = True, Optional default7Days As Boolean = False)
        If btnApply IsNot Nothing Then
            Me.Btn查询按钮 = btnApply
        End If
        Me.ComboBoxMes.Enabled = Not Max7Days
        Me.DateTimePickerMonthF = DateTimePickerExtensions.DateTimePicker1(Me.DateTimePickerMonthF, Not Max7Days)
        Me.DateTimePickerMonthF_end = DateTimePickerExtensions.DateTimePicker1(Me.DateTimePickerMonthF_end, Not Max7Days)
        ' For example, in the third month this sets index 2; a change of index raises the handler
        ' below, which refills the pickers and clicks the button.
        If Not defaultToday Then Me.ComboBoxMes.SelectedIndex = Now.Month - 1
        If default7Days Then
            ' The start is midnight seven days back, and the end is 23:59:59 today.
            Me.DateTimePickerMonthF.Value = Now.AddDays(-7).Date
            Me.DateTimePickerMonthF_end.Value = Now.Date.AddDays(+1).AddSeconds(-1)
        End If
    End Sub
    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        Try
            ComboBox选择(Me.ComboBoxMes, Me.DateTimePickerMonthF, Me.DateTimePickerMonthF_end)
            Apply()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
