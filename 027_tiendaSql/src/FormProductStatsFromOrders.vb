' Shows order-detail rows in a grid and lets the user open the order behind the current row. Rows
' come either from a wildcard search on the typed text or from find, which loads one product's
' rows and stores its ID in ppid. Button2 then narrows that product's rows with the same pattern.
' Enter in the search box and a context-menu item reuse the button handlers through PerformClick.
Namespace tienda_Sql
Public Class FormProductStatsFromOrders
    ''' <summary>
    ''' Stays 0 until find succeeds, so Button2 passes product 0 before any call to find.
    ''' </summary>
    Dim ppid As Integer
    Private Sub FormProductStatsFromOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        If TextBoxFind.Text = "" Then
            Exit Sub
        End If

        Dim str As String = ""
        ' The combo index picks the wildcard shape: with "ab", 0 gives "%ab%", 1 gives "ab", 2
        ' gives "ab%" and 3 gives "%ab". No selection (-1) falls to the contains form.
        Select Case ComboBoxSqlType.SelectedIndex
            Case 0
                str = "%" & TextBoxFind.Text & "%"
            Case 1
                str = TextBoxFind.Text
            Case 2
                str = TextBoxFind.Text & "%"
            Case 3
                str = "%" & TextBoxFind.Text
            Case Else
                str = "%" & TextBoxFind.Text & "%"
        End Select

        Try
            Order_DetailsTableAdapter.FillByLike(JalvitiaDataSet.Order_Details, str)


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Public Sub find(ByVal pid As Integer)
        Try
            Order_DetailsTableAdapter.FillByProductID(JalvitiaDataSet.Order_Details, pid)
            ' Set only after the fill succeeds, so a failed load keeps the previous product for
            ' Button2.
            ppid = pid
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' FormOrders is closed before Load_Order_ID is taken from the current row's OrderID
            ' cell and is shown again afterwards. A missing current cell throws and ends in the
            ' message box.
            FormOrders.Close()
            Load_Order_ID = Convert.ToInt32(Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)

            FormOrders.Show()
        Catch ex As Exception
            MsgBox("打开单据失败 " + ex.Message)
        End Try
        
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Button1.PerformClick()
    End Sub

    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonFind.PerformClick()

        End If
    End Sub

    Private Sub TextBoxFind_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFind.TextChanged

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Try
            Dim str As String = ""
            Select Case ComboBoxSqlType.SelectedIndex
                Case 0
                    str = "%" & TextBoxFind.Text & "%"
                Case 1
                    str = TextBoxFind.Text
                Case 2
                    str = TextBoxFind.Text & "%"
                Case 3
                    str = "%" & TextBoxFind.Text
                Case Else
                    str = "%" & TextBoxFind.Text & "%"
            End Select
            ' Unlike ButtonFind, empty text is not rejected here, so index 0 sends "%%".
            Order_DetailsTableAdapter.FillByNamePID(JalvitiaDataSet.Order_Details, ppid, str)


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick

    End Sub

    Private Sub DataG_MouseDown(sender As Object, e As MouseEventArgs) Handles Order_DetailsDataGridView.MouseDown
        ' With no rows there is nothing to hit-test or select.
        If Order_DetailsDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        ' MousePosition is in screen coordinates, so it is converted to grid coordinates before
        ' HitTest.
        Dim dgPoint As Point = Order_DetailsDataGridView.PointToClient(MousePosition)
        If e.Button = MouseButtons.Right Then
            ' RowIndex -1 means the pointer is over a header or empty area rather than a row.
            If Not Order_DetailsDataGridView.HitTest(dgPoint.X, dgPoint.Y).RowIndex = -1 Then
                ' A right-click on an already selected row keeps the existing multi-row selection.
                ' Any other row replaces the selection with its first cell.
                If Not Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.HitTest(dgPoint.X, dgPoint.Y).RowIndex).Selected = True Then
                    Order_DetailsDataGridView.ClearSelection()
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.HitTest(dgPoint.X, dgPoint.Y).RowIndex).Cells(0).Selected = True
                End If
            End If
        End If
    End Sub

End Class
End Namespace
