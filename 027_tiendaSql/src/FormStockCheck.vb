' Lets a user look up stock rows for a product and pick one of them. The caller sets the public
' fields and shows the form. On load, a positive ProductID1 runs FindFormOrders, which fills the
' grid, compares stock against qty and refreshes the total in QuantityTotalLabel1. Find,
' ButtonMove and ButtonOK reuse the same grid. ButtonOK writes the chosen row into the Se_ fields
' for the caller to read.
Imports System.Data.SqlClient
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormStockCheck
    ''' <summary>
    ''' ProductID1 and SelectStockId must be set before the form loads, because FindFormOrders reads
    ''' them for the units sum and the grid fill.
    ''' </summary>
    Public ProductID1 As Integer
    Public Almcen_Org As Integer
    Public sql_txt2 As String
    Public Se_StockID As Integer
    Public Se_StockName As String
    ''' <summary>
    ''' With the default of -1, FindFormOrders never warns, and ButtonOK accepts any row whose Units
    ''' is zero or more.
    ''' </summary>
    Public qty As Integer = -1
    ''' <summary>
    ''' When true, the grid is filled by FillByPIDAll instead of FillByStockProductID, and ButtonOK
    ''' skips the quantity check.
    ''' </summary>
    Public showallstock As Boolean = False
    ''' <summary>
    ''' Se_StockID, Se_StockName and Se_qty are outputs that ButtonOK sets from the selected row.
    ''' </summary>
    Public Se_qty As Integer = 0
    Public SelectStockId As Integer = 0

    Private Sub TextBoxFind_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxFind.TextChanged
        If (My.Settings.ProductListSmartFill = True And My.Settings.Remote_User = False) Then
        End If
    End Sub

    Public Sub FindFormProducts(pid As Integer)
        Try
            If showallstock Then
                StockDetailsTableAdapter.FillByPIDAll(JalvitiaDataSet.StockDetails, pid)
            Else
                StockDetailsTableAdapter.FillByStockProductID(JalvitiaDataSet.StockDetails, pid)
            End If

            WindowState = FormWindowState.Normal
            ' When the fill returns no rows the text box is cleared, and the total is always
            ' refreshed.
            If StockDetailsDataGridView.Rows.Count > 0 Then
                ' Keeping the first row's UserCode in sql_txt2 lets ButtonMove tell later whether
                ' the search box still holds this code.
                Me.sql_txt2 = CStr(StockDetailsDataGridView.Rows(0).Cells("UserCode").Value)
            Else
                Me.sql_txt2 = ""
            End If
            Me.TextBoxFind.Text = sql_txt2
            QuantityTotal()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub FindFormOrders()
        Try
            Dim que As Integer = 0
            Try
                ' Any failure or non-numeric result leaves que at 0, so a qty above zero then
                ' triggers the shortage warning.
                Dim result As String = ModuleMain.SQL_quiry1("SELECT SUM(Units) AS Units  FROM  Stock where ProductID=" & ProductID1 & " and StockId=" & SelectStockId & " GROUP BY StockId", True, False)
                If IsNumeric(result) Then
                    que = CInt(result)
                End If
            Catch ex As Exception
            End Try

            If showallstock Then
                Try
                    StockDetailsTableAdapter.FillByPIDAll(JalvitiaDataSet.StockDetails, ProductID1)
                Catch ex As Exception
                End Try

            Else
                StockDetailsTableAdapter.FillByStockProductID(JalvitiaDataSet.StockDetails, ProductID1)
            End If
            Try
                If StockDetailsDataGridView.Rows.Count > 0 Then
                    ' The code is copied only when the first row has a UserCode, so a null leaves
                    ' the earlier text in the box.
                    If Not StockDetailsDataGridView.Rows(0).Cells("UserCode").IsNull Then
                        Me.sql_txt2 = CStr(StockDetailsDataGridView.Rows(0).Cells("UserCode").Value)
                        Me.TextBoxFind.Text = sql_txt2
                    End If
                End If
            Catch ex As Exception
            End Try
            Me.Label1.Text = CStr(qty)
            QuantityTotal()
            ' For example, qty 10 with que 4 shows the warning, while qty 10 with que 12 does not.
            ' The warning does not stop the form.
            If qty > 0 And que < qty Then
                MsgBox("注意:库位库存不足!", MsgBoxStyle.Exclamation, "库位库存不足")
            End If
        Catch ex As Exception
            ' Only the fill and the label update sit outside inner Try blocks, so this message
            ' shows when one of those fails.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub QuantityTotal()
        Try
            Dim Quantity_total As Integer = 0
            ' Each row is converted inside its own Try, so one bad Units value drops only that row
            ' from the sum. For example, Units of 3, empty and 5 give a total of 8.
            For i As Integer = 0 To StockDetailsDataGridView.RowCount - 1
                Try
                    If StockDetailsDataGridView.Rows(i).Cells("Units").IsNotNullNotEmpty() Then
                        Dim TotalInt As Integer = CInt(StockDetailsDataGridView.Rows(i).Cells("Units").Value)
                        Quantity_total += TotalInt
                    End If
                Catch ex As Exception
                End Try
            Next
            QuantityTotalLabel1.Text = CStr(Quantity_total)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormStockCheck_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ComboBoxSqlType.SelectedIndex = 0

        Try
            ' A ProductID1 of zero or less opens the form with an empty grid until the user
            ' searches.
            If ProductID1 > 0 Then
                FindFormOrders()
            End If

        Catch ex As Exception
            MsgBox("NO HAY DATOS")

        End Try
    End Sub

    Public Sub ButtonFind_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFind.Click
        Find()
    End Sub

    Public Sub Find()
        If TextBoxFind.Text = "" Then
            Me.StockDetailsTableAdapter.Fill(Me.JalvitiaDataSet.StockDetails)
        Else
            Dim SSelect As String = ""
            ' Index 0 matches text anywhere, 1 matches the text exactly, 2 matches a prefix and 3
            ' matches a suffix. For example, "AB" becomes "%AB%" under index 0. Any other index
            ' leaves SSelect empty.
            Select Case ComboBoxSqlType.SelectedIndex
                Case 0
                    SSelect = "%" & TextBoxFind.Text & "%"
                Case 1
                    SSelect = TextBoxFind.Text
                Case 2
                    SSelect = TextBoxFind.Text & "%"
                Case 3
                    SSelect = "%" & TextBoxFind.Text
            End Select

            ' Index 0 of ComboBox1 searches by user code, and any other index searches by stock
            ' name.
            If ComboBox1.SelectedIndex = 0 Then
                Me.StockDetailsTableAdapter.FillByUserCode(Me.JalvitiaDataSet.StockDetails, SSelect)
            Else
                StockDetailsTableAdapter.FillByStockName(Me.JalvitiaDataSet.StockDetails, SSelect)
            End If
        End If
        QuantityTotal()
    End Sub

    Private Sub StockDetailsDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDetailsDataGridView.CellContentClick
    End Sub

    Private Sub ButtonMove_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMove.Click

        Try
            My.Forms.FormStockMoveOrders.LinkLabel1.Visible = True
            ' If no row is current this throws, the Catch below swallows it, and no move form
            ' opens.
            My.Forms.FormStockMoveOrders.ProductID1 = CInt(StockDetailsDataGridView.Rows(StockDetailsDataGridView.CurrentRow.Index).Cells("ProductID").Value)
            My.Forms.FormStockMoveOrders.ShowDialog()
            ' Disposing the default instance means the next My.Forms access builds a fresh move
            ' form.
            My.Forms.FormStockMoveOrders.Dispose()

            ' This refills by the user's search in TextBoxFind, or by the product's code when the
            ' box still holds the code that the product lookup put there.
            If sql_txt2 <> "" AndAlso TextBoxFind.Text = sql_txt2 Then
                Me.StockDetailsTableAdapter.FillByUserCode(Me.JalvitiaDataSet.StockDetails, sql_txt2)
                QuantityTotal()
            Else
                Find()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        If StockDetailsDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' These fields are set before the quantity check, so they hold the clicked row even when
        ' the selection is then refused.
        Se_StockID = CInt(StockDetailsDataGridView.Rows(StockDetailsDataGridView.CurrentRow.Index).Cells("StockId").Value)
        Se_StockName = CStr(StockDetailsDataGridView.Rows(StockDetailsDataGridView.CurrentRow.Index).Cells("StockName").Value)
        Se_qty = 0
        If (showallstock = True Or My.Settings.OrderCheckStock = False) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf My.Settings.OrderCheckStock = True Then
            If StockDetailsDataGridView.Rows(StockDetailsDataGridView.CurrentRow.Index).Cells("Units").IsNotNullNotEmpty() Then
                Se_qty = CInt(StockDetailsDataGridView.Rows(StockDetailsDataGridView.CurrentRow.Index).Cells("Units").Value)
            End If
            ' For example, qty 5 with Units 3 shows the message and keeps the form open, while
            ' Units 7 accepts the row. A qty of 0 always leads to the message.
            If qty <> 0 And Se_qty >= qty Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                MsgBox("请选择别的库位")
                Exit Sub
            End If
        End If

        ' Close runs only after one of the branches above has set DialogResult to OK.
        Me.Close()

    End Sub
End Class
End Namespace
