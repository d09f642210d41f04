' Moves units of one product from a selected source stock row to a destination stock location,
' recording each move as a pair of Stock rows. init loads the product and the source grid, and
' works out the destination's current units (UinStock) and how many to move to reach
' ModuleMain.StockMoveOrders_Need. The destination comes from FormOrders in ordering mode, or
' otherwise from the FormStockSelect dialog. The move box feeds the projected target total and its
' colour, and ButtonAdd writes the move, updates UinStock, the need and the order remark, then
' reloads.
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormStockMoveOrders
    ''' <summary>
    ''' Resolved from the application's service provider when the form is constructed; it is used
    ''' only when ModuleMain.Form_Ordering is set.
    ''' </summary>
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)

    ''' <summary>
    ''' Must be set by the caller before init runs, since every query and both inserts use it.
    ''' </summary>
    Public ProductID1 As Integer
    ''' <summary>
    ''' Units the destination location currently holds for the product; the move and target
    ''' calculations are based on it.
    ''' </summary>
    Dim UinStock As Integer
    ''' <summary>
    ''' Reused for each message box text and set to Spanish when My.Settings.Language is "es-ES".
    ''' </summary>
    Dim msg1 As String = ""
    Dim msg2 As String = ""
    ''' <summary>
    ''' Load only applies HiDpi scaling to the panels; the data is loaded by init, which runs from
    ''' Timer1, ButtonReset or LinkLabel1.
    ''' </summary>
    Private Sub FormStockMoveOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub
    Private Sub init()

        ToolStripStatusLabelEMPNAME.Text = ModuleMain.当前用户.UidPublic


        Try
            ProductsTableAdapter.FillByProductID(JalvitiaDataSet.Products, ProductID1)
            If ModuleMain.Form_Ordering Then
                LabelDestAlmacen.Text = FormOrders.ComboBoxAlmacen.Text
                LabelDestAlmacenID.Text = FormOrders.ComboBoxAlmacen.SelectedValue.ToString
                LabelTargetStockNeed1.Text = ModuleMain.StockMoveOrders_Need.ToString
            Else
                init2()
            End If


            StockDetailsTableAdapter.FillByStockIdNoInside(JalvitiaDataSet.StockDetails, ProductID1, LabelDestAlmacenID.Text)
            Dim i As Object
            ' If the destination has no Stock rows for this product, the result is not numeric and
            ' UinStock is reset to 0. An empty LabelDestAlmacenID makes CInt throw, and
            ' the rest of init is skipped.
            i = ModuleMain.SQL_quiry1("SELECT SUM(Units) AS Units  FROM  Stock where ProductID=" & ProductID1 & " and StockId=" & CInt(LabelDestAlmacenID.Text) & " GROUP BY StockId", True, False)
            If IsNumeric(i) Then
                UinStock = i
                NumericUpDownTargetStock1.Value = UinStock
                LabelTargetStockCur1.Text = SourceGridView.CurrentRow.Cells("Units").Value.ToString
            Else
                UinStock = 0
                NumericUpDownTargetStock1.Value = UinStock
            End If

            NumericUpDownTargetStock1.Maximum = CDec(LabelStock.Text)
            NumericUpDownMove1.Maximum = CDec(LabelStock.Text)
            ' Suggests just enough units to reach the need, e.g. need 10 and UinStock 4 gives 6. A
            ' negative result such as 3 - 5 is raised to Minimum. A value above Maximum throws,
            ' the empty Catch swallows the exception, and the warning below is skipped.
            If ModuleMain.StockMoveOrders_Need <> 0 Then
                NumericUpDownMove1.Value = Math.Max(NumericUpDownMove1.Minimum, ModuleMain.StockMoveOrders_Need - UinStock)
            Else
                NumericUpDownMove1.Value = 0
            End If
            msg1 = "警告:总库存未达到目标要求,仍需"
            msg2 = "库存"
            If My.Settings.Language = "es-ES" Then
                msg1 = "Advertencia: El inventario total no cumple con los objetivos y requisitos, aún "
                msg2 = "Inventario"
            End If
            ' For example, LabelStock 7 against a need of 10 reports 3 still required.
            If CInt(LabelStock.Text) < ModuleMain.StockMoveOrders_Need Then MsgBox(msg1 & ModuleMain.StockMoveOrders_Need - CInt(LabelStock.Text), MsgBoxStyle.Information, msg2)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub init2()
        ' The dialog is modal, so its labels are read after it closes, and this must happen before
        ' Dispose.
        FormStockSelect.ShowDialog()
        LabelDestAlmacen.Text = FormStockSelect.Labelstockname.Text
        LabelDestAlmacenID.Text = FormStockSelect.LabelStockid.Text
        LabelTargetStockNeed1.Text = ModuleMain.StockMoveOrders_Need.ToString

        FormStockSelect.Dispose()
    End Sub
    ''' <summary>
    ''' Keeps the projected destination total equal to UinStock plus the planned move; for example,
    ''' 4 + 6 = 10. That total is red while it is below the need and green once it reaches it.
    ''' </summary>
    Private Sub NumericUpDownMove2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownMove1.ValueChanged
        Try

        LabelTargetStockCur1.Text = SourceGridView.CurrentRow.Cells("Units").Value.ToString
            NumericUpDownMove1.Maximum = SourceGridView.CurrentRow.Cells("Units").Value
            NumericUpDownTargetStock1.Value = UinStock + NumericUpDownMove1.Value
            '计划调拨以后超过目标库存 则显示绿色
            If NumericUpDownTargetStock1.Value < ModuleMain.StockMoveOrders_Need Then
            LabelTargetStock.ForeColor = Color.Red
        Else
            LabelTargetStock.ForeColor = Color.Green
        End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The number typed into the move box is its value once the focus leaves it, as Windows' box takes it: Mono's
    ''' box drops a first edit of one keystroke (`3` over its 0), and ButtonAdd moved 0.
    ''' </summary>
    Private Sub NumericUpDownMove1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles NumericUpDownMove1.Validating
        Dim n As Decimal
        ' Parsed text is clamped into the box's range, e.g. "25" with Maximum 8 becomes 8. Text
        ' that cannot be parsed leaves the value unchanged.
        If Decimal.TryParse(NumericUpDownMove1.Text, n) Then NumericUpDownMove1.Value = Math.Min(Math.Max(n, NumericUpDownMove1.Minimum), NumericUpDownMove1.Maximum)
    End Sub

    ''' <summary>
    ''' Choosing a source row caps the move at that row's units. With need 10, UinStock 4 and a row
    ''' of 8, the move is 6; with a row of 5 it is 5.
    ''' </summary>
    Private Sub StockDetailsDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles SourceGridView.CellClick
        Try

            NumericUpDownMove1.Maximum = SourceGridView.CurrentRow.Cells("Units").Value
            LabelTargetStockCur1.Text = SourceGridView.CurrentRow.Cells("Units").Value.ToString
            If ModuleMain.StockMoveOrders_Need <> 0 Then
                If NumericUpDownMove1.Maximum > ModuleMain.StockMoveOrders_Need - UinStock Then
                    NumericUpDownMove1.Value = Math.Max(NumericUpDownMove1.Minimum, ModuleMain.StockMoveOrders_Need - UinStock)
                Else
                    NumericUpDownMove1.Value = NumericUpDownMove1.Maximum
                End If
            Else
                NumericUpDownMove1.Value = 0
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Outside ordering mode, rerunning init reopens the stock selection dialog.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        init()
    End Sub


    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click

        Dim msg As String
        Dim msg_remark As String
        Try
            msg = " --库位调拨: 将商品(" & LabelPCode.Text & ")从 [" & SourceGridView.CurrentRow.Cells("StockId").Value.ToString & "]" & SourceGridView.CurrentRow.Cells("StockName").Value.ToString & "  调拨数量 " & NumericUpDownMove1.Value.ToString & " 至[" & LabelDestAlmacenID.Text & "]" & LabelDestAlmacen.Text

            ' Log entries, like the order remark, are written against the open FormOrders order,
            ' and its subtotal text must parse as a decimal.
            If ModuleMain.Form_Ordering Then _log.sale(FormOrders.OrderIDTextBox.Text, String.Format("{0}", ModuleMain.PCNameAndUid) & msg, CDec(FormOrders.SubtotalLabel1.Text))


            ' The source row gets the negative quantity and the destination row the positive one.
            ' Both rows are dated today and carry the current employee; both are stored or neither.
            Using move As New Transactions.TransactionScope()
                ' If either insert throws, Complete is never reached, and disposing the scope
                ' rolls back the first insert.
                StockTableAdapter.Insert(0, SourceGridView.CurrentRow.Cells("StockId").Value, ProductID1, -NumericUpDownMove1.Value, "MOVE_ORG", Now.Date, ModuleMain.当前用户.EmployeeID & " " & ModuleMain.当前用户.Username)
                StockTableAdapter.Insert(0, LabelDestAlmacenID.Text, ProductID1, NumericUpDownMove1.Value, "MOVE_TAR", Now.Date, ModuleMain.当前用户.EmployeeID & " " & ModuleMain.当前用户.Username)
                move.Complete()
            End Using
            ' The destination now holds the moved units, so the next suggested move and target are
            ' computed from the new amount.
            UinStock += CInt(NumericUpDownMove1.Value)
            If ModuleMain.Form_Ordering Then _log.sale(FormOrders.OrderIDTextBox.Text, String.Format("{0}--库位调拨完成", ModuleMain.PCNameAndUid), CDec(FormOrders.SubtotalLabel1.Text))

            ' Removing the short date from Now leaves only the time; the newest entry is put at
            ' the top of the log box.
            TextBox2.Text = Now.ToString.Replace(Now.ToShortDateString, "") & msg & vbNewLine & TextBox2.Text

            msg_remark = " --库位调拨: 将商品(" & LabelPCode.Text & ")" & LabelPname.Text & " 从 [" & SourceGridView.CurrentRow.Cells("StockName").Value.ToString & "]  调拨数量 " & NumericUpDownMove1.Value & " 至[" & LabelDestAlmacen.Text & "]"

            msg1 = "警告:目标库位库存未达到目标要求,仍需"
            msg2 = "库存"
            If My.Settings.Language = "es-ES" Then
                msg1 = "Advertencia: el inventario del almacén de destino no cumple con los objetivos y requisitos, aún "
                msg2 = "Inventario"
                msg_remark = " --Almacenamiento de la asignación: productos(" & LabelPCode.Text & ")" & LabelPname.Text & " desde [" & SourceGridView.CurrentRow.Cells("StockName").Value.ToString & "]  Asignar la cantidad " & NumericUpDownMove1.Value & " a [" & LabelDestAlmacen.Text & "]"

            End If
            FormOrders.TextBoxRemark.Text += msg_remark


            ' While the target total is still below the need, the remainder is shown, e.g. need 10
            ' and total 8 gives 2, and the user may keep moving. Otherwise the need is cleared to
            ' 0.
            If ModuleMain.StockMoveOrders_Need > NumericUpDownTargetStock1.Value Then
                MsgBox(msg1 & ModuleMain.StockMoveOrders_Need - NumericUpDownTargetStock1.Value, MsgBoxStyle.Information, msg2)
                ModuleMain.StockMoveOrders_Need = ModuleMain.StockMoveOrders_Need

                msg1 = "是否继续调拨?"
                If My.Settings.Language = "es-ES" Then
                    msg1 = "a seguir asignando?"

                End If
                If MsgBox(msg1, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Me.Close()
                    Return

                End If

            Else
                ModuleMain.StockMoveOrders_Need = 0

                msg1 = "是否关闭窗口?"
                If My.Settings.Language = "es-ES" Then
                    msg1 = "cerrar la ventana?"

                End If
                If MsgBox(msg1, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Me.Close()
                    Return
                End If

            End If
        Catch ex As Exception
            TextBox2.Text = Now.ToString.Replace(Now.ToShortDateString, "") & "  库位调拨" & vbNewLine & TextBox2.Text
            If ModuleMain.Form_Ordering Then _log.sale(FormOrders.OrderIDTextBox.Text, String.Format("{0}--库位调拨出错 ", ModuleMain.PCNameAndUid) & ex.Message, CDec(FormOrders.SubtotalLabel1.Text))

            MsgBox("库位调拨出错" & ex.Message)
        End Try
        ' This runs after both success and error unless the form was closed. Ordering mode reloads
        ' everything through init; otherwise only the grid is refilled, so the chosen destination
        ' is kept without reopening the selection dialog.
        If ModuleMain.Form_Ordering Then
            init()
        Else
            StockDetailsTableAdapter.FillByStockIdNoInside(JalvitiaDataSet.StockDetails, ProductID1, LabelDestAlmacenID.Text)
        End If
    End Sub


    Private Sub ButtonClose_Click_1(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Performs the same move as ButtonAdd.
        ButtonAdd.PerformClick()
    End Sub

    Private Sub SourceGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SourceGridView.CellContentClick

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        init()
    End Sub


    ''' <summary>
    ''' The timer is disabled first, so init runs once per enabling.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        init()
    End Sub
End Class
End Namespace
