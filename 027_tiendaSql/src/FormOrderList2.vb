' Lists orders and their lines for a date range picked with two date pickers, and can narrow the
' list to one customer. ButtonOrderMonthF_Click does the range load: it fills PayMode2Dates and
' PayMode2DatesDetails for that range and reloads all of Order_Details. Load, the month combo and
' the menu items reach this load, or the other buttons, through PerformClick instead of calling
' the loaders themselves. The customer filter copies an ID from the FormCustomer dialog into
' id_from_Customer and sets it back to 0 after one filtered load. The open buttons act on the
' current row of DataGridView2.
Imports System.Data.SqlClient
Namespace tienda_Sql
Public Class FormOrderList2
    ''' <summary>
    ''' Carries the customer picked in FormCustomer over to the filtered fill in Button1_Click. It
    ''' is set back to 0 after each filtered load, so every filter needs a new choice.
    ''' </summary>
    Public id_from_Customer As String = "0"
    Private Sub ButtonOrderMonthF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrderMonthF.Click
        Try

            ' Both adapters get the same range; .Date drops the time of day from each picker
            ' value.
            Me.PayMode2DatesTableAdapter.Fill(Me.JalvitiaDataSet.PayMode2Dates, DateTimePickerMonthF.Value.Date, DateTimePickerMonthF_end.Value.Date)
            Me.PayMode2DatesDetailsTableAdapter.Fill(Me.JalvitiaDataSet.PayMode2DatesDetails, DateTimePickerMonthF.Value.Date, DateTimePickerMonthF_end.Value.Date)
            ' Order_Details is filled with no parameters, so the whole table is loaded and the
            ' child grid can show lines for any order in the range.
            Me.Order_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Order_Details)
        Catch ex As Exception
            ' Fills that finished before the failure keep their new rows.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>The lines grid shows the lines of the order picked (ModuleMain.显示子行).</summary>
    Private Sub PayMode2DatesDetailsBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles PayMode2DatesDetailsBindingSource.CurrentChanged
        显示子行(Order_DetailsDataGridView, Order_DetailsBindingSource, PayMode2DatesDetailsBindingSource.Current, "FK_Order_Details_Orders1")
    End Sub

    Private Sub FormOrderList2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono lays the 号码 box out as wide as its text, 1 px while empty (what was typed was not seen, and Home or End in
        ' it hung the program): its text box keeps the designer's width.
        ToolStripTextBoxFind.TextBox.MinimumSize = New Size(100, 0)
        ' Runs the button's own handler, so the form opens showing the range from the pickers'
        ' starting values.
        Me.ButtonOrderMonthF.PerformClick()
    End Sub

    Private Sub 客户资料ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 客户资料ToolStripMenuItem.Click
        ' The menu item and the button share one handler through PerformClick.
        Me.ButtonCus.PerformClick()
    End Sub

    Private Sub 打开单据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开单据ToolStripMenuItem.Click
        ' Same as the customer menu item, for opening the order.
        Me.ButtonOpenOrders.PerformClick()
    End Sub

    ''' <summary>
    ''' Same steps as Button2_Click, below.
    ''' </summary>
    Private Sub ToolStripButtonOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            FormOrders.Close()
            ' If no cell is current, CurrentCell is Nothing, and the exception reaches the message
            ' below.
            Load_Order_ID = DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("OrderID").Value
            FormOrders.Show()
        Catch ex As Exception
            MsgBox("打开单据失败 " + ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


            Dim form = New FormCustomerDetails
            ' Any failure here, such as an empty grid, is swallowed without a message.
            form.Edit_CustomerID = DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("CustomerID").Value
            form.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The customer chosen in the list (Enter or double-click) is the filter.
            If FormCustomer.ShowDialog() = DialogResult.Yes Then id_from_Customer = FormCustomer.id_from_Customer_list
            Try
                ' id_from_Customer is a String compared numerically with 0; it starts as "0".
                If id_from_Customer <> 0 Then
                    ' Same date range as the unfiltered load, plus the customer ID. Order_Details
                    ' is not reloaded here.
                    Me.PayMode2DatesTableAdapter.FillByCustomerID(Me.JalvitiaDataSet.PayMode2Dates, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date, id_from_Customer)
                    Me.PayMode2DatesDetailsTableAdapter.FillByCustomerID(Me.JalvitiaDataSet.PayMode2DatesDetails, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date, id_from_Customer)
                    ' Sets the ID back, so clicking again without a new choice shows the message
                    ' instead of reusing the last customer.
                    id_from_Customer = 0

                Else
                    MsgBox("请按回车选择客户")
                End If



            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try


            ' Reached whether the filtered fill worked or not, because the inner Try catches its
            ' errors.
            FormCustomer.Close()
        Catch ex1 As Exception

        End Try


    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub
    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        ' Reloads the whole Order_Details table, so the child grid picks up lines changed since
        ' the last load.
        Me.Order_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Order_Details)
    End Sub
    Private Sub ComboBoxMes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        Select Case ComboBoxMes.Text

            ' Each case sets the first and last day of one month, from 1 to 12, then reloads
            ' through the button.
            Case "一月"
                ' The dates are built from the current year,
                ' so the month picked always falls in this year.
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 1, 1)
                ' January's last day is written in as 31, as are the fixed last days in the later
                ' cases.
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 1, 31)

                Me.ButtonOrderMonthF.PerformClick()
            Case "二月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 2, 1)
                ' February's end comes from Date.DaysInMonth for the start picker's year, which
                ' was just set to this year. A leap year gives the 29th; any other year gives the
                ' 28th.
                Me.DateTimePickerMonthF_end.Value = New Date(Me.DateTimePickerMonthF.Value.Year, 2, Date.DaysInMonth(Me.DateTimePickerMonthF.Value.Year, 2))

                Me.ButtonOrderMonthF.PerformClick()
            Case "三月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 3, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 3, 31)

                Me.ButtonOrderMonthF.PerformClick()
            Case "四月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 4, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 4, 30)

                Me.ButtonOrderMonthF.PerformClick()
            Case "五月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 5, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 5, 31)

                Me.ButtonOrderMonthF.PerformClick()
            Case "六月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 6, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 6, 30)

                Me.ButtonOrderMonthF.PerformClick()
            Case "七月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 7, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 7, 31)
                ' Without this click the pickers would change but the grids would still show the
                ' old range.
                Me.ButtonOrderMonthF.PerformClick()
            Case "八月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 8, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 8, 31)

                Me.ButtonOrderMonthF.PerformClick()
            Case "九月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 9, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 9, 30)

                Me.ButtonOrderMonthF.PerformClick()
            Case "十月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 10, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 10, 31)

                Me.ButtonOrderMonthF.PerformClick()
            Case "十一月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 11, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 11, 30)

                Me.ButtonOrderMonthF.PerformClick()
            Case "十二月"
                Me.DateTimePickerMonthF.Value = New Date(Date.Today.Year, 12, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Date.Today.Year, 12, 31)

                Me.ButtonOrderMonthF.PerformClick()
        End Select

    End Sub

    Private Sub ButtonCus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCus.Click
        Try
            Dim form = New FormCustomerDetails
            ' Same steps as ToolStripButtonClient_Click; errors are swallowed the same way.
            form.Edit_CustomerID = DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("CustomerID").Value
            form.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenOrders.Click
        Try
            ' FormOrders is closed before the ID is set, and shown again only after Load_Order_ID
            ' holds the current row's OrderID.
            FormOrders.Close()
            Load_Order_ID = DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("OrderID").Value
            FormOrders.Show()
        Catch ex As Exception
            MsgBox("打开单据失败 " + ex.Message)
        End Try
    End Sub
End Class
End Namespace
