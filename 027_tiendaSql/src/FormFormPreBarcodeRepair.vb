' A Windows form for assigning pre-registered barcodes to the rows of a product grid. The caller
' sets PCount, PID and Format before showing it, and these three fields choose which search runs
' and whether picking is allowed. Pressing Enter in TextBox1 fills the PreBarcode table through
' one of several table adapter queries, listed in PreBarcodeDataGridView. A candidate can be taken
' by double-click, by Enter or by the auto-select timer. Each pick copies its values into the
' current product row, removes the candidate and moves down. OK stamps the order ID on every
' assigned record and passes the joined barcodes back through 销售静态变量.
Namespace tienda_Sql
Public Class FormFormPreBarcodeRepair
    ''' <summary>
    ''' Number of barcodes expected, shown only in the completion prompt.
    ''' </summary>
    Public PCount As Integer = 1
    ''' <summary>
    ''' Zero means no product filter; any other value restricts searches to that product and enables
    ''' auto-selection.
    ''' </summary>
    Public PID As Integer = 0
    ''' <summary>
    ''' Empty means search only; "orders" is the only value that lets a candidate be copied into the
    ''' product grid.
    ''' </summary>
    Public Format As String = ""
    Private Sub FormFormPreBarcodeRepair_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' The setting is in seconds, so 5 gives a 5000 ms interval until NumericUpDown1 changes
        ' it.
        Timer1.Interval = My.MySettings.Default.PreBarcodeAutoSelectTimeOut * 1000


    End Sub


    Private Sub FormFormPreBarcodeRepair_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            TextBox1.Focus()
            TextBox1.SelectAll()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()

        End If


    End Sub


    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        TextBox1.SelectAll()

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' Stops when there is nothing to save or the form is in search-only mode; both sides of Or
        ' are evaluated.
        If ProductsDataGridView.RowCount = 0 Or Format = "" Then
            MsgBox("目前列表为空，终止．", MsgBoxStyle.Information, "处理提示")
            Exit Sub
        End If
        Dim i As Integer
        Dim codes As String = ""
        ' Rows with no ID2 were never matched and are skipped, so they add neither an update nor a
        ' barcode.
        For i = 0 To ProductsDataGridView.RowCount - 1
            Try
                If ProductsDataGridView.Rows(i).Cells("ID2").Value IsNot Nothing Then
                    Dim orderId As Long
                    ' If the order ID text does not parse as a Long, the database row is left
                    ' unchanged, but its barcode is still collected below.
                    If Long.TryParse(FormOrders.OrderIDTextBox.Text, orderId) Then
                        ModuleMain.SQL_quiry1("UPDATE PuechasePreBarcode SET [OrderID]= " & orderId & " WHERE  ID= " & CLng(ProductsDataGridView.Rows(i).Cells("ID2").Value), False, False)
                    End If
                    ' Keeps the window responsive between the per-row updates.
                    Application.DoEvents()
                    ' Builds a comma-separated list, so barcodes A and B give "A,B" with no
                    ' leading comma.
                    If codes.Length > 0 Then
                        codes = codes + "," & ProductsDataGridView.Rows(i).Cells("BarCode").Value
                    Else
                        codes = ProductsDataGridView.Rows(i).Cells("BarCode").Value
                    End If
                End If
            Catch ex As Exception

            End Try

        Next
        ' The joined list is handed over through this shared object instead of a return value.
        Dim u1 As 销售静态变量 = 销售静态变量.Create
        u1.BarcodeFinished = codes
        Try
            ' Only without a product filter is the first row's user code passed on, and
            ' FormOrders' timer is then started to pick it up.
            If PID = 0 Then
                u1.id_from_nemu = ProductsDataGridView.Rows(0).Cells("Usercode").Value
                FormOrders.TimerUserCodeFromProduct.Enabled = True
            End If
        Catch ex As Exception

        End Try

        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()

    End Sub

    Private Sub PreBarcodeDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles PreBarcodeDataGridView.CellDoubleClick
        Try
            ' Outside "orders" mode a double-click copies nothing and only the completion check
            ' below runs.
            If Format = "orders" Then

                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("BarCode").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("BarcodeOrg").Value
                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("ID2").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("ID").Value
                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("Usercode").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("UserCode1").Value
                Timer1.Enabled = False
                PreBarcodeDataGridView.Rows.RemoveAt(PreBarcodeDataGridView.CurrentRow.Index)
                ' On the last product row this index is past the end, so the exception is
                ' swallowed and the last row stays current, which is what lets the check below
                ' fire.
                ProductsDataGridView.CurrentCell = ProductsDataGridView.Item(0, ProductsDataGridView.CurrentRow.Index + 1)
            End If
        Catch ex As Exception

        End Try

        Try

            ' The confirmation appears only once the cursor rests on the last product row and that
            ' cell holds a value.
            If ProductsDataGridView.CurrentRow.Index = ProductsDataGridView.RowCount - 1 And ProductsDataGridView.CurrentCell.Value IsNot Nothing Then
                If MsgBox("已经输入完成" & PCount & "个成品条码，请确认数据是否正确，然后按回车返回进货界面.", MsgBoxStyle.YesNo, "系统提示") = MsgBoxResult.Yes Then
                    ButtonOK.Focus()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then


                ' With no product and no format, only searching is possible, and an empty box
                ' leaves the list unchanged.
                If PID = 0 And Format = "" Then


                    If TextBox1.Text.Length = 0 Then
                    Else

                        If CheckBoxSold.Checked Then
                            PreBarcodeTableAdapter.FillBy3CODES_AllStatus(JalvitiaDataSet.PreBarcode, TextBox1.Text)
                        Else
                            PreBarcodeTableAdapter.FillBy3CODES(JalvitiaDataSet.PreBarcode, TextBox1.Text)
                        End If


                    End If

                Else

                    ' With a format but no product, an empty box also does nothing; the "NoOID"
                    ' query is used unless CheckBoxSold is checked.
                    If PID = 0 Then

                        If TextBox1.Text.Length > 0 Then
                            If CheckBoxSold.Checked Then
                                PreBarcodeTableAdapter.FillBy3CODES_AllStatus(JalvitiaDataSet.PreBarcode, TextBox1.Text)
                            Else
                                PreBarcodeTableAdapter.FillBy3Codes_NoOID(JalvitiaDataSet.PreBarcode, TextBox1.Text)
                            End If
                        End If

                    Else

                        ' With a product, an empty box loads all of that product's candidates
                        ' instead of doing nothing.
                        If TextBox1.Text.Length = 0 Then
                            PreBarcodeTableAdapter.FillByPID_NoOid(JalvitiaDataSet.PreBarcode, PID)
                        Else
                            PreBarcodeTableAdapter.FillBy3Codes_PID_NoOID(JalvitiaDataSet.PreBarcode, TextBox1.Text, PID)
                        End If

                        ' The navigator's count text is compared numerically. One match always
                        ' arms the timer, while several matches arm it only when CheckBox1 is
                        ' checked.
                        If BindingNavigatorCountItem.Text = 1 Then
                            Label1.Visible = True
                            Label1.Text = "查找到一个商品,双击或者按回车确认选择." & NumericUpDown1.Value & "秒后自动选择"
                            Timer1.Enabled = True

                        ElseIf CheckBox1.Checked And BindingNavigatorCountItem.Text > 1 Then
                            Label1.Visible = True
                            Label1.Text = "查找到多个商品,." & NumericUpDown1.Value & "秒后自动选择第一个商品"
                            Timer1.Enabled = True
                        End If


                    End If


                End If


            ElseIf e.KeyCode = Keys.Down Then
                ' Down arrow moves focus into the candidate list so Enter can pick a row there.
                PreBarcodeDataGridView.Focus()
            End If


        Catch ex As Exception
            ' Search errors are shown to the user rather than ignored.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged



    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' Disabled first so the tick fires once; the pick below always takes candidate row 0,
            ' the first match.
            Timer1.Enabled = False
            Label1.Text = "添加到选择列表"

            ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("BarCode").Value = PreBarcodeDataGridView.Rows(0).Cells("BarcodeOrg").Value
            ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("ID2").Value = PreBarcodeDataGridView.Rows(0).Cells("ID").Value

            ' Removing the taken candidate keeps it from being assigned to a second product row.
            PreBarcodeDataGridView.Rows.RemoveAt(0)
            Try
                ' Fails silently on the last row, leaving the cursor there for the completion
                ' check.
                ProductsDataGridView.CurrentCell = ProductsDataGridView.Item(0, ProductsDataGridView.CurrentRow.Index + 1)
            Catch ex As Exception

            End Try

            ' The timer is stopped before the pick, so one match is taken once per Enter.
            Timer1.Enabled = False
            Label1.Visible = False
            ' Clearing the box readies it for the next scan.
            TextBox1.Text = ""

            Try

                If ProductsDataGridView.CurrentRow.Index = ProductsDataGridView.RowCount - 1 And ProductsDataGridView.CurrentCell.Value IsNot Nothing Then
                    If MsgBox("已经输入完成" & PCount & "个成品条码，请确认数据是否正确，然后按回车返回进货界面.", MsgBoxStyle.YesNo, "系统提示") = MsgBoxResult.Yes Then
                        ButtonOK.Focus()
                    End If
                End If
            Catch ex As Exception

            End Try


        Catch ex As Exception

        End Try


    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' Value 3 gives a 3000 ms interval.
        Timer1.Interval = NumericUpDown1.Value * 1000
    End Sub

    Private Sub PreBarcodeDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles PreBarcodeDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marks Enter as handled so the grid does not act on it as well, and the selected
            ' candidate row is still current when sold reads it.
            e.Handled = True


            sold()

        End If


    End Sub

    ''' <summary>
    ''' Does the same as the double-click handler: in "orders" mode it copies the current
    ''' candidate's BarcodeOrg, ID and UserCode1 into the current product row, removes the candidate
    ''' and advances, then asks for confirmation once the last row is filled.
    ''' </summary>
    Private Sub sold()
        Try
            If Format = "orders" Then
                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("BarCode").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("BarcodeOrg").Value
                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("ID2").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("ID").Value
                ProductsDataGridView.Rows(ProductsDataGridView.CurrentRow.Index).Cells("Usercode").Value = PreBarcodeDataGridView.Rows(PreBarcodeDataGridView.CurrentRow.Index).Cells("UserCode1").Value
                Timer1.Enabled = False
                PreBarcodeDataGridView.Rows.RemoveAt(PreBarcodeDataGridView.CurrentRow.Index)
                ProductsDataGridView.CurrentCell = ProductsDataGridView.Item(0, ProductsDataGridView.CurrentRow.Index + 1)
            End If
        Catch ex As Exception

        End Try

        Try

            If ProductsDataGridView.CurrentRow.Index = ProductsDataGridView.RowCount - 1 And ProductsDataGridView.CurrentCell.Value IsNot Nothing Then
                If MsgBox("已经输入完成" & PCount & "个成品条码，请确认数据是否正确，然后按回车返回进货界面.", MsgBoxStyle.YesNo, "系统提示") = MsgBoxResult.Yes Then
                    ButtonOK.Focus()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
