' Shows a small reminder window in the bottom-right corner that counts overdue debts, near
' birthdays and low stock. downloadDatas starts a background thread that only hands sql_tb back to
' the UI thread, where the query fills the grid. An empty result closes the window, and clicking a
' row opens the matching screen.
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb

Namespace tienda_Sql
Public Class FormAlert

    ''' <summary>
    ''' Resolved from App.serviceProvider when the form is built; its fsql runs the reminder query
    ''' in sql_tb.
    ''' </summary>
    Protected _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)

    Private Sub FormAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The working area excludes the taskbar, so aligning the right and bottom edges with it
        ' puts the form just above the taskbar.
        Me.Left = My.Computer.Screen.WorkingArea.Width - Me.Width
        Me.Top = My.Computer.Screen.WorkingArea.Height - Me.Height

    End Sub

    Private Delegate Sub Delegate_sql_tb()

    Private Sub Start_Delegate_sql_tb()
        Try
            ' Invoke runs sql_tb on the UI thread because it touches controls; any failure here is
            ' ignored.
            Me.Invoke(New Delegate_sql_tb(AddressOf sql_tb))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The reminders: one row for each kind that has something to show, its first column the text
    ''' a click picks the screen by (the overdue debts FormCustometPayStatus lists with
    ''' ShowPassDateNeedPay, the customers whose birthday is within 7 days, the products FormStockAlert
    ''' lists), then how many.
    ''' </summary>
    Friend sqlstr As String =
        "SELECT N'客户到期欠款' AS 提醒, COUNT(*) AS 数量 FROM Orders o LEFT JOIN Customers c ON c.CustomerID = o.CustomerID WHERE o.SubTotal > ISNULL(o.Receivd, 0) AND o.Status = N'已结账' AND DATEADD(day, ISNULL(c.PayDays, 0), o.OrderDate) < GETDATE() HAVING COUNT(*) > 0 " &
        "UNION ALL SELECT N'客户生日（+ -7天）', COUNT(*) FROM Customers WHERE ABS(DATEDIFF(day, DATEADD(year, DATEDIFF(year, Birthday, GETDATE()), Birthday), GETDATE())) <= 7 HAVING COUNT(*) > 0 " &
        "UNION ALL SELECT N'库存报警', COUNT(*) FROM Products WHERE UnitsInStock <= ReorderLevel AND MarketingNO <> 2 AND ReorderLevel > 0 AND UnitsInStock - ReorderLevel <> 0 HAVING COUNT(*) > 0"

    Friend Sub downloadDatas()
        DataGridView1.Visible = True

        Dim _thread_sql As Threading.Thread
        _thread_sql = New Threading.Thread(AddressOf Start_Delegate_sql_tb) With {.IsBackground = True}
        _thread_sql.Start()

    End Sub
    Private Sub sql_tb()
        Try
            Me.TextBoxMsg.Text = "读取中..."
            Dim dt As DataTable
            Try
                Me.DataGridView1.DataSource = Nothing
                Me.DataGridView1.Rows.Clear()
            Catch ex As Exception
            End Try

            ' The result replaces sqlstr, so each refresh passes AdvJSON the text that the
            ' previous refresh returned.
            sqlstr = AdvJSON(sqlstr, True)
            dt = _state.fsql.Ado.ExecuteDataTable(sqlstr, Nothing)

            Me.DataGridView1.DataSource = dt

            Me.TextBoxMsg.Text = "记录行数:" & DataGridView1.RowCount

            multi_leng_str.Trans_DataGridHeaderText(Me.DataGridView1, My.Settings.Language, False)

            ' Each UNION branch drops out when its count is zero, so zero rows means there is
            ' nothing to remind about. For example, three low-stock products alone give one row,
            ' 库存报警 with 3.
            If DataGridView1.RowCount = 0 Then
                Me.Close()
            End If


            '恢复鼠标指针                      
            Me.Cursor = Cursors.Arrow

        Catch ex As Exception
            Me.TextBoxMsg.Text = ex.Message
        End Try

    End Sub


    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' The cases match the literal labels the query puts in the first column, so a label
            ' changed in sqlstr must be changed here too.
            Select Case Convert.ToString(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(0).Value)
                Case "客户到期欠款"

                    ' Without the CustomerPay permission, only a warning box is shown.
                    If AuthoritysOld.CustomerPay = True Then
                        ShowPassDateNeedPay = True
                        FormCustometPayStatus.Show()

                    Else
                        MsgBoxDS2("权限不足", "", "", "确定", "取消", "")
                    End If


                Case "客户生日（+ -7天）"
                    ' Reuses the third item of the reminder-center menu to open the birthday view.
                    FormMainMenu.提醒中心ToolStripMenuItem.DropDownItems(2).PerformClick()

                Case "库存报警"
                    FormStockAlert.Show()
            End Select

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripDropDownButton1_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.ButtonClick
        downloadDatas()

    End Sub

    Private Sub 本次进程不再提示ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 本次进程不再提示ToolStripMenuItem.Click
        ' This only signals cancellation through FormMainMenu.cts提醒中心; this form is not closed.
        FormMainMenu.cts提醒中心.Cancel()
    End Sub
End Class
End Namespace
