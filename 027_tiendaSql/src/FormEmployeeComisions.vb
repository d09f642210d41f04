' Shows employee commission rows for a chosen date range or month and sums one grid column into
' LabelTotal. On load it opens a log entry, wires the date control to ButtonOrderMonthF, limits
' the date pickers and loads the Config table. Clicking a Config row reloads the commissions for
' that row's EmployeeID. Both ways of loading run Total afterwards so the label matches the grid.
Imports tienda_Sql.ModuleMain
Imports tienda_Sql.ClassLanguageHelper
Imports DORVOLIO.DateTimeExtensions
Imports DORVOLIO.Services
Imports DORVOLIO.vb.AuthoritysOld
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormEmployeeComisions
    ''' <summary>
    ''' The log service is resolved from the application's service provider when the form is
    ''' created, so it exists before Load runs.
    ''' </summary>
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormEmployeeComisions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A logging failure is swallowed so the form still opens.
            _log.sale(0, $"--------------{PCNameAndUid()}[系统操作] 打开销售员提成", 9999)
        Catch ex As Exception

        End Try
        UcTwoDates1.Btn查询按钮 = ButtonOrderMonthF
        ' The month selector can only be used when ReportMonth is true.
        UcTwoDates1.ComboBoxMes.Enabled = ReportMonth
        日期控件非月报表权限只显示7天(UcTwoDates1.DateTimePickerMonthF)
        日期控件非月报表权限只显示7天(UcTwoDates1.DateTimePickerMonthF_end)
        ConfigTableAdapter.Fill(JalvitiaDataSet.Config)
        ' The month list is zero-based, so March (month 3) selects index 2.
        UcTwoDates1.ComboBoxMes.SelectedIndex = Now.Month - 1
    End Sub
    ''' <summary>
    ''' Adds up column DataGridViewTextBoxColumn4 over every grid row and shows the formatted sum. A
    ''' cell that fails to convert is skipped rather than aborting the total.
    ''' </summary>
    Private Sub Total(DataGridView As DataGridView)
        Dim t As Decimal
        Dim i As Integer
        For i = 0 To DataGridView.RowCount - 1
            Try
                t = t + Convert.ToDecimal(DataGridView.Rows(i).Cells("DataGridViewTextBoxColumn4").Value)
            Catch ex As Exception
            End Try
        Next
        LabelTotal.Text = FormatNumber_SaleDiamelBits(t)
    End Sub
    Friend Sub selectByEmployye(employeeID As Integer)
        Try
            If My.Settings.Language = "es-ES" Then
                Me.Text = "Top Ventas " & " Empleado ID " & employeeID
            Else

                Me.Text = "销售排行榜 " & " 销售员ID " & employeeID
            End If
            ' The range runs from the FirstSecond of the first date to the LastSecond of the
            ' second date.
            Dim datelist = UcTwoDates1.GetDates()
            Me.EmployeeCommissionsTableAdapter.FillBy2DatesEID(Me.JalvitiaDataSet.EmployeeCommissions, datelist(0).FirstSecond, datelist(1).LastSecond, employeeID)
            Total(Me.EmployeeCommissionsDataGridView)
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Error Codigo  " & ex.Message)
            Else

                MsgBox("错误代码 " & ex.Message)
            End If

        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FormOrdersLstSelectByEmployee.Show()
    End Sub

    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            ' Index 12 comes after the twelve month entries (0 to 11) and loads every commission
            ' row with no date filter.
            If UcTwoDates1.ComboBoxMes.SelectedIndex = 12 Then
                Me.EmployeeCommissionsTableAdapter.Fill(Me.JalvitiaDataSet.EmployeeCommissions)
            Else
                Dim datelist = UcTwoDates1.GetDates()
                Me.EmployeeCommissionsTableAdapter.FillBy2Dates(Me.JalvitiaDataSet.EmployeeCommissions, datelist(0).FirstSecond, datelist(1).LastSecond)
            End If
            ' On error the grid is emptied and a message is shown, as in selectByEmployye.
            Total(Me.EmployeeCommissionsDataGridView)
        Catch ex As Exception
            ' Clearing the table before calling Total makes the label show zero instead of a stale
            ' sum.
            Me.JalvitiaDataSet.EmployeeCommissions.Clear()
            Total(Me.EmployeeCommissionsDataGridView)
            If My.Settings.Language = "es-ES" Then
                MsgBox("Error Codigo  " & ex.Message)
            Else

                MsgBox("错误代码 " & ex.Message)
            End If

        End Try

    End Sub

    Private Sub ConfigDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ConfigDataGridView.CellClick

        ' The employee is read from the row of the current cell, not from e.RowIndex.
        selectByEmployye(CInt(Me.ConfigDataGridView.Rows(Me.ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID").Value))

    End Sub

    Private Sub ConfigDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ConfigDataGridView.CellContentClick

    End Sub
End Class
End Namespace
