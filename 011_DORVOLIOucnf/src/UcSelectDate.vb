' A date-range filter bar whose two pickers hold a start and an end day; Apply turns them into a
' start at midnight and an end at the last second of the end day. The host calls Reload to choose
' which button Apply may click, enable or disable the month list and set the default range.
' Picking a month fills both pickers and calls Apply; ticking the all-dates box widens the pickers
' to their limits.
Imports DORVOLIO.win

Public Class UcSelectDate

    Public CheckBox1Cache As Boolean
    Public CheckBox2Cache As Boolean
    Public CheckBox3Cache As Boolean
    ''' <summary>
    ''' Records the three check boxes' states as they stand when the control loads.
    ''' </summary>
    Private Sub UcSelectDate_Load(sender As Object, e As EventArgs) Handles Me.Load
        CheckBox1Cache = DateCheckBox1.Checked
        CheckBox2Cache = DateCheckBox2.Checked
        CheckBox3Cache = CheckBox3.Checked
    End Sub
    Public Sub Today()
        DateTimePickerMonthF.Value = Now.Date
        ' The end is the end day plus one day minus one second, so day D ends at 23:59:59 on D.
        DateTimePickerMonthF_end.Value = Now.Date.AddDays(1).AddSeconds(-1)
    End Sub
    Public ComboBox1Text As String = Nothing
    Public ChkBox全部时间范围 As Control ' CheckBoxAllDates
    Public Btn查询按钮 As Button           ' DatebtnSearch
    ''' <summary>
    ''' 返回时间区间，包括最后一天
    ''' </summary>
    Public Function Apply(Optional LunchFormTopLevelControl As Boolean = True) As List(Of DateTime)
        Dim BeginDate As DateTime = DateTimePickerMonthF.Value.Date
        ' The time part is dropped first, so a picker showing 10:30 on day D still gives 23:59:59
        ' on D.
        Dim EndDate As DateTime = DateTimePickerMonthF_end.Value.Date.AddDays(1).AddSeconds(-1)
        Dim ret = New List(Of DateTime) From {BeginDate, EndDate}
        Try
            ' With the default True the range is returned before any click; only False clicks
            ' Btn查询按钮, which stays Nothing until Reload sets it. Exceptions from the click are
            ' caught, and the range is still returned.
            If LunchFormTopLevelControl Then Return ret
            Btn查询按钮?.PerformClick()
        Catch ex As Exception
        End Try

        Return ret
    End Function

    Public 查询条件 As Object

    ' The names the hosts use for the bar's controls.
    Public ReadOnly Property btnSearch As Button
        Get
            Return DatebtnSearch
        End Get
    End Property
    Public ReadOnly Property btnExportExcel As Button
        Get
            Return DatebtnExportExcel
        End Get
    End Property
    Public ReadOnly Property ComboBox1 As ComboBox
        Get
            Return DateComboBox1
        End Get
    End Property
    Public ReadOnly Property ComboBox2 As ComboBox
        Get
            Return DateComboBox2
        End Get
    End Property
    Public ReadOnly Property CheckBox1 As CheckBox
        Get
            Return DateCheckBox1
        End Get
    End Property
    Public ReadOnly Property ComboBoxMes As ComboBox
        Get
            Return DateComboBoxMes
        End Get
    End Property

    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ComboBoxExtensions.月份列表(DateComboBoxMes)
        StatusLabel.Text = String.Empty
    End Sub
    Public Sub Reload(Optional btnApply As Button = Nothing,
                      Optional Max7Days As Boolean = False,
                      Optional defaultToday As Boolean = True,
                      Optional default7Days As Boolean = False)
        ' Without a host button, the bar's own search button is the one Apply clicks.
        If btnApply IsNot Nothing Then
            Btn查询按钮 = btnApply
        Else
            Btn查询按钮 = Me.DatebtnSearch
        End If
        DateComboBoxMes.Enabled = Not Max7Days
        DateTimePickerMonthF = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF, Not Max7Days)
        DateTimePickerMonthF_end = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF_end, Not Max7Days)

        If defaultToday = False Then
            ' SelectedIndex is zero-based, so month 3 maps to index 2; the change raises
            ' SelectedIndexChanged, which fills the pickers.
            DateComboBoxMes.SelectedIndex = Now.Month - 1
        End If
        If default7Days Then
            ' The range runs from midnight seven days ago to 23:59:59 today.
            DateTimePickerMonthF.Value = Now.AddDays(-7).Date
            DateTimePickerMonthF_end.Value = Now.Date.AddDays(1).AddSeconds(-1)
        End If

        ChkBox全部时间范围 = Me.CheckBoxAllDates
    End Sub

    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DateComboBoxMes.SelectedIndexChanged
        Try
            ComboBoxExtensions.ComboBox选择(DateComboBoxMes, DateTimePickerMonthF, DateTimePickerMonthF_end)
            ' Called with its default argument, so it returns the range without clicking; any
            ' error is shown in a message box.
            Me.Apply()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxAllDates_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAllDates.CheckedChanged
        If CheckBoxAllDates.Checked Then
            ' Unticking the box leaves the widened range in place.
            DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate
            DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate
        End If
    End Sub

End Class
