' Lets the user choose a date-time range: two day pickers hold the start and end days, and two
' time pickers supply the clock parts. Picking an entry in the month list rewrites both day
' pickers to a month's first and last day, or to a whole year, and then triggers Apply from code.
' The exitme field ties Apply and FormClosing together. While it is False, closing only hides the
' form for reuse. While it is True, Apply returns OK and closing follows the no-close checkbox.
Namespace tienda_Sql
Public Class FormWidgetSelectDatetime
    ''' <summary>
    ''' Defaults to False, so Apply only builds the two dates and closing the window just hides it.
    ''' When True, Apply ends the dialog with OK.
    ''' </summary>
    Public exitme As Boolean = False
    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        ' Joins the day of the date picker with the time of the time picker (hour, minute,
        ' second).
        Dim fecha_inicio As Date = New Date(DateTimePickerMonthF.Value.Date.Year, DateTimePickerMonthF.Value.Date.Month, DateTimePickerMonthF.Value.Date.Day, DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second)
        Dim fecha_fin As Date = New Date(DateTimePickerMonthF_end.Value.Date.Year, DateTimePickerMonthF_end.Value.Date.Month, DateTimePickerMonthF_end.Value.Date.Day, DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second)
        If (exitme) Then
            ' Under ShowDialog, setting DialogResult ends the dialog by itself. CheckBoxNoclose is
            ' checked again in FormClosing so that this path can also be held open.
            DialogResult = Windows.Forms.DialogResult.OK
            If (Not CheckBoxNoclose.Checked) Then Me.Close()
        End If

    End Sub

    Private Sub FormWidgetSelectDatetime_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled and the form only hidden, so the same instance and its picker
        ' values stay available for the next show. Application exit and Windows shutdown go through.
        If e.CloseReason = CloseReason.ApplicationExitCall OrElse e.CloseReason = CloseReason.WindowsShutDown Then Exit Sub
        If (Not exitme) Then
            Me.Hide()
            e.Cancel = True
        Else
            ' Apply skips Close while the box is checked. Closes from elsewhere, such as the
            ' title-bar button or DialogResult, still arrive here, so they are cancelled too and
            ' the form stays up.
            If (CheckBoxNoclose.Checked) Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FormWidgetSelectDatetime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs only on the first show. Because FormClosing hides the form instead of
        ' disposing it, this setup is not repeated on later shows.
        ComboBoxMes.Enabled = DORVOLIO.vb.AuthoritysOld.ReportMonth
        DateTimePickerMonthF = DateTimePicker1(DateTimePickerMonthF)
        DateTimePickerMonthF_end = DateTimePicker2(DateTimePickerMonthF_end)

    End Sub

    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        ' Indexes 0 to 11 are January to December, 12 changes nothing, 13 is the current calendar
        ' year, and 14 to 16 are fixed years. Each start day takes the start picker's own year and
        ' each end day takes the end picker's year. For example, with start in 2023 and end in
        ' 2024, choosing March gives 1 Mar 2023 to 31 Mar 2024.
        Select Case ComboBoxMes.SelectedIndex
            Case 0
                DateTimePickerMonthF.Value = DateTimePickerMin(DateTimePickerMonthF, CDate(DateTimePickerMonthF.Value.Year & "-1/1"))
                DateTimePickerMonthF_end.Value = DateTimePickerMax(DateTimePickerMonthF_end, CDate(DateTimePickerMonthF_end.Value.Year & "-1-31"))
                ' Every case that sets dates ends with PerformClick, so the new range runs through
                ' the same Apply handler as a manual click.
                ButtonApply.PerformClick()
            Case 1
                Try
                    DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-2-1")
                    ' The leap day is tried first. For 2024, "2024/2/29" parses. For 2023 the
                    ' conversion throws, and the catch falls back to the 28th. The start day was
                    ' already set before the attempt.
                    DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "/2/29")
                Catch ex As Exception
                    DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "/2/28")
                End Try
                ButtonApply.PerformClick()
            Case 2
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-3-1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-3-31")
                ButtonApply.PerformClick()

            Case 3
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-4/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-4/30")
                ButtonApply.PerformClick()
            Case 4
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-5/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-5/31")
                ButtonApply.PerformClick()
            Case 5
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-6/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-6/30")
                ButtonApply.PerformClick()
            Case 6
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-7/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-7/31")
                ButtonApply.PerformClick()
            Case 7
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-8/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-8/31")
                ButtonApply.PerformClick()
            Case 8
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-9/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-9/30")
                ButtonApply.PerformClick()
            Case 9
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-10/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-10/31")
                ButtonApply.PerformClick()
            Case 10
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-11/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-11/30")
                ButtonApply.PerformClick()
            Case 11
                DateTimePickerMonthF.Value = CDate(DateTimePickerMonthF.Value.Year & "-12/1")
                DateTimePickerMonthF_end.Value = CDate(DateTimePickerMonthF_end.Value.Year & "-12/31")
                ButtonApply.PerformClick()
            Case 13
                Try
                    ' Uses the clock's current year, not the pickers' years. Any conversion or
                    ' assignment error is shown in a message box instead of leaving the handler.
                    DateTimePickerMonthF.Value = DateTimePickerMin(DateTimePickerMonthF, CDate(Now.Year & "-01/01"))
                    DateTimePickerMonthF_end.Value = DateTimePickerMax(DateTimePickerMonthF_end, CDate(Now.Year & "-12/31"))
                    ButtonApply.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            Case 14
                Try
                    ' These years are fixed whatever the pickers currently show. Each case catches
                    ' its own errors so a failed assignment only produces a message.
                    DateTimePickerMonthF.Value = CDate("2007/01/01")
                    DateTimePickerMonthF_end.Value = CDate("2007/12/31")
                    ButtonApply.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case 15
                Try
                    DateTimePickerMonthF.Value = CDate("2008/01/01")
                    DateTimePickerMonthF_end.Value = CDate("2008/12/31")
                    ButtonApply.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case 16
                Try
                    DateTimePickerMonthF.Value = CDate("2009/01/01")
                    DateTimePickerMonthF_end.Value = CDate("2009/12/31")
                    ButtonApply.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            ' Index 12 leaves both pickers as they are and does not trigger Apply.
            Case 12
                Try
                Catch ex As Exception

                End Try
        End Select

    End Sub
End Class
End Namespace
