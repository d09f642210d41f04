Imports System.Data.SqlClient
Imports DORVOLIO.vb

Namespace tienda_Sql
Partial Public Class FormPurchase

    ' The handlers of the purchase screen. The purchase (Purchase) and its lines ([Purchase Details])
    ' are the form's typed tables; the lines' Status tells the kind of document (进货单 is 服务中
    ' until it is closed, or 报损单, 订货单, 运输在途, 盘点单); closing a purchase (结账) moves its
    ' units into the stock (ClassPurchase.Purchase_Stock_CalcNew), out of it for a 报损单.

    ''' <summary>The purchase on screen (Nothing before one is opened).</summary>
    Private ReadOnly Property 当前单据 As DataRowView
        Get
            Return TryCast(PurchaseBindingSource.Current, DataRowView)
        End Get
    End Property

    Private ReadOnly Property 已结账 As Boolean
        Get
            Return 当前单据 IsNot Nothing AndAlso $"{当前单据("Status")}" = "已结账"
        End Get
    End Property

    ''' <summary>The purchase opens with the form: the one Load_Purcharse_ID names, or a new one.</summary>
    Private Sub TimerNewTicket_Tick(sender As Object, e As EventArgs) Handles TimerNewTicket.Tick
        TimerNewTicket.Stop()
        If Load_Purcharse_ID > 0 Then
            Load_OrderII()
            Load_Purcharse_ID = 0
        Else
            BindingNavigatorAddNewItem.PerformClick()
        End If
    End Sub

    Private Sub FormPurchase_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's validation of the children refuses the close while a box bound to an amount of the
        ' purchase that is NULL shows no text (as FormOrders).
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' A new purchase (服务中, today, the user on duty, the first supplier), saved at once; the
    ''' lines other screens queued in PidI/PidC (the stock alert's purchase plan) go into it.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        If 当前单据 IsNot Nothing AndAlso Not 已结账 Then SavePucharseDetails("")
        Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("INSERT INTO Purchase (SupplierID, EmployeeID, OrderDate, OrderTime, Status) VALUES (1, @EmployeeID, @Date, @Now, N'服务中'); SELECT CAST(SCOPE_IDENTITY() AS int);", con)
            cmd.Parameters.AddWithValue("@EmployeeID", 当前用户.EmployeeID)
            cmd.Parameters.AddWithValue("@Date", Now.Date)
            cmd.Parameters.AddWithValue("@Now", Now)
            con.Open()
            Load_Purcharse_ID = CInt(cmd.ExecuteScalar())
        End Using
        Load_OrderII()
        Load_Purcharse_ID = 0
        If PidCount > 0 Then TimerPIDSerial.Start()
        StatusComboBox.SelectedIndex = 0
        单据DGV.Focus()
    End Sub

    Private Sub OrdersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        SavePucharseDetails("保存单据")
    End Sub

    ''' <summary>Parks the purchase with a note to find it by.</summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        TextBoxRemark.Text &= InputBox("请输入记号或者供应商名字以方便调单。如不需要，直接按Intro即可。", "挂单操作")
        SavePucharseDetails("挂单")
        If 结账后建立新单据ToolStripMenuItem.Checked Then BindingNavigatorAddNewItem.PerformClick()
    End Sub

    ''' <summary>Opens another purchase by its number; none opens the purchase list.</summary>
    Private Sub LoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolStripMenuItem.Click
        If 当前单据 IsNot Nothing AndAlso Not 已结账 Then SavePucharseDetails("")
        Dim id = Val(InputBox("请输入流水号。如不需要，直接按Intro即可。", "流水号"))
        If id <= 0 Then
            FormPucharseAdmin.Show()
            Return
        End If
        Load_Purcharse_ID = CInt(id)
        Load_OrderII()
        Load_Purcharse_ID = 0
    End Sub

    ''' <summary>Cancels the purchase (被注销); a closed one stays as it is.</summary>
    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        当前单据("Status") = "被注销"
        FinalTextBox.Text = "0"
        SavePucharseDetails("注销单据")
        If 结账后建立新单据ToolStripMenuItem.Checked Then BindingNavigatorAddNewItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Closes the purchase: it is saved, its units go into the stock (out of it for a 报损单; an
    ''' order or goods in transit move none), and it becomes 已结账.
    ''' </summary>
    Private Sub ToolStripButtonToPay_Click(sender As Object, e As EventArgs) Handles ToolStripButtonToPay.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        Dim kind = $"{当前单据("Status")}"
        SavePucharseDetails("")
        当前单据("CloseDate") = Now.Date
        当前单据("CloseTime") = Now
        当前单据("Status") = "已结账"
        SavePucharseDetails("结账")
        Dim id = CInt(当前单据("OrderID"))
        Select Case kind
            Case "订货单", "运输在途", "被注销"
            Case "报损单"
                ClassPurchase.Purchase_Stock_CalcNew(id, "ADDDev")
            Case Else
                ClassPurchase.Purchase_Stock_CalcNew(id, "ADD")
        End Select
        当前单据("Final") = kind
        SavePucharseDetails("")
        StatusComboBox.SelectedIndex = 2
        If 结账后建立新单据ToolStripMenuItem.Checked Then TimerNewTicket.Start()
    End Sub

    ''' <summary>Paid in cash: the whole amount is paid, then the purchase is closed.</summary>
    Private Sub ToolStripButtonCash_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCash.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        SavePucharseDetails("")
        当前单据("Paid") = 当前单据("SubTotal")
        当前单据("Cash") = 当前单据("SubTotal")
        当前单据("PayMode") = "Cash"
        ToolStripButtonToPay.PerformClick()
    End Sub

    ''' <summary>The purchase is closed a moment after the pay button asks it (TimerPay).</summary>
    Private Sub TimerPay_Tick(sender As Object, e As EventArgs) Handles TimerPay.Tick
        TimerPay.Stop()
        ToolStripButtonToPay.PerformClick()
    End Sub

    ''' <summary>
    ''' A closed purchase opens for editing again (with the right to delete data): its units leave
    ''' the stock again and it goes back to 服务中.
    ''' </summary>
    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        If Not 已结账 Then Return
        If Not (AuthoritysOld.DelDB OrElse AuthoritysOld.ReportHide) Then
            MsgBox("没有权限")
            Return
        End If
        If MsgBox("你确定编辑这张单据吗？", MsgBoxStyle.YesNo, "编辑单据") <> MsgBoxResult.Yes Then Return
        Dim kind = $"{当前单据("Final")}"
        Dim id = CInt(当前单据("OrderID"))
        Select Case kind
            Case "订货单", "运输在途", "被注销"
            Case "报损单"
                ClassPurchase.Purchase_Stock_CalcNew(id, "ADD")
            Case Else
                ClassPurchase.Purchase_Stock_CalcNew(id, "ADDDev")
        End Select
        当前单据("Status") = If(kind = "" OrElse kind = "已结账", "服务中", kind)
        SavePucharseDetails("编辑单据")
        StatusComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>The lines and the supplier's name can be edited while the purchase is not closed.</summary>
    Private Sub StatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StatusComboBox.SelectedIndexChanged
        单据DGV.ReadOnly = 已结账
        CompanyNameTextBox.ReadOnly = 已结账
        ToolStripButtonEdit.Enabled = 已结账
    End Sub

    Private Sub 单据类型(kind As String)
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        当前单据("Status") = kind
        SavePucharseDetails("单据类型 " & kind)
    End Sub

    Private Sub 进货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 进货单ToolStripMenuItem.Click
        单据类型("服务中")
    End Sub

    Private Sub 报损单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 报损单ToolStripMenuItem.Click
        单据类型("报损单")
    End Sub

    Private Sub 运输在途ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 运输在途ToolStripMenuItem.Click
        单据类型("运输在途")
    End Sub

    Private Sub 订货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 订货单ToolStripMenuItem.Click
        单据类型("订货单")
    End Sub

    Private Sub 盘点ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 盘点ToolStripMenuItem.Click
        单据类型("盘点单")
    End Sub

    ''' <summary>The kinds menu shows the kind of the purchase on screen.</summary>
    Private Sub 单据类型ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 单据类型ToolStripMenuItem.Click
        Dim kind = If(当前单据 Is Nothing, "", $"{当前单据("Status")}")
        进货单ToolStripMenuItem.Checked = kind = "服务中"
        报损单ToolStripMenuItem.Checked = kind = "报损单"
        运输在途ToolStripMenuItem.Checked = kind = "运输在途"
        订货单ToolStripMenuItem.Checked = kind = "订货单"
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        If 当前单据 Is Nothing Then Return
        Load_Purcharse_ID = CInt(当前单据("OrderID"))
        Load_OrderII()
        Load_Purcharse_ID = 0
    End Sub

    ' ---------------------------------------------------------------- supplier, employee, date

    Private 填供应商 As Boolean

    ''' <summary>The supplier's name beside its number.</summary>
    Private Sub CustomerIDLabel1_TextChanged(sender As Object, e As EventArgs) Handles CustomerIDLabel1.TextChanged
        If 填供应商 Then Return
        填供应商 = True
        CompanyNameTextBox.Text = MsSQL.SQL_quiry1("SELECT CompanyName FROM Suppliers WHERE SupplierID = " & CInt(Val(CustomerIDLabel1.Text)), True)
        填供应商 = False
    End Sub

    ''' <summary>A supplier's name typed in picks that supplier when only one starts so.</summary>
    Private Sub CompanyNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTextBox.TextChanged
        If 填供应商 OrElse 当前单据 Is Nothing OrElse 已结账 OrElse CompanyNameTextBox.TextLength = 0 Then Return
        Dim ds = MsSQL.GetDataSet("SELECT TOP 2 SupplierID FROM Suppliers WHERE CompanyName LIKE @n", "", {New SqlParameter("@n", CompanyNameTextBox.Text & "%")})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count <> 1 Then Return
        填供应商 = True
        当前单据("SupplierID") = ds.Tables(0).Rows(0)(0)
        PurchaseBindingSource.ResetCurrentItem()
        填供应商 = False
    End Sub

    Private Sub CompanyNameTextBox_MouseClick(sender As Object, e As MouseEventArgs) Handles CompanyNameTextBox.MouseClick
        CompanyNameTextBox.SelectAll()
    End Sub

    ''' <summary>A supplier not on the list yet is added.</summary>
    Private Sub ToolStripButtonClient_Click(sender As Object, e As EventArgs) Handles ToolStripButtonClient.Click
        FormSupplierDetails.ShowDialog()
        FormSupplierDetails.Dispose()
    End Sub

    Private Sub CustomerIDLabel1_Click(sender As Object, e As EventArgs) Handles CustomerIDLabel1.Click
        ToolStripButtonClient.PerformClick()
    End Sub

    ''' <summary>The employee of the purchase (FormPuSelectEmp writes Label9 and LabelLabelEmployeeID).</summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        If 已结账 Then Return
        FormPuSelectEmp.ShowDialog()
    End Sub

    Private Sub LabelLabelEmployeeID_TextChanged(sender As Object, e As EventArgs) Handles LabelLabelEmployeeID.TextChanged
        If 当前单据 Is Nothing OrElse Val(LabelLabelEmployeeID.Text) = 0 Then Return
        If $"{当前单据("EmployeeID")}" <> LabelLabelEmployeeID.Text Then 当前单据("EmployeeID") = CInt(Val(LabelLabelEmployeeID.Text))
    End Sub

    Private Sub ButtonChgDate_Click(sender As Object, e As EventArgs) Handles ButtonChgDate.Click
        If 已结账 Then Return
        OrderDateDateTimePicker.Visible = Not OrderDateDateTimePicker.Visible
    End Sub

    Private Sub OrderDateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles OrderDateDateTimePicker.ValueChanged
        If 当前单据 Is Nothing OrElse Not OrderDateDateTimePicker.Visible Then Return
        当前单据("OrderDate") = OrderDateDateTimePicker.Value.Date
    End Sub

    Private Sub OrderDateLabel1_TextChanged(sender As Object, e As EventArgs) Handles OrderDateLabel1.TextChanged
        OrderDateDateTimePicker.Visible = False
    End Sub

    Private Sub OrderIDTextBox_Click(sender As Object, e As EventArgs) Handles OrderIDTextBox.Click
        If OrderIDTextBox.Text <> "" Then Clipboard.SetText(OrderIDTextBox.Text)
    End Sub

    ' ---------------------------------------------------------------- lines

    ''' <summary>
    ''' The product with that code or barcode into the line: its id, names, purchase price (the
    ''' price of the supplier's last purchase with 使用最后一张单据进货价), sale price, tax and pack.
    ''' False when no product has it.
    ''' </summary>
    Private Function 填充商品(row As DataGridViewRow, code As String, Optional quantity As Double = 1) As Boolean
        ProductsLiteTableAdapter.FillForOrders(JalvitiaDataSet.ProductsLite, code, code)
        If JalvitiaDataSet.ProductsLite.Rows.Count = 0 Then Return False
        Dim p As DataRow = JalvitiaDataSet.ProductsLite.Rows(0)
        Dim view = If(row Is Nothing, Nothing, TryCast(row.DataBoundItem, DataRowView))
        Dim line As DataRow = If(view Is Nothing, Nothing, view.Row)
        Dim nueva = line Is Nothing
        If nueva Then line = JalvitiaDataSet.Purchase_Details.NewRow()
        line("OrderID") = 当前单据("OrderID")
        line("ProductID") = p("ProductID")
        line("UserCode") = p("UserCode")
        line("BarCode") = p("BarCode")
        line("ProductName") = p("ProductName")
        line("UnitPrice") = If(IsDBNull(p("PricePurchase")), 0D, p("PricePurchase"))
        If 使用最后一张单据进货价ToolStripMenuItem.Checked Then
            Dim last = MsSQL.SQL_quiry1("SELECT TOP 1 UnitPrice FROM [Purchase Details] WHERE ProductID = " & CInt(p("ProductID")) & " AND OrderID <> " & CInt(Val(OrderIDTextBox.Text)) & " ORDER BY OrderID DESC", True)
            If IsNumeric(last) Then line("UnitPrice") = CDec(last)
        End If
        line("PriceSale") = If(使用价格2ToolStripMenuItem.Checked AndAlso Not IsDBNull(p("UnitPrice2")), p("UnitPrice2"), p("UnitPrice"))
        line("PriceFactory") = p("PriceFactory")
        line("Tax") = p("Tax")
        line("QuantityPerUnit") = If(IsDBNull(p("QuantityPerUnit")), 1, p("QuantityPerUnit"))
        line("QuantityPerUnit2nd") = If(IsDBNull(p("QuantityPerUnit2nd")), 1, p("QuantityPerUnit2nd"))
        If IsDBNull(line("Quantity")) OrElse CDbl(line("Quantity")) = 0 Then line("Quantity") = quantity
        If IsDBNull(line("Discount")) Then line("Discount") = 0
        If nueva Then
            ' Mono's grid takes the first line of an empty purchase for its new row (the row it moves to) and adds a blank line: it has no new row while the line is added.
            单据DGV.AllowUserToAddRows = False
            JalvitiaDataSet.Purchase_Details.Rows.Add(line)
            单据DGV.AllowUserToAddRows = True
        End If
        显示分店2库存($"{p("UserCode")}", $"{p("BarCode")}")
        Return True
    End Function

    ''' <summary>A code typed into the line fills it from the product; a quantity or price sums the purchase again.</summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        If e.RowIndex < 0 Then Return
        Dim row = 单据DGV.Rows(e.RowIndex)
        If e.ColumnIndex = UserCode_Orders.Index OrElse e.ColumnIndex = puBarCode.Index Then
            ' A code typed into the new row and Tab: Mono's grid keeps the row its new row, whose cells read empty; the code is in its list item.
            Dim code = $"{If(row.IsNewRow AndAlso TypeOf row.DataBoundItem Is DataRowView, CType(row.DataBoundItem, DataRowView)(单据DGV.Columns(e.ColumnIndex).DataPropertyName), row.Cells(e.ColumnIndex).Value)}".Trim()
            If code = "" Then Return
            If Not 填充商品(row, code) Then
                LabelMSG.Text = "商品不存在: " & code
                If Not noAskNoFound AndAlso MsgBox("商品不存在，添加新商品吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then 商品编辑(code, "", "", True)
                Return
            End If
            LabelMSG.Text = ""
        End If
        合计()
    End Sub

    Private Sub Order_DetailsDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellValueChanged
        If e.RowIndex < 0 OrElse isSavingPucharse Then Return
        If e.ColumnIndex = Quantity_Orders.Index OrElse e.ColumnIndex = UnitPrice_Orders.Index OrElse e.ColumnIndex = Discount_Orders.Index Then 合计()
    End Sub

    ''' <summary>A closed purchase's lines stay as they are; the editing cell is shown in its own colours.</summary>
    Private Sub Order_DetailsDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles Order_DetailsDataGridView.CellBeginEdit
        If 已结账 Then
            e.Cancel = True
            Return
        End If
        EditIng = True
    End Sub

    ''' <summary>Quantities, prices and discounts must be numbers.</summary>
    Private Sub Order_DetailsDataGridView_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles Order_DetailsDataGridView.CellValidating
        If e.ColumnIndex = Quantity_Orders.Index OrElse e.ColumnIndex = UnitPrice_Orders.Index OrElse e.ColumnIndex = UnitPrice1_Orders.Index OrElse e.ColumnIndex = Discount_Orders.Index Then
            Dim t = $"{e.FormattedValue}"
            If t <> "" AndAlso Not IsNumeric(t) Then
                LabelMSG.Text = "请输入数字"
                e.Cancel = True
            End If
        End If
        EditIng = False
    End Sub

    ''' <summary>Lines taken out of the stock (negative quantities) show in red.</summary>
    Private Sub Order_DetailsDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Order_DetailsDataGridView.CellFormatting
        If e.RowIndex < 0 OrElse e.ColumnIndex <> Quantity_Orders.Index Then Return
        If Val($"{e.Value}") < 0 Then e.CellStyle.ForeColor = Color.Red
    End Sub

    Private Sub Order_DetailsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError
        LabelMSG.Text = e.Exception.Message
        e.ThrowException = False
    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick
        If e.RowIndex >= 0 Then 单据DGV.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub Order_DetailsDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = ProductName_Orders.Index Then 察看详细资料ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Delete removes the line, F2 opens the product list, F5 sums again.</summary>
    Private Sub Order_DetailsDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                If Not 单据DGV.IsCurrentCellInEditMode Then
                    删除ToolStripMenuItem1.PerformClick()
                    e.Handled = True
                End If
            Case Keys.F2
                ToolStripButtonMenu.PerformClick()
            Case Keys.F5
                合计()
        End Select
    End Sub

    ''' <summary>A key typed on a line that is not being edited starts the search in the product list.</summary>
    Private Sub Order_DetailsDataGridView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Order_DetailsDataGridView.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) AndAlso Not 单据DGV.IsCurrentCellInEditMode Then TimerFind.Start()
    End Sub

    Private Sub Order_DetailsDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Order_DetailsDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then 合计()
    End Sub

    ''' <summary>The product list shows the products of the code on the current line.</summary>
    Private Sub TimerFind_Tick(sender As Object, e As EventArgs) Handles TimerFind.Tick
        TimerFind.Stop()
        If 单据DGV.CurrentRow Is Nothing Then Return
        Dim code = $"{单据DGV.CurrentRow.Cells(UserCode_Orders.Index).Value}"
        If code <> "" Then ProductsLiteTableAdapter.FillForOrders(JalvitiaDataSet.ProductsLite, code, code)
    End Sub

    ''' <summary>Products out of stock show in grey.</summary>
    Private Sub ProductsDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ProductsDataGridView.CellFormatting
        If e.RowIndex < 0 OrElse e.ColumnIndex <> UnitsInStock.Index Then Return
        If Val($"{e.Value}") <= 0 Then e.CellStyle.ForeColor = Color.Gray
    End Sub

    Private Sub ProductsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProductsDataGridView.DataError
        e.ThrowException = False
    End Sub

    Private Sub 删除ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 删除ToolStripMenuItem1.Click
        If 已结账 Then Return
        ' The selected lines (else the current one) leave the lines' list, which the grid follows (Mono's Rows.Remove takes
        ' out the grid's row alone); the current cell is let go first, or Mono's grid would move it off the line removed
        ' into its new row and take that row amid the removal.
        Dim 行 = If(单据DGV.SelectedRows.Count > 0, 单据DGV.SelectedRows.Cast(Of DataGridViewRow)(), {单据DGV.CurrentRow}).Where(Function(r) r IsNot Nothing AndAlso Not r.IsNewRow).ToArray()
        If 行.Contains(单据DGV.CurrentRow) Then 单据DGV.CurrentCell = Nothing
        For Each item In 行.Select(Function(r) r.DataBoundItem).ToArray()
            Purchase_DetailsBindingSource.Remove(item)
        Next
        合计()
    End Sub

    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        If 单据DGV.CurrentRow Is Nothing OrElse 单据DGV.CurrentRow.IsNewRow Then Return
        Dim r = 单据DGV.CurrentRow
        商品编辑($"{r.Cells(UserCode_Orders.Index).Value}", $"{r.Cells(ProductID_Orders.Index).Value}", "", False)
    End Sub

    ''' <summary>The product list; the product picked goes into the current line while it has none, else into a new line.</summary>
    Private Sub ToolStripButtonMenu_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMenu.Click
        Rowid_from_nemu = If(单据DGV.CurrentRow Is Nothing, 0, 单据DGV.CurrentRow.Index)
        id_from_nemu = ""
        FormProduct_Orders_Format = "FormPurchase"
        FormProduct.ShowDialog()
        If Not String.IsNullOrEmpty(id_from_nemu) AndAlso Not 已结账 Then
            Dim row = If(Rowid_from_nemu < 单据DGV.RowCount, 单据DGV.Rows(Rowid_from_nemu), Nothing)
            If row IsNot Nothing AndAlso (row.IsNewRow OrElse Not IsDBNull(CType(row.DataBoundItem, DataRowView)("ProductID"))) Then row = Nothing
            填充商品(row, id_from_nemu)
            合计()
        End If
    End Sub

    ''' <summary>One discount (percent) for every line.</summary>
    Private Sub ToolStripButtonDiscunt_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDiscunt.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        Dim dto = InputBox("折扣 %", "折扣", "0")
        If Not IsNumeric(dto) Then Return
        For Each r As DataRowView In Purchase_DetailsBindingSource.List
            r("Discount") = CInt(Val(dto))
        Next
        合计()
    End Sub

    Private Sub 反转数量列ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 反转数量列ToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        For Each r As DataRowView In Purchase_DetailsBindingSource.List
            If Not IsDBNull(r("Quantity")) Then r("Quantity") = -CDbl(r("Quantity"))
        Next
        合计()
    End Sub

    ''' <summary>The lines' codes, barcodes and names as the products have them now.</summary>
    Private Sub 刷新编号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新编号ToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        SavePucharseDetails("")
        MsSQL.GetDataSet("UPDATE [Purchase Details] SET UserCode = (SELECT UserCode FROM Products WHERE ProductID = [Purchase Details].ProductID), BarCode = (SELECT BarCode FROM Products WHERE ProductID = [Purchase Details].ProductID), ProductName = (SELECT ProductName FROM Products WHERE ProductID = [Purchase Details].ProductID) WHERE OrderID = @o AND ProductID IN (SELECT ProductID FROM Products)", "", {New SqlParameter("@o", CInt(当前单据("OrderID")))})
        刷新ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Another purchase's lines move into this one; that purchase is cancelled.</summary>
    Private Sub 合并ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 合并ToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        Dim other = CInt(Val(InputBox("合并的单据流水号", "合并")))
        Dim id = CInt(当前单据("OrderID"))
        If other <= 0 OrElse other = id Then Return
        If $"{MsSQL.SQL_quiry1("SELECT Status FROM Purchase WHERE OrderID = " & other, True)}" = "已结账" Then
            MsgBox("单据已结账")
            Return
        End If
        SavePucharseDetails("")
        MsSQL.GetDataSet("UPDATE [Purchase Details] SET OrderID = @id WHERE OrderID = @other; UPDATE Purchase SET Status = N'被注销' WHERE OrderID = @other", "", {New SqlParameter("@id", id), New SqlParameter("@other", other)})
        刷新ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Lines pasted as text: a code, then optionally a tab and the quantity, one a line.</summary>
    Private Sub 粘贴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 粘贴ToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 OrElse Not Clipboard.ContainsText() Then Return
        Dim missing As New Text.StringBuilder
        For Each l In Clipboard.GetText().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim f = l.Split(vbTab(0))
            Dim q = If(f.Length > 1 AndAlso IsNumeric(f(1)), CDbl(f(1)), 1)
            If Not 填充商品(Nothing, f(0).Trim(), q) Then missing.AppendLine(f(0))
        Next
        合计()
        If missing.Length > 0 Then LabelMSG.Text = "商品不存在: " & missing.ToString().Replace(vbCrLf, " ")
    End Sub

    ''' <summary>
    ''' The lines other screens queued for a purchase (PidI codes, PidC quantities: the stock
    ''' alert's purchase plan) into this one.
    ''' </summary>
    Private Sub 获取进货数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 获取进货数据ToolStripMenuItem.Click
        If 当前单据 Is Nothing OrElse 已结账 Then Return
        For i = 0 To PidCount - 1
            If PidI(i) IsNot Nothing Then 填充商品(Nothing, PidI(i), CDbl(PidC(i)))
        Next
        PidCount = 0
        SavePucharseDetails("获取进货数据")
    End Sub

    ''' <summary>The stock-take: each line's counted quantity against the stock of the product.</summary>
    Private Sub 盘点单对比库存数量ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 盘点单对比库存数量ToolStripMenuItem.Click
        If 当前单据 Is Nothing Then Return
        SavePucharseDetails("")
        Dim ds = MsSQL.GetDataSet("SELECT d.UserCode, d.ProductName, d.Quantity, p.UnitsInStock FROM [Purchase Details] d INNER JOIN Products p ON d.ProductID = p.ProductID WHERE d.OrderID = @o AND ISNULL(d.Quantity, 0) <> ISNULL(p.UnitsInStock, 0)", "", {New SqlParameter("@o", CInt(当前单据("OrderID")))})
        Dim t As New Text.StringBuilder
        If ds IsNot Nothing Then
            For Each r As DataRow In ds.Tables(0).Rows
                t.AppendLine($"{r("UserCode")}  {r("ProductName")}  盘点 {r("Quantity")}  库存 {r("UnitsInStock")}")
            Next
        End If
        MsgBox(If(t.Length = 0, "盘点数量与库存一致", t.ToString()), MsgBoxStyle.Information, 盘点单对比库存数量ToolStripMenuItem.Text)
    End Sub

    ''' <summary>The products of this purchase go into a category picked from the list.</summary>
    Private Sub 将本单据商品关联到指定类别ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 将本单据商品关联到指定类别ToolStripMenuItem.Click
        If 当前单据 Is Nothing Then Return
        Dim c = CInt(Val(InputBox("类别编号", 将本单据商品关联到指定类别ToolStripMenuItem.Text)))
        If c <= 0 Then Return
        SavePucharseDetails("")
        MsSQL.GetDataSet("UPDATE Products SET CategoryID = @c WHERE ProductID IN (SELECT ProductID FROM [Purchase Details] WHERE OrderID = @o)", "", {New SqlParameter("@c", c), New SqlParameter("@o", CInt(当前单据("OrderID")))})
    End Sub

    ' ---------------------------------------------------------------- finding and checking

    Private Sub ToolStripMenuItemOptionsAtt_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemOptionsAtt.Click
        FormPurchaseOptionAtt.Show()
    End Sub

    ''' <summary>Checking the goods received: the lines are found by their codes (FormPurchaseOptionAtt).</summary>
    Private Sub 对货ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 对货ToolStripMenuItem.Click
        FormPurchaseOptionAtt.Show()
    End Sub

    Private Sub 查找条码对货ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查找条码对货ToolStripMenuItem.Click
        Dim code = InputBox("条码", 查找条码对货ToolStripMenuItem.Text)
        If code <> "" Then 查找号码(code)
    End Sub

    Private Sub 库位查询ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 库位查询ToolStripMenuItem.Click
        FormWMSMain.Show()
    End Sub

    ' ---------------------------------------------------------------- columns and options

    Private Sub 切换(item As ToolStripMenuItem)
        item.Checked = Not item.Checked
    End Sub

    Private Sub 显示工厂价ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示工厂价ToolStripMenuItem.Click
        切换(显示工厂价ToolStripMenuItem)
        puPriceFactory.Visible = 显示工厂价ToolStripMenuItem.Checked
        LabelpuPriceFactoryTotal_1.Visible = 显示工厂价ToolStripMenuItem.Checked
    End Sub

    Private Sub 显示编号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示编号ToolStripMenuItem.Click
        切换(显示编号ToolStripMenuItem)
        UserCode_Orders.Visible = 显示编号ToolStripMenuItem.Checked
    End Sub

    Private Sub LabelpuPriceFactoryTotal_Click(sender As Object, e As EventArgs) Handles LabelpuPriceFactoryTotal.Click
        显示工厂价ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub 选项_Click(sender As Object, e As EventArgs) Handles 使用价格2ToolStripMenuItem.Click, 使用供应商打印标签2.Click, 使用备注打印食品标签ToolStripMenuItem.Click,
            使用尺寸转换ToolStripMenuItem.Click, 使用最后一张单据进货价ToolStripMenuItem.Click, 同时打印价格1和价格2ToolStripMenuItem.Click, 结账后建立新单据ToolStripMenuItem.Click, BetaToolStripMenuItem.Click
        切换(CType(sender, ToolStripMenuItem))
    End Sub

    ''' <summary>How many labels a line prints: one a code (1), one a pack (2), one a box (3).</summary>
    Private Sub 每号码打印一张条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 每号码打印一张条码ToolStripMenuItem.Click
        标签数量(1)
    End Sub

    Private Sub 每包打印一张条码ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles 每包打印一张条码ToolStripMenuItem2.Click
        标签数量(2)
    End Sub

    Private Sub 每箱打印一张条码ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles 每箱打印一张条码ToolStripMenuItem3.Click
        标签数量(3)
    End Sub

    Private Sub 标签数量(mode As Integer)
        PrintBarCodeEatchCodeOnce = If(PrintBarCodeEatchCodeOnce = mode, 0, mode)
        每号码打印一张条码ToolStripMenuItem.Checked = PrintBarCodeEatchCodeOnce = 1
        每包打印一张条码ToolStripMenuItem2.Checked = PrintBarCodeEatchCodeOnce = 2
        每箱打印一张条码ToolStripMenuItem3.Checked = PrintBarCodeEatchCodeOnce = 3
    End Sub

    ''' <summary>The line menu offers delete only while the purchase is open.</summary>
    Private Sub ContextMenuStripBarCode_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripBarCode.Opening
        删除ToolStripMenuItem1.Enabled = Not 已结账
    End Sub

    Private Sub CheckBox41_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox41.CheckedChanged
        My.Settings.Save()
    End Sub

    ''' <summary>Prices with tax included: the purchase says so.</summary>
    Private Sub CheckBoxTaxInc_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTaxInc.CheckedChanged
        If 当前单据 IsNot Nothing AndAlso Not 已结账 Then 当前单据("TaxInclude") = CheckBoxTaxInc.Checked
    End Sub

    ''' <summary>The product list shows its prices or not.</summary>
    Private Sub CheckBoxPrice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPrice.CheckedChanged
        PricePurchase.Visible = CheckBoxPrice.Checked
        UnitPrice1.Visible = CheckBoxPrice.Checked
        UnitPrice2.Visible = CheckBoxPrice.Checked
    End Sub

    ''' <summary>The picture and information of the product on the line, or not.</summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        LabelMsgProductNameAndPrice.Visible = CheckBox1.Checked
        PictureBoxNoInDB.Visible = CheckBox1.Checked
    End Sub

    Private Sub 设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 设置ToolStripMenuItem.Click
        FormProductConfig.Show()
    End Sub

    ' ---------------------------------------------------------------- printing and export

    Private Sub A4条码打印方案ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles A4条码打印方案ToolStripMenuItem.Click
        A4条码打印方案()
    End Sub

    Private Sub 专业条码打印机方案ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 专业条码打印机方案ToolStripMenuItem.Click
        专业条码打印机方案()
    End Sub

    Private Sub ToolStripButtonIMP_Barcode_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripButtonIMP_Barcode.ButtonClick
        A4条码打印方案()
    End Sub

    ''' <summary>The labels queued last (table BarCode) printed again.</summary>
    Private Sub 打印上次条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印上次条码ToolStripMenuItem.Click
        FormBarcodePrint2012.Show()
    End Sub

    ''' <summary>The purchase as text: header, one line a product, total.</summary>
    Private Function 单据文本(中文 As Boolean) As String
        Dim t As New Text.StringBuilder
        t.AppendLine(If(中文, "进货单 ", "Compra ") & OrderIDTextBox.Text & "  " & CompanyNameTextBox.Text)
        t.AppendLine("-----------------------------------")
        For Each r As DataRowView In Purchase_DetailsBindingSource.List
            t.AppendLine($"{r("UserCode")} {r("ProductName")}")
            t.AppendLine($"   {r("Quantity")} x {FormatNumber_SaleDiamelBits(If(IsDBNull(r("UnitPrice")), 0, r("UnitPrice")))} = {FormatNumber_SaleDiamelBits(If(IsDBNull(r("Subtotal")), 0, r("Subtotal")))}")
        Next
        t.AppendLine("-----------------------------------")
        t.AppendLine(If(中文, "合计 ", "Total ") & SubtotalLabel1.Text & "  (" & QuantityTotalLabel1.Text & ")")
        Return t.ToString()
    End Function

    Private Sub 打印中文小票ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印中文小票ToolStripMenuItem.Click
        SavePucharseDetails("")
        FormTicketLPT.PrintTicket(单据文本(True), Now, Now, False, 0, "")
    End Sub

    Private Sub 打印大票ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印大票ToolStripMenuItem.Click
        导出Excel()
    End Sub

    ''' <summary>Each line's code, name and price as a label on the receipt printer.</summary>
    Private Sub 小票打印机打印方案ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 小票打印机打印方案ToolStripMenuItem.Click
        Dim t As New Text.StringBuilder
        For Each r As DataRowView In Purchase_DetailsBindingSource.List
            t.AppendLine($"{r("ProductName")}").AppendLine($"{r("BarCode")}   {FormatNumber_SaleDiamelBits(If(IsDBNull(r("PriceSale")), 0, r("PriceSale")))}").AppendLine()
        Next
        FormTicketLPT.PrintTicket(t.ToString(), Now, Now, False, 0, "")
    End Sub

    Private Sub EXPORTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXPORTToolStripMenuItem.Click
        导出Excel()
    End Sub

    Private Sub 输出入货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 输出入货单ToolStripMenuItem.Click
        导出带库位Excel()
    End Sub

    Private Sub 按供应商分单输出Excel文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 按供应商分单输出Excel文件ToolStripMenuItem.Click
        If 当前单据 Is Nothing Then Return
        SavePucharseDetails("")
        Load_Purcharse_ID = CInt(当前单据("OrderID"))
        FormSplitPucharseBySup.ShowDialog()
        Load_Purcharse_ID = 0
    End Sub

    Private Sub 导入进货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导入进货单ToolStripMenuItem.Click
        FormPurchaseImportGH.Show()
    End Sub

    ''' <summary>The finished-goods barcodes (PuechasePreBarcode) of this purchase.</summary>
    Private Sub 打开本单成品条码表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开本单成品条码表ToolStripMenuItem.Click, 查看本单据相关成品条码库ToolStripMenuItem.Click, 输入成品条码ToolStripMenuItem.Click
        If 当前单据 Is Nothing Then Return
        SavePucharseDetails("")
        FormPucharsePreBarcodeLoad.Show()
        FormPucharsePreBarcodeLoad.load1(CInt(当前单据("OrderID")))
    End Sub

    Private Sub 高级订货分配界面ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高级订货分配界面ToolStripMenuItem.Click
        If FormAdvPlanNewPucherse Is Nothing OrElse FormAdvPlanNewPucherse.IsDisposed Then FormAdvPlanNewPucherse = New FormAdvPlan
        FormAdvPlanNewPucherse.Show()
    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click
        原生数据(JalvitiaDataSet.Purchase.TableName, JalvitiaDataSet.Purchase)
    End Sub

    Private Sub PurchaseDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseDetailsToolStripMenuItem.Click
        原生数据(JalvitiaDataSet.Purchase_Details.TableName, JalvitiaDataSet.Purchase_Details)
    End Sub

    ''' <summary>The navigator's own items: the purchase list, the number of lines.</summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        FormPucharseAdmin.Show()
    End Sub

    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click
        ToolStripLabel1.Text = $"{Purchase_DetailsBindingSource.Count}"
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        合计()
    End Sub

    ''' <summary>The lines queued in PidI/PidC are taken into the purchase (a new purchase starts it).</summary>
    Private Sub TimerPIDSerial_Tick(sender As Object, e As EventArgs) Handles TimerPIDSerial.Tick
        TimerPIDSerial.Stop()
        获取进货数据ToolStripMenuItem.PerformClick()
    End Sub

End Class
End Namespace
