' A user control for choosing a start and an end date-time. Each value is built from a date
' picker's day plus a separate time picker's clock time, and both are returned as a two-item list.
' Changing the month combo box fills the two date pickers through a helper and then calls Apply.
' Apply also clicks the query button that the host registered through Reload. Until Reload
' supplies a button, Apply only returns the dates.
Imports System.Runtime.CompilerServices

Public Class UcSelectDatetime
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

        月份列表(ComboBoxMes)

    End Sub


    ''' <summary>
    ''' Passing Nothing keeps any button registered earlier. Max7Days True disables the month combo
    ''' box and passes False to the picker helper for both date pickers.
    ''' </summary>
    Public Sub Reload(btnApply As Button, Optional Max7Days As Boolean = False)
        If btnApply IsNot Nothing Then
            Me.Btn查询按钮 = btnApply
        End If
        Me.ComboBoxMes.Enabled = Not Max7Days
        Me.DateTimePickerMonthF = DateTimePicker1(Me.DateTimePickerMonthF, Not Max7Days)
        Me.DateTimePickerMonthF_end = DateTimePicker1(Me.DateTimePickerMonthF_end, Not Max7Days)
        Me.someone = Me.CheckBoxAllDates
    End Sub
    Public someone As Control

    Public Function GetDates() As List(Of Date)
        ' Year, month and day come from the date picker, and hour, minute and second from the time
        ' picker, so milliseconds are dropped. For example, day 5 with time 08:30:15 gives day 5
        ' at 08:30:15.
        Dim dtd1 As Date = New Date(Me.DateTimePickerMonthF.Value.Date.Year, Me.DateTimePickerMonthF.Value.Date.Month, Me.DateTimePickerMonthF.Value.Date.Day, Me.DateTimePickerT1.Value.Hour, Me.DateTimePickerT1.Value.Minute, Me.DateTimePickerT1.Value.Second)
        Dim dtd2 As Date = New Date(Me.DateTimePickerMonthF_end.Value.Date.Year, Me.DateTimePickerMonthF_end.Value.Date.Month, Me.DateTimePickerMonthF_end.Value.Date.Day, Me.DateTimePickerT2.Value.Hour, Me.DateTimePickerT2.Value.Minute, Me.DateTimePickerT2.Value.Second)

        Dim list As New List(Of Date) From {dtd1, dtd2}
        Return list
    End Function
    ''' <summary>
    ''' Apply builds the same pair as GetDates, then clicks the registered button unless the
    ''' argument is True. The list is built before the click, so it holds the values as they were
    ''' before any handler runs.
    ''' </summary>
    Public Function Apply(Optional LunchFormTopLevelControl As Boolean = False) As List(Of Date)
        Dim dtd1 As Date = New Date(Me.DateTimePickerMonthF.Value.Date.Year, Me.DateTimePickerMonthF.Value.Date.Month, Me.DateTimePickerMonthF.Value.Date.Day, Me.DateTimePickerT1.Value.Hour, Me.DateTimePickerT1.Value.Minute, Me.DateTimePickerT1.Value.Second)
        Dim dtd2 As Date = New Date(Me.DateTimePickerMonthF_end.Value.Date.Year, Me.DateTimePickerMonthF_end.Value.Date.Month, Me.DateTimePickerMonthF_end.Value.Date.Day, Me.DateTimePickerT2.Value.Hour, Me.DateTimePickerT2.Value.Minute, Me.DateTimePickerT2.Value.Second)

        Dim list As New List(Of Date) From {dtd1, dtd2}
        ' Errors raised by the click are passed on to the caller.
        Try
            If LunchFormTopLevelControl = False Then
                If Me.Btn查询按钮 IsNot Nothing Then
                    Me.Btn查询按钮.PerformClick()
                End If
            End If
        Catch ex As Exception
            Throw
        End Try

        Return list
    End Function
    Public Btn查询按钮 As Button
    ''' <summary>
    ''' This also fires when Load changes the index, so a button registered by then is clicked at
    ''' startup. Errors are shown in a message box instead of being rethrown.
    ''' </summary>
    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        Try
            '自动赋值
            ComboBox选择(ComboBoxMes, Me.DateTimePickerMonthF, Me.DateTimePickerMonthF_end)

            Apply()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CheckBoxAllDates_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAllDates.CheckedChanged
        If CheckBoxAllDates.Checked Then
            ' Checking pushes the range to the pickers' limits. Unchecking leaves all values as
            ' they are.
            DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate
            DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate
            Me.DateTimePickerT1.FirstDayMin(1)
            Me.DateTimePickerT2.LastDayMax(1)

        End If
    End Sub

    ''' <summary>
    ''' The index is the current month minus one, so month 3 selects index 2.
    ''' </summary>
    Private Sub UcSelectDatetime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '加载月份
        Me.ComboBoxMes.SelectedIndex = Now.Month - 1


    End Sub
End Class
