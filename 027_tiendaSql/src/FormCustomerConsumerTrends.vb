' Builds a per-customer month-by-month sales report from settled orders and shows it in a grid,
' with menu actions that open other forms for the selected customer. Both query handlers assemble
' the same SQL text from the two dates held by UcTwoDates1, differing only in an optional customer
' filter, and pass it to sql_tb. sql_tb runs it through the shared session's data access and binds
' the resulting table. Loading the form must finish before either query runs, which the NotLoadOk
' flag enforces.
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Imports System.Text

Namespace tienda_Sql
Public Class FormCustomerConsumerTrends
    ''' <summary>
    ''' Starts True and is cleared only at the end of a successful Load, so query clicks before then
    ''' return without doing anything.
    ''' </summary>
    Dim NotLoadOk As Boolean = True

    ''' <summary>
    ''' Resolved once from the application's service provider when the form is created; sql_tb uses
    ''' its fsql member to run every query.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)
    Private Sub ButtonOrderMonthF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOrderMonthF.Click
        If NotLoadOk Then
            Exit Sub
        End If
        Try
            Dim str As New StringBuilder
            ' dates(0) is the start of the range and dates(1) its end; only these two entries are
            ' used.
            Dim dates = UcTwoDates1.GetDates
            Dim M As Integer = dates(1).Month - dates(0).Month + 1
            str.Append("SELECT   Customers.CustomerID, Customers.CompanyName as 客户, Customers.ContactName as 联系人, ")
            str.Append(" Customers.TaxNumber, YEAR(Orders.OrderDate) AS 年份, ")

            Dim i1 As Integer
            Dim v1 As Integer

            ' Month columns start two months before the month of the first date (dates(0)) and run to
            ' the month of the last (dates(1)); zero or negative values wrap back into the prior year.
            ' With months 2 and 5, i1 runs 0..5, giving columns 12,1,2,3,4,5; with month 1 in
            ' both, i1 runs -1..1, giving 11,12,1.
            For i1 = dates(0).Month - 2 To dates(1).Month
                If i1 > 0 Then
                    v1 = i1
                Else
                    v1 = 12 + i1
                End If
                全局调试.Log(v1 & "月", "", DORVOLIO.Enums.调试级别.一般)
                ' Each column sums SubTotal only for orders whose month equals v1, whatever their
                ' year. The trailing comma is closed off by the Prepaid column appended next.
                str.Append("SUM(CASE WHEN month(OrderDate) = " & v1 &
                           " THEN SubTotal ELSE 0 END) AS [" & v1 & "月],")
            Next
            ' These totals come straight from the Customers row, so the date range does not limit
            ' them. For example, ConsumerOnOrder 500 and Prepaid 200 give 应付款 300.
            str.Append("Customers.Prepaid as 总付款,  Customers.ConsumerOnOrder as 总消费, Customers.ConsumerOnOrder - Customers.Prepaid AS 应付款 ")
            str.Append("FROM      Orders LEFT OUTER JOIN ")
            str.Append("       Customers ON Orders.CustomerID = Customers.CustomerID ")

            ' The lower date bound is dates(0) moved by this many months. With both dates in the
            ' same month it is -2, two months back, matching the first column; with months 2 and 5
            ' it is +1.
            i1 = dates(1).Month - dates(0).Month - 2
            ' Both dates are joined into the SQL as plain strings, so their text follows the
            ' current culture's date format. Only orders with Final = 1 and status 已结账 are
            ' counted.
            str.Append("WHERE   (Orders.OrderDate BETWEEN '" & dates(0).AddMonths(i1) & "' AND '" & dates(1) & "') AND (Orders.Final = 1) AND (Orders.Status = N'已结账') ")
            ' Grouping by year as well as customer means that a range crossing New Year gives a
            ' customer one row per year. Each row's month columns add up only that year's orders.
            str.Append("GROUP BY YEAR(Orders.OrderDate), Customers.CustomerID, Customers.CompanyName, Customers.ContactName,  ")
            str.Append("            Customers.Phone, Customers.TaxNumber, Customers.Prepaid, Customers.ConsumerOnOrder ")
            str.Append("ORDER BY Customers.CustomerID")
            全局调试.Log(str.ToString, "", DORVOLIO.Enums.调试级别.一般)
            sql_tb(str.ToString)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs any SELECT text and binds the result to DataGridView1. Errors inside it are swallowed,
    ''' so a failed query leaves the title showing 读取中... and shows no message.
    ''' </summary>
    Private Sub sql_tb(sqlstr As String)
        Try
            Text = ("读取中...")
            Try
                ' Detaching the old source before clearing rows keeps Rows.Clear from acting on a
                ' data-bound grid. A failure here is ignored so the new query still runs.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
            Catch ex As Exception

            End Try

            sqlstr = AdvJSON(sqlstr, True)
            Dim dt = _state.fsql.Ado.ExecuteDataTable(sqlstr, Nothing)
            DataGridView1.DataSource = dt

            Text = ("记录行数:" & DataGridView1.RowCount)
            Cursor = System.Windows.Forms.Cursors.Arrow

            ' Column 0 is CustomerID, the first column selected. It is hidden but still readable
            ' by name, which the context-menu handlers rely on.
            DataGridView1.Columns(0).Visible = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormCustomerConsumerTrends_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Me.查看客户经营历程ToolStripMenuItem.Enabled = DORVOLIO.vb.AuthoritysOld.ReportHide
        DORVOLIO.winformCtrl.setBackColor(Me, "ReportBG")

        ' Hands ButtonOrderMonthF to the date control as its query button.
        UcTwoDates1.Btn查询按钮 = ButtonOrderMonthF
        UcTwoDates1.ComboBoxMes.Enabled = DORVOLIO.vb.AuthoritysOld.ReportMonth

        日期控件非月报表权限只显示7天(UcTwoDates1.DateTimePickerMonthF)
        日期控件非月报表权限只显示7天(UcTwoDates1.DateTimePickerMonthF_end)
        Try
            ' The index is zero-based, so January selects 0. NotLoadOk is cleared only after this
            ' assignment, so a query click raised while it is being set still returns early.
            UcTwoDates1.ComboBoxMes.SelectedIndex = Now.Month - 1 : NotLoadOk = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Shows the customer picker modally. Only a Yes result, together with a nonzero chosen
            ' id, leads to a query.
            Dim FormCustomer = My.Forms.FormCustomer.ShowDialog()
            If FormCustomer = System.Windows.Forms.DialogResult.Yes Then
                If Convert.ToDouble(My.Forms.FormCustomer.id_from_Customer_list) <> 0 Then
                    If NotLoadOk Then
                        Exit Sub
                    End If
                    Try
                        Dim cid = Convert.ToInt32(My.Forms.FormCustomer.id_from_Customer_list)
                        Dim str As New StringBuilder
                        Dim dates = UcTwoDates1.GetDates
                        Dim M As Integer = dates(1).Month - dates(0).Month + 1
                        str.Append("SELECT   Customers.CustomerID, Customers.CompanyName as 客户, Customers.ContactName as 联系人, ")
                        str.Append(" Customers.TaxNumber, YEAR(Orders.OrderDate) AS 年份, ")

                        Dim i1 As Integer
                        Dim v1 As Integer

                        For i1 = dates(0).Month - 2 To dates(1).Month
                            If i1 > 0 Then
                                v1 = i1
                            Else
                                v1 = 12 + i1
                            End If
                            全局调试.Log(v1 & "月", "", DORVOLIO.Enums.调试级别.一般)
                            str.Append("SUM(CASE WHEN month(OrderDate) = " & v1 &
                                       " THEN SubTotal ELSE 0 END) AS [" & v1 & "月],")
                        Next
                        str.Append("Customers.Prepaid as 总付款,  Customers.ConsumerOnOrder as 总消费, Customers.ConsumerOnOrder - Customers.Prepaid AS 应付款 ")
                        str.Append("FROM      Orders LEFT OUTER JOIN ")
                        str.Append("       Customers ON Orders.CustomerID = Customers.CustomerID ")

                        i1 = dates(1).Month - dates(0).Month - 2
                        ' This is the same query as ButtonOrderMonthF_Click with one customer
                        ' filter added. cid is an Int32, so only its digits are joined into the
                        ' text.
                        str.Append("WHERE   (Orders.OrderDate BETWEEN '" & dates(0).AddMonths(i1) & "' AND '" & dates(1) & "') AND (Orders.Final = 1) AND (Orders.Status = N'已结账') " & "and Customers.CustomerID=" & cid)
                        str.Append(" GROUP BY YEAR(Orders.OrderDate), Customers.CustomerID, Customers.CompanyName, Customers.ContactName,  ")
                        str.Append("            Customers.Phone, Customers.TaxNumber, Customers.Prepaid, Customers.ConsumerOnOrder ")
                        str.Append("ORDER BY Customers.CustomerID")
                        全局调试.Log(str.ToString, "", DORVOLIO.Enums.调试级别.一般)
                        sql_tb(str.ToString)

                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                Else
                    ' A Yes result with id 0 means no row was chosen. The hint is shown in Spanish
                    ' or Chinese depending on the saved language.
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("porfavor,selecion cliente por doble clic o pulse entro")
                    Else
                        MsgBox("请双击或者按回车选择客户")
                    End If
                End If
            End If
            ' Disposing the default instance means the next My.Forms.FormCustomer access builds a
            ' fresh picker.
            My.Forms.FormCustomer.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 查看客户资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看客户资料ToolStripMenuItem.Click
        Try

            Dim fc As New FormCustomerDetails
            ' Uses the row of the current cell. With no current cell or an empty grid, the
            ' exception is swallowed and nothing opens.
            Dim cid = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("CustomerID").Value.ToString()
            fc.Edit_CustomerID = CInt(cid)
            fc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 查看客户图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看客户图片ToolStripMenuItem.Click

        Try

            ' Does exactly the same as the customer-details item: it opens FormCustomerDetails for
            ' the selected row.
            Dim fc As New FormCustomerDetails
            Dim cid = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("CustomerID").Value.ToString()
            fc.Edit_CustomerID = CInt(cid)
            fc.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub 查看客户经营历程ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看客户经营历程ToolStripMenuItem.Click
        Try
            My.Forms.FormPayMode.Show()
            ' The form is shown first and then given the customer id read from the hidden
            ' CustomerID column.
            My.Forms.FormPayMode.load_cid(CInt(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("CustomerID").Value))
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
