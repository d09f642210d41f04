Imports DORVOLIO.uc.nf

Public Class DORVOLIOucnfTests
    ' The two-date picker gives whole days: from the start day's midnight to the end day's last
    ' second; choosing a month fills both pickers with that month and presses the host's button.
    <Fact>
    Public Sub TwoDatesRangeAndMonthChoice()
        Using uc As New UcTwoDates(), host As New Button()
            Dim clicks As Integer = 0
            AddHandler host.Click, Sub() clicks += 1
            uc.Reload(host)
            uc.DateTimePickerMonthF.Value = New Date(2024, 3, 5, 10, 30, 0)
            uc.DateTimePickerMonthF_end.Value = New Date(2024, 3, 9, 8, 0, 0)
            Assert.Equal({New Date(2024, 3, 5), New Date(2024, 3, 9, 23, 59, 59)}, uc.GetDates())

            uc.ComboBoxMes.SelectedIndex = 1
            Assert.Equal({New Date(2024, 2, 1), New Date(2024, 2, 29, 23, 59, 59)}, uc.GetDates())
            Assert.Equal(1, clicks)
        End Using
    End Sub
End Class
