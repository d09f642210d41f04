Imports System.Data.SqlClient
Imports DORVOLIO.Model.Pay
Imports Microsoft.Extensions.Logging
Imports System.Drawing.Printing
Imports System.Text
Imports System
Imports AxOposPOSPrinter_1_9_Lib
Imports AxOposCashDrawer_1_9_Lib
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Devices

Namespace tienda_Sql
Partial Class FormOrders

    ' The handlers of this form, as its other version FormOrders_Style2 has them.

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SaveToolStripMenuItem.PerformClick()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' Only status 0 orders can be held; the typed note is appended to any existing remark.
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then
            TextBoxRemark.Visible = True
            TextBoxRemark.Text = TextBoxRemark.Text & InputBox("请输入记号或者客户名字以方便调单。如不需要，直接按Intro即可。", "挂单操作")
            OrdersBindingNavigatorSaveItem.PerformClick()
            If MsgBox("建立新单据吗?", MsgBoxStyle.YesNo, "销售") = MsgBoxResult.Yes Then
                Me.BindingNavigatorAddNewItem.PerformClick()
            End If
        End If
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick

    End Sub

    Private Sub ProductsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles ProductsDataGridView.CellFormatting
        If e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index OrElse e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index Then
            Try
                ' Stock at or below the reorder level turns pink; empty cells make the comparison
                ' throw and are left unstyled.
                If ProductsDataGridView.Rows(e.RowIndex).Cells("ReorderLevel").Value >= ProductsDataGridView.Rows(e.RowIndex).Cells("UnitsInStock").Value Then

                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Pink
                    e.CellStyle.SelectionForeColor = Color.Black

                End If
            Catch
            End Try
        End If
    End Sub

    Private Sub 备注ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 备注ToolStripMenuItem.Click
        TextBoxRemark.Visible = Not TextBoxRemark.Visible
        TextBoxRemark.Focus()
    End Sub

    Private Sub 使用价格2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 使用价格2ToolStripMenuItem.Click
        使用价格2ToolStripMenuItem.Checked = Not 使用价格2ToolStripMenuItem.Checked
    End Sub

    Private Sub FacturaIDTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FacturaIDTextBox.TextChanged

    End Sub

    Private Sub ToolStripButtonDiscunt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonDiscunt.Click
        If My.Settings.DtoOneTicket Then
            Try
                Dim dto As Integer
                If My.Settings.Language = "es-ES" Then
                    ' Non-numeric input makes the conversion throw and shows the range message;
                    ' decimal input is rounded to an integer.
                    dto = InputBox("Entre discuento %", "discuento%", "0")
                Else
                    dto = InputBox("请输入折扣%", "折扣%", "0")
                End If
                If dto < 0 Or dto > 100 Then Throw New ArgumentOutOfRangeException("dto")

                ' RowCount - 2 leaves out the grid's last row, which is the new-row placeholder.
                For x As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
                    Order_DetailsDataGridView.Rows(x).Cells("Discount_Orders").Value = dto
                Next
            Catch ex As Exception
                If My.Settings.Language = "es-ES" Then
                    MsgBox("Error!(0 a 100).")
                Else
                    MsgBox("错误，只能输入整数 0-100")
                End If

            End Try

            Exit Sub
        End If
        If My.Settings.Language = "es-ES" Then
            MsgBox("Discuento Esta Prohibido!")
        Else
            MsgBox("整但折扣功能被管理员禁用")
        End If

    End Sub

    ''' <summary>
    ''' Opens the cash drawer and returns the cursor to the first column of the last row. Any error
    ''' is ignored.
    ''' </summary>
    Private Sub ToolStripButtonCash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonCash.Click
        Try
            FormTicketHead.Open_CashDrawer()
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the ticket: the header first (a new order gets its OrderID there), then its lines under
    ''' that ID.
    ''' </summary>
    Private Sub OrdersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ORM_保存主单SaveSqlOrders()
        If IsNumeric(OrderIDTextBox.Text) Then ORM_保存详单(CInt(OrderIDTextBox.Text))
    End Sub

    ''' <summary>A new ticket: a new sale row, shown empty and open for entry.</summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        If 是否正在编辑单元格() Then Exit Sub
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 AndAlso Order_DetailsDataGridView.RowCount > 1 Then SaveOrders("新建单据,保存单据", False, Nothing)
        Load_Order_ID = 0
        打开单据(ClassOrders.NewOrder("", "服务中", "", Nothing))
        CheckBoxFac.Checked = False
        TextBoxRemark.Visible = False
    End Sub

    ''' <summary>Only an open ticket (服务中) or an order (订货单) takes new lines.</summary>
    Private Sub StatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StatusComboBox.SelectedIndexChanged
        Dim 可编辑 = StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 OrElse StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.订货单
        Order_DetailsDataGridView.ReadOnly = Not 可编辑
        Order_DetailsDataGridView.SelectionMode = If(可编辑, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
        ToolStripButtonMenu.Enabled = 可编辑
        ToolStripButtonDiscunt.Enabled = 可编辑
        SaveToolStripMenuItem.Enabled = 可编辑
        ClearToolStripMenuItem.Enabled = 可编辑
        LabelPaid.Text = StatusComboBox.Text
        LabelPaid.Visible = Not 可编辑
    End Sub

    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        If Not Order_DetailsDataGridView.ReadOnly Then Exit Sub
        编辑单据()
    End Sub

    ''' <summary>An open ticket is cancelled: saved as 被注销.</summary>
    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
        If StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then Exit Sub
        StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.被注销
        TextBoxStatus.Text = StatusComboBox.Text
        _销售._orders.Status = StatusComboBox.Text
        SaveOrders("注销单据,保存单据", False, Nothing)
        If MsgBox("建立新单据吗?", MsgBoxStyle.YesNo, "销售") = MsgBoxResult.Yes Then BindingNavigatorAddNewItem.PerformClick()
    End Sub

    ''' <summary>Opens a ticket by its number; none typed opens the order list.</summary>
    Private Sub LoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolStripMenuItem.Click, ToolStripMenuItemLoad.Click, 打开销售单ToolStripMenuItem.Click
        If 是否正在编辑单元格() Then Exit Sub
        SaveToolStripMenuItem.PerformClick()
        Dim id As Integer
        If Integer.TryParse(InputBox(If(My.Settings.Language = "es-ES", "entre codico de venta", "请输入流水号"), "POS"), id) AndAlso id > 0 AndAlso Not ClassOrders.IsLockOrder(id) Then
            Load_Order_ID = id
            打开单据(id)
        Else
            FormOrdersList.Show()
        End If
    End Sub

    Private Sub 保存单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存单据ToolStripMenuItem.Click, ToolStripMenuItemSave.Click
        SaveOrders("保存单据", False, Nothing)
    End Sub

    Private Sub TimerAutoSave_Tick(sender As Object, e As EventArgs) Handles TimerAutoSave.Tick
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 AndAlso 界面可用 AndAlso Not _销售.EditIng Then SaveOrders("定时保存单据", False, Nothing)
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        打开单据(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    Private Sub 删除ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 删除ToolStripMenuItem1.Click, BindingDetailsNavigatorDeleteItem.Click
        If Order_DetailsDataGridView.ReadOnly OrElse Order_DetailsDataGridView.CurrentRow Is Nothing OrElse Order_DetailsDataGridView.CurrentRow.IsNewRow Then Exit Sub
        ' The line leaves the lines' list, which the grid follows (Mono's Rows.Remove took out the grid's row alone); the
        ' current cell is let go first, or Mono's grid would move it into its new row and take that row amid the removal.
        Dim item = Order_DetailsDataGridView.CurrentRow.DataBoundItem
        Order_DetailsDataGridView.CurrentCell = Nothing
        Order_DetailsBindingSource.Remove(item)
        _单据合计处理.计算合计接口("删除一行", True)
    End Sub

    Private Sub 税率改变(sender As Object, e As EventArgs) Handles CheckBoxFac.CheckedChanged, CheckBoxAttachTax.CheckedChanged, CheckBoxAttachTaxInc.CheckedChanged, TaxTypeComboBox.SelectedIndexChanged
        If _销售 Is Nothing OrElse Not _销售.loadok Then Exit Sub
        _单据合计处理.计算税率接口(CType(sender, Control).Name)
        _单据合计处理.计算合计接口(CType(sender, Control).Name, True)
    End Sub

    ''' <summary>The customer's name beside its number.</summary>
    Private Sub Label_CID_TextChanged(sender As Object, e As EventArgs) Handles Label_CID.TextChanged
        Dim cid As Integer
        If Not Integer.TryParse(Label_CID.Text, cid) OrElse _销售 Is Nothing Then Exit Sub
        LabelCustomer.Text = _销售._state.fsql.Select(Of DORVOLIO.Models.Dto.CustomersLite)().Where(Function(a) a.CustomerID = cid).First(Function(a) a.CompanyName)
    End Sub

    ''' <summary>Another customer for the ticket, chosen in the customer list.</summary>
    Private Sub ToolStripButtonClient_Click(sender As Object, e As EventArgs) Handles ToolStripButtonClient.Click, LabelCustomer.Click
        If Order_DetailsDataGridView.ReadOnly Then Exit Sub
        If FormCustomer.ShowDialog = DialogResult.Yes AndAlso Convert.ToDecimal(FormCustomer.id_from_Customer_list) <> 0 Then
            _静态.id_from_Customer = FormCustomer.id_from_Customer_list
            _静态.AttcTax = FormCustomer.AttcTax
            _静态.Tax_Type = FormCustomer.Tax_Type
            VIPID = FormCustomer.VIPID
            Label_CID.Text = _静态.id_from_Customer.ToString
            _销售._orders.CustomerID = _静态.id_from_Customer
        End If
        FormCustomer.Dispose()
    End Sub

    ''' <summary>The product list, whose choice goes into the current row.</summary>
    Private Sub ToolStripButtonMenu_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMenu.Click
        _销售.Rowid_from_nemu = If(Order_DetailsDataGridView.CurrentRow Is Nothing, 0, Order_DetailsDataGridView.CurrentRow.Index)
        FormProduct_Orders_Format = "Orders"
        FormProduct.ShowDialog()
        FormProduct.Close()
    End Sub

    Private Sub menuInvoice_Click(sender As Object, e As EventArgs) Handles menuInvoiceA.Click, menuInvoiceB.Click, menuInvoiceC.Click
        GodMode2(sender)
    End Sub

    Private Sub OrderDateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles OrderDateDateTimePicker.ValueChanged
        If OrderDateDateTimePicker.Visible Then OrderDateLabel1.Text = OrderDateDateTimePicker.Value.ToString("yyyy-M-d")
    End Sub

    Private Sub ButtonChgDate_Click(sender As Object, e As EventArgs) Handles ButtonChgDate.Click
        OrderDateLabel1.Text = OrderDateDateTimePicker.Value.ToString("yyyy-M-d")
        编辑日期()
        SaveOrders("修改日期,保存单据", False, Nothing)
    End Sub

    Private Sub 单据用邮件发送ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 单据用邮件发送ToolStripMenuItem.Click, 单据用邮件发送ToolStripMenuItem1.Click
        SaveOrders("单据用邮件发送,保存单据", False, Nothing)
        _开单工具.单据用邮件发送(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    Private Sub 单据用邮件发送XMLToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 单据用邮件发送XMLToolStripMenuItem1.Click
        _开单工具.单据用邮件发送XML()
    End Sub

    Private Sub 导出XML文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出XML文件ToolStripMenuItem.Click
        _开单工具.导出XML文件()
    End Sub

    Private Sub 按供应商分单输出Excel文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 按供应商分单输出Excel文件ToolStripMenuItem.Click
        _开单工具.按供应商分单输出(Convert.ToInt32(OrderIDTextBox.Text), StatusComboBox.SelectedIndex, AlbaranIDTextBox.Text, True)
    End Sub

    Private Sub 打印到服务器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印到服务器ToolStripMenuItem.Click
        SaveOrders("打印到服务器,保存单据", False, Nothing)
        _开单工具.打印到服务器(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    Private Sub Menu从单据备注JSON生成新客户_Click(sender As Object, e As EventArgs) Handles Menu从单据备注JSON生成新客户.Click
        _开单工具.单据备注JSON生成新客户(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    Private Sub ToolStripMenuItem打印折扣II单据_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem打印折扣II单据.Click
        打印折扣II单据()
    End Sub

    ''' <summary>The menu's options that are kept as checked or not.</summary>
    Private Sub 选项_Click(sender As Object, e As EventArgs) Handles 出票使用条形码ToolStripMenuItem.Click, 出票类型为调货单进价售价为空ToolStripMenuItem.Click, 自由编辑ToolStripMenuItem.Click, 结账后提示供应商分单ToolStripMenuItem.Click, 结账后提示单据用邮件发送ToolStripMenuItem.Click, 显示折扣折扣I折扣IIToolStripMenuItem.Click, 扩展面板ToolStripMenuItem.Click, 临时设置为特殊商品ToolStripMenuItem.Click
        Dim item = CType(sender, ToolStripMenuItem)
        item.Checked = Not item.Checked
        If sender Is 自由编辑ToolStripMenuItem Then My.Settings.OrdersFreeStyleEdit = item.Checked
    End Sub

    ''' <summary>A code handed over by another screen (id_from_nemu) goes into the current line, or a new one on the last.</summary>
    Private Sub TimerUserCodeFromProduct_Tick(sender As Object, e As EventArgs) Handles TimerUserCodeFromProduct.Tick
        TimerUserCodeFromProduct.Enabled = False
        If String.IsNullOrEmpty(id_from_nemu) Then Exit Sub
        Try
            If Order_DetailsDataGridView.CurrentRow Is Nothing OrElse Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then ToolStripButtonOrder_DetailsAdd.PerformClick()
            Order_DetailsDataGridView.CurrentRow.Cells("UserCode_Orders").Value = id_from_nemu
        Catch ex As Exception
            Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
        End Try
        id_from_nemu = Nothing
    End Sub

    ''' <summary>The assembly list's codes (获取订单) go into the ticket one tick at a time.</summary>
    Private Sub TimerPIDSerial_Tick(sender As Object, e As EventArgs) Handles TimerPIDSerial.Tick
        TimerPIDSerial.Enabled = False
        OrderByDenssen()
    End Sub

    ''' <summary>The sale's price (价格1 … 价格5) for the lines entered next.</summary>
    Private Sub MenuItem价格_Click(sender As Object, e As EventArgs) Handles MenuItem价格1.Click, MenuItem价格2.Click, MenuItem价格3.Click, MenuItem价格4.Click, MenuItem价格5.Click
        Dim items = {MenuItem价格1, MenuItem价格2, MenuItem价格3, MenuItem价格4, MenuItem价格5}
        _静态.PriceType = Array.IndexOf(items, sender) + 1
        For Each item In items
            item.Checked = item Is sender
        Next
    End Sub

    Private Sub EspanolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EspanolToolStripMenuItem.Click
        MenuChangeLanguage(Me, "es-ES", True)
    End Sub

    Private Sub 中文ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 中文ToolStripMenuItem.Click
        MenuChangeLanguage(Me, "zh", True)
    End Sub

    Private Sub Timer_NewTicket_Tick(sender As Object, e As EventArgs) Handles Timer_NewTicket.Tick
        Timer_NewTicket.Enabled = False
        BindingNavigatorAddNewItem.PerformClick()
    End Sub

    Private Sub TimerPriceTotal_Tick(sender As Object, e As EventArgs) Handles TimerPriceTotal.Tick
        TimerPriceTotal.Enabled = False
        _单据合计处理.计算合计接口("TimerPriceTotal", True)
    End Sub

    Private Sub ComboBoxAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlmacen.SelectedIndexChanged
        If _销售 IsNot Nothing AndAlso IsNumeric(ComboBoxAlmacen.SelectedValue, False) Then _销售._orders.ShipVia = Convert.ToInt32(ComboBoxAlmacen.SelectedValue)
    End Sub

    ''' <summary>Today's sales on the ticket printer.</summary>
    Private Sub InformeDeHoyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformeDeHoyToolStripMenuItem.Click
        PrnDay()
    End Sub

    Private Sub Menu刷新库存列_Click(sender As Object, e As EventArgs) Handles Menu刷新库存列.Click
        _客制化功能.刷新库存列(Order_DetailsDataGridView)
    End Sub

    Private Sub 传送至上级主机ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 传送至上级主机ToolStripMenuItem.Click
        _客制化功能.传送至上级主机(sender, e)
    End Sub

    Private Sub 库位查询ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 库位查询ToolStripMenuItem.Click
        _客制化功能.库位查询(sender, e)
    End Sub

    Private Sub 打印推销员折扣单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印推销员折扣单ToolStripMenuItem.Click
        _客制化功能.打印推销员折扣Base提成(sender, e)
    End Sub

    Private Sub 测试随机开单500行ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 测试随机开单500行ToolStripMenuItem.Click
        _客制化功能.测试随机开单500行ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 输出销售到ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 输出销售到ToolStripMenuItem.Click
        _客制化功能.输出销售到(sender, e)
    End Sub

    Private Sub 输出销售到输出ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 输出销售到输出ExcelToolStripMenuItem.Click
        _客制化功能.输出销售到输出Excel表格(sender, e)
    End Sub

    Private Sub 选择成品条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 选择成品条码ToolStripMenuItem.Click
        _客制化功能.选择成品条码(sender, e)
    End Sub

    ''' <summary>The ticket's lines (code, quantity, price, discount), one a line, to the clipboard.</summary>
    Private Sub 复制ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制ToolStripMenuItem.Click
        Dim sb As New System.Text.StringBuilder
        For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
            If r.IsNewRow Then Continue For
            sb.AppendLine(String.Join(vbTab, r.Cells("UserCode_Orders").Value, r.Cells("Quantity_Orders").Value, r.Cells("UnitPrice_Orders").Value, r.Cells("Discount_Orders").Value))
        Next
        If sb.Length > 0 Then Clipboard.SetText(sb.ToString)
    End Sub

    ''' <summary>Codes from the clipboard (one a line, a code first) become lines of the ticket, as the assembly list's are.</summary>
    Private Sub 粘贴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 粘贴ToolStripMenuItem.Click, 粘贴ToolStripMenuItem1.Click, 粘贴2ToolStripMenuItem.Click, TimerPaste.Tick
        TimerPaste.Enabled = False
        If Order_DetailsDataGridView.ReadOnly OrElse Not Clipboard.ContainsText Then Exit Sub
        For Each linea In Clipboard.GetText.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            id_from_nemu = linea.Split(vbTab(0))(0).Trim
            If id_from_nemu.Length = 0 Then Continue For
            ToolStripButtonOrder_DetailsAdd.PerformClick()
            Order_DetailsDataGridView.CurrentRow.Cells("UserCode_Orders").Value = id_from_nemu
        Next
        id_from_nemu = Nothing
        _单据合计处理.计算合计接口("粘贴", True)
    End Sub

    Private Sub 查找号码CtrlF2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查找号码CtrlF2ToolStripMenuItem.Click
        ToolStripButtonMenu.PerformClick()
    End Sub

    Private Sub TextBoxRemark_TextChanged(sender As Object, e As EventArgs) Handles TextBoxRemark.TextChanged
        If _销售 IsNot Nothing Then _销售._orders.Remark = TextBoxRemark.Text
    End Sub

    Private Sub ReceivdTextBox_Click(sender As Object, e As EventArgs) Handles ReceivdTextBox.Click
        ReceivdTextBox.SelectAll()
    End Sub

    ''' <summary>The ticket becomes an invoice (CheckBoxFac) with its invoice number.</summary>
    Private Sub 正式发票ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 正式发票ToolStripMenuItem.Click
        CheckBoxFac.Checked = True
        生成发票序列3("", "正式发票")
    End Sub

    ''' <summary>A quotation or order becomes a sale ticket again (服务中).</summary>
    Private Sub 销售单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 销售单ToolStripMenuItem.Click, 确认订单ToolStripMenuItem.Click
        If StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.报价单 AndAlso StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.订货单 Then Exit Sub
        StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中
        TextBoxStatus.Text = StatusComboBox.Text
        _销售._orders.Status = StatusComboBox.Text
        SaveOrders(CType(sender, ToolStripItem).Name & ",保存单据", False, Nothing)
    End Sub

    ''' <summary>The ticket is kept as a quotation (报价单) and printed on A4.</summary>
    Private Sub ToolStripMenuItem打印报价单_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem打印报价单.Click
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then
            StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.报价单
            TextBoxStatus.Text = StatusComboBox.Text
            _销售._orders.Status = StatusComboBox.Text
            SaveOrders("打印报价单,保存单据", False, Nothing)
        End If
        FormOrderA4_3.Prn_OrderID = Convert.ToInt32(OrderIDTextBox.Text)
        FormOrderA4_3.Show()
    End Sub

    ''' <summary>A new ticket with the lines of this one.</summary>
    Private Sub CopyCreartNewOrderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyCreartNewOrderToolStripMenuItem1.Click
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then SaveOrders("复制单据,保存单据", False, Nothing)
        Dim 原单 = Convert.ToInt32(OrderIDTextBox.Text)
        Dim 新单 = ClassOrders.NewOrder("复制 " & 原单, "服务中", Label_CID.Text, Nothing)
        Using con As New SqlClient.SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlClient.SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, Discount, QuantityPerUnit, Quantity) SELECT @New, ProductID, BarCode, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, Discount, QuantityPerUnit, Quantity FROM [Order Details] WHERE OrderID = @Old", con)
                cmd.Parameters.AddWithValue("@New", 新单)
                cmd.Parameters.AddWithValue("@Old", 原单)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        打开单据(新单)
    End Sub

    ''' <summary>The ticket printed to the preview instead of the printer.</summary>
    Private Sub 打印预览ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印预览ToolStripMenuItem.Click
        Dim 预览 = My.Settings.PRINT_PREVIEW
        My.Settings.PRINT_PREVIEW = True
        Try
            PrnTicket()
        Finally
            My.Settings.PRINT_PREVIEW = 预览
        End Try
    End Sub

    ''' <summary>
    ''' Checkout (F12): the payment is taken (FormPay), the ticket is saved as 已结账 with its
    ''' number, then the customer's figures, coupons, purchase plan and stock follow and the
    ''' ticket prints, in the order the quick edit's checkout keeps.
    ''' </summary>
    Private Sub ToolStripButtonToPay_Click(sender As Object, e As EventArgs) Handles ToolStripButtonToPay.Click
        If 是否正在编辑单元格() OrElse StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 OrElse Not _销售.付款打印完成 Then Exit Sub
        _单据合计处理.计算合计接口("结账", True)
        Dim 合计 As Decimal = If(IsNumeric(SubtotalLabel1.Text, False), Convert.ToDecimal(SubtotalLabel1.Text), 0D)
        Dim pago As New FormPay
        pago.TextBoxTTOTAL.Text = 合计.ToString("0.00")
        pago.TextBoxPay.Text = 合计.ToString("0.00")
        pago.CheckBoxFac.Checked = CheckBoxFac.Checked
        _销售.Paying = True
        客户显示屏(DORVOLIO.Enums.客显信息.总计, FormatNumber_SaleDiamelBits(合计))
        Dim r = pago.ShowDialog(Me)
        _销售.Paying = False
        Dim pay_info As New Pay_Information With {
            .单据金额 = 合计, .应收 = 合计, .OrderID = OrderIDTextBox.Text, .客户ID = Convert.ToInt32(Label_CID.Text),
            .现金 = If(IsNumeric(pago.TextBoxPay.Text, False), Convert.ToDecimal(pago.TextBoxPay.Text), 0D),
            .刷卡 = If(IsNumeric(pago.TextBoxVISA.Text, False), Convert.ToDecimal(pago.TextBoxVISA.Text), 0D),
            .其他 = If(IsNumeric(pago.TextBoxOthers.Text, False), Convert.ToDecimal(pago.TextBoxOthers.Text), 0D),
            .本单不付款 = pago.CheckBoxNopay.Checked, .勾选发票 = pago.CheckBoxFac.Checked, .礼品单 = pago.CheckBoxRegalo.Checked, .打印 = True}
        pago.Dispose()
        If r <> DialogResult.OK Then Exit Sub
        结账(pay_info)
    End Sub

    ''' <summary>
    ''' The checkout of the ticket on screen with the payment pay_info (单据金额 its total): the
    ''' steps after FormPay, which the returns (OrdersOld.FinOrders) take too; the ticket prints
    ''' when pay_info.打印.
    ''' </summary>
    Friend Sub 结账(pay_info As Pay_Information)
        Dim 合计 As Decimal = pay_info.单据金额
        ' An unpaid ticket (本单不付款) takes no cash.
        If pay_info.本单不付款 Then pay_info.现金 = 0D
        pay_info.找钱 = Math.Max(0D, pay_info.现金 + pay_info.刷卡 + pay_info.其他 - 合计)
        pay_info.实收 = If(pay_info.本单不付款, 0D, 合计)
        _开单工具.屏幕和客显找钱信息(pay_info)
        CheckBoxFac.Checked = pay_info.勾选发票
        TextBoxPay.Text = (pay_info.现金 - pay_info.找钱).ToString
        TextBoxVISA.Text = pay_info.刷卡.ToString
        TextBoxOthers.Text = pay_info.其他.ToString
        ReceivdTextBox.Text = pay_info.实收.ToString
        StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.已结账
        TextBoxStatus.Text = StatusComboBox.Text
        _销售._orders.Status = StatusComboBox.Text
        ' A checked-out ticket is final (reopening it sets Final back to "0").
        _销售._orders.Final = "1"
        _静态.paid = Not pay_info.本单不付款
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()} 结账 ", 合计)

        Me.Enabled = False
        _销售.付款打印完成 = False
        非管理员改变单子结账日期为当天()
        Try
            _销售.print_ok1 = True
            设定发票号码(pay_info)
            备注金额转换()
            结账进度条()
            SaveOrders("付款窗口关闭，设置票号,打印进程,保存单据", True, pay_info)
            结账进度条()
            ' The header and its lines are stored as checked out: the rest may follow.
            _销售.print_ok = SQL_quiry1("SELECT Status FROM Orders WHERE OrderID = " & Convert.ToInt32(OrderIDTextBox.Text), True, False) = "已结账"
            Application.DoEvents()
            If _销售.print_ok AndAlso _销售.print_ok1 Then
                客户消费数据处理(pay_info)
                使用优惠券(CouponID, Convert.ToInt32(OrderIDTextBox.Text), pay_info.单据金额)
                采购计划单()
                库存处理()
                If pay_info.打印 Then 打印票据(pay_info)
            End If
        Catch ex As Exception
            _销售._logger.LogError("结账{0}", ex.Message)
        End Try
        单据用邮件发送()
        结账后自动导出()
        推销员折扣Base提成()
        Order_DetailsDataGridView.ReadOnly = True
        Me.Enabled = True
        _销售.付款打印完成 = True
        If My.Settings.AutoOpenSaleWindow Then Timer_NewTicket.Enabled = True
    End Sub

    Private Sub TimerButtonToPay_Tick(sender As Object, e As EventArgs) Handles TimerButtonToPay.Tick
        TimerButtonToPay.Enabled = False
        ToolStripButtonToPay.PerformClick()
    End Sub

    ''' <summary>
    ''' 显示列: a column of the lines shown or hidden (提成 EC, 折扣II DiscountII, 合计II ETotal,
    ''' 利润II ProfitsED, 不含税 PriceBase, 库存 Stock_Orders).
    ''' </summary>
    Private Sub Menu显示列_Click(sender As Object, e As EventArgs) Handles Menu提成.Click, Menu折扣II.Click, Menu合计II.Click, Menu利润II.Click, Menu不含税.Click, Menu库存.Click
        Dim 列 = New Dictionary(Of Object, String) From {{Menu提成, "EC"}, {Menu折扣II, "DiscountII"}, {Menu合计II, "ETotal"}, {Menu利润II, "ProfitsED"}, {Menu不含税, "PriceBase"}, {Menu库存, "Stock_Orders"}}(sender)
        Dim item = CType(sender, ToolStripMenuItem)
        item.Checked = Not item.Checked
        Order_DetailsDataGridView.Columns(列).Visible = item.Checked
    End Sub

    Private Sub ToolStripDropDownButton1_Click(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.Click
        ToolStripDropDownButton1.ShowDropDown()
    End Sub

    ''' <summary>The ticket's extra discounts (折上折 I/II) in their dialog; the totals follow.</summary>
    Private Sub Button折上折_Click(sender As Object, e As EventArgs) Handles Button折上折.Click
        If Order_DetailsDataGridView.ReadOnly Then Exit Sub
        ' The dialog shows this ticket's amounts (计算合计 fills them) and its 折上折 I (NumericUpDown折上折I).
        If _销售._orders.OrderDiscounts Is Nothing Then _销售._orders.OrderDiscounts = New DORVOLIO.Models.Entity.OrderDiscount With {.OrderID = _销售.oid, .DiscountI = NumericUpDown折上折I.Value}
        _单据合计处理.计算合计接口("折上折", True)
        Using f As New FormOrderDiscountPlus
            f.初始化(_单据合计处理, _销售._orders.OrderDiscounts)
            If f.ShowDialog(Me) = DialogResult.Cancel Then Exit Sub
            NumericUpDown折上折I.Value = _销售._orders.OrderDiscounts.DiscountI
            _单据合计处理.计算合计接口("折上折", True)
        End Using
    End Sub

    Private Sub TimerShowInfo_Tick(sender As Object, e As EventArgs) Handles TimerShowInfo.Tick
        TimerShowInfo.Enabled = False
        屏幕回显信息("", True)
    End Sub

    ''' <summary>The printed lines are locked (PrintedNoChgOrdersDetails), as the sale asks after a print.</summary>
    Private Sub TimerSetReadOnlyLine_Tick(sender As Object, e As EventArgs) Handles TimerSetReadOnlyLine.Tick
        TimerSetReadOnlyLine.Enabled = False
        _单据输入处理.单行只读处理(Order_DetailsDataGridView)
    End Sub

    ''' <summary>The invoice numbers' menu (on the number's label) shows the invoice series when they are used.</summary>
    Private Sub ContextMenuStripF2F3modify_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripF2F3modify.Opening
        刷新多发票序列()
    End Sub

    Private Sub 发票号码_MouseClick(sender As Object, e As EventArgs) Handles LabelFacOffice.Click, FacturaIDTextBox.MouseClick, FacturaID2TextBox.MouseClick, AlbaranIDTextBox.MouseClick
        ContextMenuStripF2F3modify.Show(Cursor.Position)
    End Sub

    ''' <summary>A number of the ticket typed over (FacturaID, FacturaID2 or the F3 number), then saved.</summary>
    Private Sub Factura_Click(sender As Object, e As EventArgs) Handles FacturaToolStripMenuItem.Click, Factura2ToolStripMenuItem.Click, Factura3ToolStripMenuItem.Click
        Dim 框 As Control = If(sender Is FacturaToolStripMenuItem, FacturaIDTextBox, If(sender Is Factura2ToolStripMenuItem, CType(FacturaID2TextBox, Control), LabelFac3))
        Dim 号码 = InputBox($"原:{框.Text}" & vbCrLf & "输入新号码:", "超级用户  ", 框.Text)
        If Not IsNumeric(号码, False) Then Exit Sub
        框.Text = 号码
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}修改号码 {CType(sender, ToolStripItem).Name} {号码}", 0)
        SaveOrders("修改发票号码,保存单据", False, Nothing)
        使用两套发票_标签展示()
    End Sub

    Private Sub 察看详细资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 察看详细资料ToolStripMenuItem.Click
        Dim row = Order_DetailsDataGridView.CurrentRow
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub
        商品编辑(Convert.ToString(row.Cells("UserCode_Orders").Value), Nothing, Nothing, False)
    End Sub

    ''' <summary>A right click makes the line under the mouse current, so the lines' menu works on it.</summary>
    Private Sub Order_DetailsDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles Order_DetailsDataGridView.MouseDown
        If e.Button <> MouseButtons.Right Then Exit Sub
        Dim hit = Order_DetailsDataGridView.HitTest(e.X, e.Y)
        If hit.RowIndex >= 0 AndAlso hit.ColumnIndex >= 0 Then Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(hit.ColumnIndex, hit.RowIndex)
    End Sub

    Private Sub menu邮编_Click(sender As Object, e As EventArgs) Handles menu邮编.Click
        _开单工具.客户地址单(sender, e)
    End Sub

    ''' <summary>The lines' menu works on a line: none, no menu; a closed ticket's lines are not deleted.</summary>
    Private Sub ContextMenuStripProduct_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripProduct.Opening
        e.Cancel = Order_DetailsDataGridView.CurrentRow Is Nothing
        删除ToolStripMenuItem1.Enabled = Not Order_DetailsDataGridView.ReadOnly
    End Sub

    ''' <summary>Every line takes its product's price of the price chosen (价格1 … 价格5).</summary>
    Private Sub 强制替换为选中价格方式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 强制替换为选中价格方式ToolStripMenuItem.Click
        If Order_DetailsDataGridView.ReadOnly Then Exit Sub
        Dim 价格列 = If(_静态.PriceType > 1 AndAlso _静态.PriceType <= 5, "UnitPrice" & _静态.PriceType, "UnitPrice")
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
                Dim pid = 处理字段(Of Integer)(r.Cells("ProductID_Orders"), 0)
                If r.IsNewRow OrElse pid = 0 Then Continue For
                Using cmd As New SqlCommand($"SELECT [{价格列}] FROM Products WHERE ProductID = @ProductID", con)
                    cmd.Parameters.AddWithValue("@ProductID", pid)
                    Dim 价格 = cmd.ExecuteScalar()
                    If 价格 IsNot Nothing AndAlso 价格 IsNot DBNull.Value Then r.Cells("UnitPrice_Orders").Value = 价格
                End Using
            Next
        End Using
        _单据合计处理.计算合计接口("强制替换为选中价格方式", True)
    End Sub

    ''' <summary>The pay button, a moment after it is asked for (TimerPay), as FormPurchase has it.</summary>
    Private Sub TimerPay_Tick(sender As Object, e As EventArgs) Handles TimerPay.Tick
        TimerPay.Stop()
        ToolStripButtonToPay.PerformClick()
    End Sub

    ''' <summary>
    ''' Checking the goods of this ticket (OrdersCheckQty), as FormOrdersList opens it: only a ticket
    ''' in 服务中 that is not locked. The ticket is saved first, as the check reads the stored lines.
    ''' </summary>
    Private Sub 对货ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 对货ToolStripMenuItem.Click
        Dim ID As Integer = CInt(Val(OrderIDTextBox.Text))
        If ID = 0 Then Exit Sub
        If StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then
            MsgBox("不能打开非服务中单据")
            Exit Sub
        End If
        执行功能前检查并保存单据(NameOf(对货ToolStripMenuItem_Click))
        If ClassOrders.IsLockOrder(ID) = False Then
            OrdersCheckQty.Show()
            OrdersCheckQty.Fill1(ID)
        End If
    End Sub

    ''' <summary>This ticket to PDF and Excel now (开单工具.结账后自动导出, forced).</summary>
    Private Sub 导出Excel和PDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出Excel和PDFToolStripMenuItem.Click
        执行功能前检查并保存单据(NameOf(导出Excel和PDFToolStripMenuItem_Click))
        _开单工具.结账后自动导出(Convert.ToInt32(OrderIDTextBox.Text), True)
    End Sub

    ''' <summary>A parking ticket read (its number asked for) and its fee shown (ClassParking, FormParkingInfo).</summary>
    Private Sub 读取停车小票信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 读取停车小票信息ToolStripMenuItem.Click
        ClassParking.CheckParkingPay("", Convert.ToDecimal(Val(合计Label.Text)), Now)
    End Sub

    ''' <summary>The attached windows (客制化功能.附加窗口) opened from another thread through its delegate.</summary>
    Private Sub Menu委托多线程打开_Click(sender As Object, e As EventArgs) Handles Menu委托多线程打开.Click
        Threading.ThreadPool.QueueUserWorkItem(AddressOf _客制化功能.委托延时附加窗口)
    End Sub

    ''' <summary>The ticket's discount label opens the discount, as the customer's label opens the customer (CustomerIDLabel_Click).</summary>
    Private Sub LabelDTO_Click(sender As Object, e As EventArgs) Handles LabelDTO.Click
        ToolStripButtonDiscunt.PerformClick()
    End Sub

    ''' <summary>The rows of a table of this program that belong to one key (new SQL, the key as parameter).</summary>
    Private Function 表行(表 As String, 键 As String, 值 As Integer) As DataTable
        Dim ds = DORVOLIO.vb.MsSQL.GetDataSet($"SELECT * FROM [{表}] WHERE [{键}] = @v", ConPublic.ConnectionString, {New SqlParameter("@v", 值)})
        Return If(ds Is Nothing, Nothing, ds.Tables(0))
    End Function

    Private Sub MenuTableOrders_Click(sender As Object, e As EventArgs) Handles MenuTableOrders.Click
        原生数据(JalvitiaDataSet.Orders.TableName, JalvitiaDataSet.Orders)
    End Sub

    Private Sub MenuTableOrderDetalis_Click(sender As Object, e As EventArgs) Handles MenuTableOrderDetalis.Click
        原生数据(JalvitiaDataSet.Order_Details.TableName, JalvitiaDataSet.Order_Details)
    End Sub

    ''' <summary>The ticket's discounts on top (折上折), stored in the table its Tag names (OrderDiscount).</summary>
    Private Sub MenuTableOrderDiscount_Click(sender As Object, e As EventArgs) Handles MenuTableOrderDiscount.Click
        Dim 表 = MenuTableOrderDiscount.Tag.ToString
        原生数据(表, 表行(表, "OrderID", CInt(Val(OrderIDTextBox.Text))))
    End Sub

    ''' <summary>The barcodes kept for the line's product (ProductMultiBarcode, the product's Barcodes).</summary>
    Private Sub 查看关联条码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看关联条码ToolStripMenuItem.Click
        Dim row = Order_DetailsDataGridView.CurrentRow
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub
        原生数据(Convert.ToString(row.Cells("UserCode_Orders").Value), 表行("ProductMultiBarcode", "ProductID", 处理字段(Of Integer)(row.Cells("ProductID_Orders"), 0)))
    End Sub

    ''' <summary>
    ''' The line's product is kept out of the discounts: its name takes the marker (ProductCanNotDto,
    ''' "*" when empty) that the discount code passes over, and its discount goes to 0, as the sale
    ''' sets a product on its fourth price (OrderProductUseP4Dto).
    ''' </summary>
    Private Sub Menu设置为不打折商品_Click(sender As Object, e As EventArgs) Handles Menu设置为不打折商品.Click
        Dim row = Order_DetailsDataGridView.CurrentRow
        If Order_DetailsDataGridView.ReadOnly OrElse row Is Nothing OrElse row.IsNewRow Then Exit Sub
        If My.Settings.ProductCanNotDto.Length = 0 Then My.Settings.ProductCanNotDto = "*"
        row.Cells("ProductName_Orders").Value = My.Settings.ProductCanNotDto & Convert.ToString(row.Cells("ProductName_Orders").Value).Replace(My.Settings.ProductCanNotDto, "")
        row.Cells("Discount_Orders").Value = 0
        _单据合计处理.计算合计接口("设置为不打折商品", True)
    End Sub

    ''' <summary>
    ''' With the products' photos shown (PshowPic), the photo of the line under the mouse in
    ''' PictureBoxInDB (Products1), as the other sale screen and the purchase show the line's photo.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellMouseEnter
        If Not My.Settings.PshowPic OrElse My.Settings.remote_noloadproductlist OrElse e.RowIndex < 0 Then Exit Sub
        Dim pid = 处理字段(Of Integer)(Order_DetailsDataGridView.Rows(e.RowIndex).Cells("ProductID_Orders"), 0)
        If pid = 0 OrElse pid.Equals(PictureBoxInDB.Tag) Then Exit Sub
        Try
            Products1TableAdapter.Fill(JalvitiaDataSet.Products1, pid)
            PictureBoxInDB.Tag = pid
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The photo shown, at full size with its note (FormOrdersImgPrice).</summary>
    Private Sub PictureBoxInDB_Click(sender As Object, e As EventArgs) Handles PictureBoxInDB.Click
        If PictureBoxInDB.Tag Is Nothing Then Exit Sub
        FormOrdersImgPrice.pid = CInt(PictureBoxInDB.Tag)
        FormOrdersImgPrice.Show()
        FormOrdersImgPrice.loadpic()
    End Sub

    ''' <summary>Another salesperson for the ticket, chosen in the staff list (DialogSelEmp) as a customer's is.</summary>
    Private Sub LabelEmployeeName_Click(sender As Object, e As EventArgs) Handles LabelEmployeeName.Click
        If Order_DetailsDataGridView.ReadOnly Then Exit Sub
        If DialogSelEmp.ShowDialog = DialogResult.OK AndAlso DialogSelEmp.ConfigDataGridView.CurrentRow IsNot Nothing Then
            Dim r = DialogSelEmp.ConfigDataGridView.CurrentRow
            LabelLabelEmployeeID.Text = Convert.ToString(r.Cells("EmployeeID").Value)
            LabelEmployeeName.Text = Convert.ToString(r.Cells("DataGridViewTextBoxColumn2").Value)
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}替换经手人 :  ", PCNameAndUid()) & LabelLabelEmployeeID.Text)
        End If
        DialogSelEmp.Dispose()
    End Sub

End Class
End Namespace
