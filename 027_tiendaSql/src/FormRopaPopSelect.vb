' Shows a pick-list of products whose fjson fields match the code typed in the search box, lets
' the user edit the Quantity column, and closes with a DialogResult that the caller reads. A load
' starts a background thread, but that thread only calls Invoke, so Save_to_local builds the query
' and sql_tb binds the grid on the UI thread. The grid columns come from the SELECT aliases, and
' the visibility, header, Quantity and export code all look them up by those names. Button3 copies
' each row's code and quantity into the shared PidI, PidC and PidCount before closing with Retry.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Namespace tienda_Sql
Public Class FormRopaPopSelect
    Inherits Form

    ''' <summary>
    ''' Resolved from the application service provider when the form is constructed; its fsql object
    ''' runs every query in sql_tb.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()
    Private Sub FormRopaPopSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Prefills the search box from the shared text so the first load filters on it without any
        ' typing.
        UserCodeTextBox.Text = FormProduct_TextBoxFind_Text
        downloadDatas()
    End Sub
    Private Sub BarCodeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles UserCodeTextBox.KeyDown
        ' Enter in the search box runs a new load with the current text.
        If e.KeyCode = Keys.Enter Then downloadDatas()
    End Sub
    Private Sub sql_tb(sqlstr As String)

        Try

            Try
                ' Clearing runs in its own Try so that a failure here cannot stop the new query
                ' from being bound.
                ProductsDataGridView.DataSource = Nothing
                ProductsDataGridView.Rows.Clear()
                ProductsDataGridView.Columns.Clear()
            Catch ex As Exception

            End Try
            Dim tb As DataTable

            sqlstr = AdvJSON(sqlstr, True)
            tb = _state.fsql.Ado.ExecuteDataTable(sqlstr, Nothing)

            ' Binding replaces the designer columns with columns named after the SELECT aliases.
            ' The lookups below depend on those names. A missing name throws, and the outer Catch
            ' reports the error and skips the remaining setup.
            ProductsDataGridView.DataSource = tb

            Me.Cursor = Cursors.Arrow

            '属性
            ProductsDataGridView.Columns("UserCode").HeaderText = "编号"
            ProductsDataGridView.Columns("UserCode").ReadOnly = True

            ProductsDataGridView.Columns("BarCode").HeaderText = "条码"
            ProductsDataGridView.Columns("BarCode").ReadOnly = True

            ProductsDataGridView.Columns("ProductName").HeaderText = "名字"
            ProductsDataGridView.Columns("ProductName").ReadOnly = True

            ProductsDataGridView.Columns("ProductName2").HeaderText = "名称2"
            ProductsDataGridView.Columns("ProductName2").ReadOnly = True

            ProductsDataGridView.Columns("UnitPrice").HeaderText = "销售价"
            ProductsDataGridView.Columns("UnitPrice").ReadOnly = True

            ProductsDataGridView.Columns("preOrderQty").HeaderText = "销售计划"
            ProductsDataGridView.Columns("preOrderQty").ReadOnly = True

            ProductsDataGridView.Columns("Quantity").HeaderText = "数量"
            ' Quantity is the only editable column, so it is the one value the user changes before
            ' pressing Button3.
            ProductsDataGridView.Columns("Quantity").ReadOnly = False
            ProductsDataGridView.Columns("Quantity").DefaultCellStyle.SelectionBackColor = Color.Black
            ProductsDataGridView.Columns("Quantity").DefaultCellStyle.SelectionForeColor = Color.White
            ProductsDataGridView.Columns("Quantity").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


            ProductsDataGridView.Columns("UnitsInStock").HeaderText = "库存"
            ProductsDataGridView.Columns("UnitsInStock").ReadOnly = True

            ProductsDataGridView.Columns("QuantityPerUnit").HeaderText = "件/包"
            ProductsDataGridView.Columns("QuantityPerUnit").ReadOnly = True

            ProductsDataGridView.Columns("QuantityPerUnit2nd").HeaderText = "件/箱"
            ProductsDataGridView.Columns("QuantityPerUnit2nd").ReadOnly = True

        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
        End Try

    End Sub
    Private Sub reset()
        Try
            ProductsDataGridView.DataSource = Nothing
            ProductsDataGridView.Rows.Clear()
            ProductsDataGridView.Columns.Clear()

        Catch ex As Exception

        End Try
        Try
            ProductsDataGridView.Columns.Add("UserCode", "编号")
            ProductsDataGridView.Columns.Add("BarCode", "条码")
            ProductsDataGridView.Columns.Add("ProductName", "名字")
            ProductsDataGridView.Columns.Add("ProductName2", "名称2")
            ProductsDataGridView.Columns.Add("UnitPrice", "销售价")
            ProductsDataGridView.Columns.Add("UnitsInStock", "库存")
            ProductsDataGridView.Columns.Add("QuantityPerUnit", "件/包")
            ProductsDataGridView.Columns.Add("QuantityPerUnit2nd", "件/箱")
            ProductsDataGridView.Columns.Add("preQty", "进货计划")
            ProductsDataGridView.Columns.Add("Quantity", "数量")



            ' Both settings are read again at display time, so a settings change shows on the next
            ' reset.
            ProductsDataGridView.Columns("QuantityPerUnit2nd").Visible = My.Settings.Use3Units
            ProductsDataGridView.Columns("QuantityPerUnit").Visible = My.Settings.DoubleUnits

            ProductsDataGridView.Columns("UnitsInStock").ReadOnly = True
            ProductsDataGridView.Columns("UnitsInStock").DefaultCellStyle.BackColor = Color.LightGray
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Save_to_local()


        Dim sql As String = ""
        Try
            ' These lines run before the query and again after it because binding rebuilds the
            ' columns; on a fresh grid these columns can be missing, and the Catch ignores that.
            ProductsDataGridView.Columns("QuantityPerUnit2nd").Visible = My.Settings.Use3Units
            ProductsDataGridView.Columns("QuantityPerUnit").Visible = My.Settings.DoubleUnits
        Catch ex As Exception

        End Try
        ' Both preOrderQty and Quantity come from the same fjson key, so each row's Quantity
        ' starts equal to its plan value.
        sql = "SELECT  [UserCode],[BarCode],[ProductName],[ProductName2],[UnitPrice],[UnitsInStock],[QuantityPerUnit],[QuantityPerUnit2nd],dbo.fn_parsejson(fjson, N'preOrderQty') as preOrderQty,dbo.fn_parsejson(fjson, N'preOrderQty') as Quantity   FROM [Products] "
        If My.Settings.BarcodeRopaOrderSerchNoSize Then
            ' With this setting on, the search text is compared with MU and Pcolor joined
            ' together; otherwise it is compared with MU alone. Doubling quotes turns O'K into
            ' O''K, so the text stays inside the SQL literal.
            sql &= " where (dbo.fn_parsejson(fjson, N'MU') + dbo.fn_parsejson(fjson, N'Pcolor')) ='" & UserCodeTextBox.Text.Replace("'", "''") & "'"
        Else
            sql &= " where dbo.fn_parsejson(fjson, N'MU') ='" & UserCodeTextBox.Text.Replace("'", "''") & "'"
        End If


        sql = AdvJSON(sql, True)
        sql_tb(sql)

        Try
            ProductsDataGridView.Columns("QuantityPerUnit2nd").Visible = My.Settings.Use3Units
            ProductsDataGridView.Columns("QuantityPerUnit").Visible = My.Settings.DoubleUnits
        Catch ex As Exception

        End Try

    End Sub
    Private Delegate Sub TestDelegate()
    Private Sub Startinit_Categories()
        Try
            ' Invoke marshals Save_to_local back to the UI thread, which owns the grid; exceptions
            ' from the load are swallowed here.
            Me.Invoke(New TestDelegate(AddressOf Save_to_local))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub downloadDatas()
        ' IsBackground lets the application exit even if this thread is still running.
        Dim downloadDatas1 As New Threading.Thread(AddressOf Startinit_Categories) With {
            .IsBackground = True
        }
        downloadDatas1.Start()
        ProductsDataGridView.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DialogResult = DialogResult.Yes
        Close()

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DialogResult = DialogResult.No
        Close()
    End Sub

    Private Sub ProductsDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProductsDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Handled stops the grid from moving to the next row before the dialog closes with
            ' Yes.
            e.Handled = True
            DialogResult = DialogResult.Yes
            Close()
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Retry tells the caller to read PidI, PidC and PidCount instead of a single selection.
        DialogResult = vbRetry

        Try

            PidCount = 0
            ' ReDim with RowCount as the upper bound gives RowCount + 1 slots, and PidCount
            ' records how many of them hold rows.
            ReDim PidI(ProductsDataGridView.RowCount)
            ReDim PidC(ProductsDataGridView.RowCount)

            Dim i As Integer
            For i = 0 To ProductsDataGridView.RowCount - 1

                ' Lets the UI process pending messages while the rows are copied.
                Application.DoEvents()

                PidI(PidCount) = ProductsDataGridView.Rows(i).Cells("UserCode").Value
                PidC(PidCount) = ProductsDataGridView.Rows(i).Cells("Quantity").Value
                PidCount = PidCount + 1
            Next


        Catch ex As Exception

        End Try
        Close()

    End Sub
    Private Sub NumericUpDownPack_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownPack.ValueChanged
        ' An empty grid has no rows to update.
        If ProductsDataGridView.RowCount = 0 Then
            Return
        End If
        Try
            Dim json As String = """"

            Dim i As Integer

            For i = 0 To ProductsDataGridView.RowCount - 1
                Try

                    ' Rows with no plan value are skipped and keep their Quantity unchanged.
                    If Not ProductsDataGridView.Rows(i).Cells("preOrderQty").IsNotNullNotEmpty Then
                        Continue For
                    End If

                    If ProductsDataGridView.Rows(i).Cells("Quantity").Value Is Nothing OrElse ProductsDataGridView.Rows(i).Cells("Quantity").Value = "" Then
                        ProductsDataGridView.Rows(i).Cells("Quantity").Value = 0
                    End If
                    ' Quantity becomes plan times pack count, so a plan of 3 with the pack control
                    ' at 2 gives 6; a row whose values cannot be multiplied is skipped by the
                    ' inner Catch.
                    ProductsDataGridView.Rows(i).Cells("Quantity").Value = ProductsDataGridView.Rows(i).Cells("preOrderQty").Value * NumericUpDownPack.Value
                Catch ex As System.Exception

                End Try

            Next i

        Catch ex As System.Exception
            MsgBox("Error: " & ex.Message)

        End Try
    End Sub

End Class
End Namespace
