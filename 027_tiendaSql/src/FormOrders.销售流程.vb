Imports System.Data.SqlClient
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

#Region "属性和变量声明"
    ''' <summary>
    ''' A code handed to the grid by the assembly list (FormDensenPC) or a picker (the finished
    ''' barcodes' repair sets it on the shared sale state), typed into the current row.
    ''' </summary>
    Friend Property id_from_nemu As String
        Get
            Return _静态.id_from_nemu
        End Get
        Set(value As String)
            _静态.id_from_nemu = value
        End Set
    End Property

    ''' <summary>The salesman's ED rate of this sale (销售静态变量.EDG1).</summary>
    Private ReadOnly Property EDG1 As Integer
        Get
            Return _静态.EDG1
        End Get
    End Property

    ''' <summary>The product name cell of the grid's current row.</summary>
    Private ReadOnly Property 当前行商品名称 As DataGridViewCell
        Get
            Return Order_DetailsDataGridView.CurrentRow.Cells("ProductName_Orders")
        End Get
    End Property

    ''' <summary>The sale's total on screen (SubtotalLabel1), as the parking ticket's price reads it.</summary>
    Friend ReadOnly Property 合计Label As Label
        Get
            Return SubtotalLabel1
        End Get
    End Property

    ''' <summary>
    ''' The screen takes input: it is enabled, no save runs and the last payment has finished
    ''' printing.
    ''' </summary>
    Friend ReadOnly Property 界面可用 As Boolean
        Get
            Return Enabled AndAlso Not isSavingOrder AndAlso _销售 IsNot Nothing AndAlso _销售.付款打印完成
        End Get
    End Property
#End Region

#Region "窗体载入"
    Private Sub FormOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _log = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
        _orderFrom = New OrderFrom
        CouponID = New List(Of MiniProgramApi.Model.Requests.CouponRequests.MyCoupons)
        _静态 = 销售静态变量.Create()
        _销售 = New 销售 With {._静态 = _静态}
        _销售._销售 = _销售
        销售Optons = New 销售Optons With {.销售 = _销售, .静态 = _静态}
        销售控件()
        _单据合计处理 = New 单据合计处理(销售Optons)
        _开单工具 = New 开单工具(销售Optons)
        _单据输入处理 = New 单据输入处理(销售Optons)
        _初始化 = New 初始化(销售Optons)
        _推销员折扣ED = New 推销员折扣ED(销售Optons)
        _折扣组DG = New 折扣组DG(销售Optons)
        _网站APP相关 = New 网站APP相关(销售Optons)
        _客制化功能 = New 客制化功能(_销售, _静态)
        _初始化.设置DGV格式()
        _初始化.预设价格方式()
        ' The lines are typed in the grid and completed by the sale's input steps.
        AddHandler Order_DetailsDataGridView.CellEndEdit, AddressOf _单据输入处理.DGV_单元格的编辑模式停止_CellEndEdit
        AddHandler Order_DetailsDataGridView.KeyUp, AddressOf _单据输入处理.DGV_KeyUp
        AddHandler Order_DetailsDataGridView.KeyPress, AddressOf _单据输入处理.DGV_KeyPress
        AddHandler Order_DetailsDataGridView.DataError, AddressOf _单据输入处理.DGV_DataError
        AddHandler Order_DetailsDataGridView.CellFormatting, AddressOf _单据输入处理.DGV_设置单元格内容的显示格式_CellFormatting
        ' The warehouse menu's jobs and the stock cell of a line are the web part's (网站APP相关).
        AddHandler Order_DetailsDataGridView.CellContentClick, AddressOf _网站APP相关.CellContentClick_StockCheck
        AddHandler 单据类型ToolStripMenuItem.Click, AddressOf _网站APP相关.单据类型ToolStripMenuItem_Click
        AddHandler 输出提货单ToolStripMenuItem.Click, AddressOf _网站APP相关.输出提货单ToolStripMenuItem_Click
        AddHandler 生成新的库位提货单ToolStripMenuItem.Click, AddressOf _网站APP相关.生成新的库位提货单ToolStripMenuItem_Click
        AddHandler Menu标签.MouseHover, AddressOf _网站APP相关.Menu标签_MouseHover
        AddHandler 关联文件ToolStripMenuItem.Click, AddressOf _网站APP相关.关联文件ToolStripMenuItem_Click
        Form_Ordering = True
        ordersIsRun = True
        If My.Settings.Order_Width > 0 AndAlso My.Settings.Order_Height > 0 Then Size = New Size(My.Settings.Order_Width, My.Settings.Order_Height)
        ' The warehouse box lists StockName; if it cannot be loaded, the box is hidden.
        Try
            StockNameTableAdapter.Fill(JalvitiaDataSet.StockName)
        Catch ex As Exception
            ComboBoxAlmacen.Visible = False
        End Try
        打开单据(If(Load_Order_ID <> 0, Load_Order_ID, ClassOrders.NewOrder("", "服务中", "", Nothing)))
        自动保存单据定时器启动()
        AllThreadLoadFinish = True
    End Sub

    ''' <summary>
    ''' The header's labels, text boxes and 折上折 I show the order just read (their bindings to
    ''' OrdersBindingSource), the values the sale's code reads back.
    ''' </summary>
    Private Sub 显示单据头(容器 As Control)
        For Each c As Control In 容器.Controls
            For Each b As Binding In c.DataBindings
                If b.DataSource Is OrdersBindingSource AndAlso (TypeOf c Is Label OrElse TypeOf c Is TextBox OrElse TypeOf c Is NumericUpDown) Then b.ReadValue()
            Next
            显示单据头(c)
        Next
    End Sub

    ''' <summary>Hands the screen's controls to the sale, which works on them by these names.</summary>
    Private Sub 销售控件()
        With _销售
            .单据DGV = Order_DetailsDataGridView
            .单据 = Order_DetailsDataGridView.Columns
            .商品DGV = ProductsDataGridView
            .商品 = ProductsDataGridView.Columns
            .Order_DetailsBindingSource = Order_DetailsBindingSource
            .ProductsLiteBindingSource = ProductsLiteBindingSource
            .StatusComboBox = StatusComboBox
            .ComboBoxAlmacen = ComboBoxAlmacen
            .TimerShowInfo = TimerShowInfo
            .CheckBoxFac = CheckBoxFac
            .TaxTypeComboBox = TaxTypeComboBox
            .CheckBoxAttachTax = CheckBoxAttachTax
            .PanelTax = PanelTax
            .TaxIncludeCheckBox = TaxIncludeCheckBox
            .CheckBoxAttachTaxInc = CheckBoxAttachTaxInc
            .ToolStripButtonToPay = ToolStripButtonToPay
            .出票类型为调货单进价售价为空ToolStripMenuItem = 出票类型为调货单进价售价为空ToolStripMenuItem
            .以下商品不显示价格ToolStripMenuItem = 以下商品不显示价格ToolStripMenuItem
            .ToolStripButtonDiscunt = ToolStripButtonDiscunt
            .合计II00ToolStripMenuItem = 合计II00ToolStripMenuItem
            .单据类型ToolStripMenuItem = 单据类型ToolStripMenuItem
            .输出提货单ToolStripMenuItem = 输出提货单ToolStripMenuItem
            .步骤ToolStripMenuItem = 步骤ToolStripMenuItem
            .ToolStripMenuItem分发配货单据 = ToolStripMenuItem分发配货单据
            .正式发票ToolStripMenuItem = 正式发票ToolStripMenuItem
            .Label_CID = Label_CID
            .TextBoxRemark = TextBoxRemark
            .OrderIDTextBox = OrderIDTextBox
            .FacturaIDTextBox = FacturaIDTextBox
            .TextBoxAttachTax = TextBoxAttachTax
            .TextBoxBase = TextBoxBase
            .TextBoxEDGProfits = TextBoxEDGProfits
            .TextBoxPriceIncTax = TextBoxPriceIncTax
            .TextBoxProfits = TextBoxProfits
            .TextBoxPuchaseTotal = TextBoxPuchaseTotal
            .TextBoxTax = TextBoxTax
            .LabelDTO = LabelDTO
            .Label计算税率合计 = Label计算税率合计
            .OrderDateLabel1 = OrderDateLabel1
            .QuantityTotalLabel1 = QuantityTotalLabel1
            .LabelOrdersDtoLevel = LabelOrdersDtoLevel
            .SubtotalLabel1 = SubtotalLabel1
            .LabelLabelEmployeeID = LabelLabelEmployeeID
            .LabelEmployeeName = LabelEmployeeName
            .LabelCustomer = LabelCustomer
            .NumericUpDown折上折I = NumericUpDown折上折I
            .OrderDateDateTimePicker = OrderDateDateTimePicker
        End With
    End Sub

    ''' <summary>
    ''' Shows the sale OrderID: its header and lines from the database, the same row as the
    ''' sale's own copy (_销售._orders) that the save writes back.
    ''' </summary>
    Private Sub 打开单据(OrderID As Integer)
        OrdersTableAdapter.Connection = New SqlConnection(ConPublic.ConnectionString)
        Order_DetailsTableAdapter.Connection = New SqlConnection(ConPublic.ConnectionString)
        ' The grid shows the lines of the details' table (filled with this order's only), and a new
        ' line gets its number: Mono's BindingSource does not follow the relation its designer
        ' names (FK_Order_Details_Orders of OrdersBindingSource), and Mono's grid neither shows
        ' rows filled into its table once bound nor takes the fill with its new row current, so
        ' it is unbound for the fill and bound again.
        Order_DetailsDataGridView.DataSource = Nothing
        OrdersTableAdapter.FillByOrderID(JalvitiaDataSet.Orders, OrderID)
        Order_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Order_Details, OrderID)
        显示单据头(Me)
        JalvitiaDataSet.Order_Details.OrderIDColumn.DefaultValue = OrderID
        Order_DetailsBindingSource.DataSource = JalvitiaDataSet.Order_Details
        Order_DetailsDataGridView.DataSource = Order_DetailsBindingSource
        _销售._orders = _销售._state.fsql.Select(Of OrdersLite)().Where(Function(a) a.OrderID = OrderID).First()
        _销售.oid = OrderID
        ' The ticket's own tax type as the save stores it (an invoice's); none on a new one.
        Dim 税类型 = _销售._orders.TaxType.GetValueOrDefault(-1)
        TaxTypeComboBox.SelectedIndex = If(税类型 >= 0 AndAlso 税类型 < TaxTypeComboBox.Items.Count, 税类型, -1)
        _销售.IsEdit = True
        StatusComboBox.SelectedIndex = Math.Max(0, StatusComboBox.Items.IndexOf(TextBoxStatus.Text))
        Order_DetailsDataGridView.ReadOnly = StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 AndAlso StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.订货单
        _销售.init_ok = True
        _销售.loadok = True
        _单据合计处理.计算合计接口("打开单据", True)
        设置窗口标题("")
    End Sub
#End Region

#Region "销售流程事件"
    ''' <summary>The sale's helpers ask the screen for a step by its 销售Handler.</summary>
    Private Sub 销售流程_Event执行(obj As Object, arr2 As Object) Handles _开单工具.Event执行, _单据输入处理.Event执行, _初始化.Event执行,
            _推销员折扣ED.Event执行, _折扣组DG.Event执行, _网站APP相关.Event执行, _客制化功能.Event执行
        执行Handler(obj, arr2)
    End Sub

    Private Sub 销售流程_Event屏幕回显信息(msg As String, reset As Boolean) Handles _开单工具.Event屏幕回显信息, _单据输入处理.Event屏幕回显信息, _网站APP相关.Event屏幕回显信息,
            _客制化功能.Event屏幕回显信息
        屏幕回显信息(msg, reset, "")
    End Sub

    ''' <summary>A code typed in the code column is looked up and completes its line (a cell left
    ''' with its value unchanged is not; Mono's grid never marks the current cell dirty).</summary>
    Private Sub Order_DetailsDataGridView_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles Order_DetailsDataGridView.CellValidating
        If _单据输入处理 Is Nothing OrElse Order_DetailsDataGridView.ReadOnly OrElse Equals(e.FormattedValue, Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).FormattedValue) Then Exit Sub
        If Order_DetailsDataGridView.Columns(e.ColumnIndex).Name = "UserCode_Orders" Then _单据输入处理.验证号码UserCode(e)
    End Sub

    ''' <summary>A code committed into the code column of the line being typed fills that line from its
    ''' product (the sale's product grid, then 从商品表格资料完善单行数据); the line's own writes are not
    ''' taken again (Load_Product_Deatills).</summary>
    Private Sub Order_DetailsDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellValueChanged
        If _单据输入处理 Is Nothing OrElse _销售.Load_Product_Deatills OrElse e.RowIndex <> Order_DetailsDataGridView.CurrentCellAddress.Y OrElse Order_DetailsDataGridView.Columns(e.ColumnIndex).Name <> "UserCode_Orders" Then Exit Sub
        ' A code typed into the new row and Tab: Mono's grid commits it while the row is still its new row, whose cells read
        ' empty (the line got no product); the row is a line once the key's move is over, and is filled then, with the
        ' totals, as with Enter.
        If e.RowIndex = Order_DetailsDataGridView.NewRowIndex Then
            BeginInvoke(Sub()
                            If e.RowIndex >= Order_DetailsDataGridView.NewRowIndex Then Return
                            Order_DetailsDataGridView_CellValueChanged(sender, e)
                            _单据合计处理.计算合计接口("计算合计接口", True)
                        End Sub)
            Exit Sub
        End If
        Dim code = Convert.ToString(Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).Value)
        If code = "" OrElse _销售.FindCount < 1 Then Exit Sub
        _销售.查询并填充商品信息(量比折扣Tools.查找商品WherStr(code, _销售.CommandTextOrderFormSearchProductWhere))
        _单据输入处理.从商品表格资料完善单行数据(code, e.RowIndex)
    End Sub

    ''' <summary>
    ''' Runs one step of the sale named by its 销售Handler: the saves, the customer number, the new
    ''' ticket and the totals; the rest the helpers do themselves.
    ''' </summary>
    Friend Sub 执行Handler(handler As Object, arg As Object)
        Select Case [Enum].GetName(handler.GetType(), handler)
            Case "保存单据", "保存主单", "保存单据引发"
                SaveOrders(If(arg, "").ToString, False, Nothing)
            Case "设定客户编号"
                Label_CID.Text = arg.ToString
            Case "新建单据", "新建点击"
                BindingNavigatorAddNewItem.PerformClick()
            Case "计算合计接口", "计算合计_1BD", "重新计算汇总物品数量", "虚拟单元格重新计算"
                _单据合计处理.计算合计接口(handler.ToString, True)
            Case "设置窗口标题"
                设置窗口标题("")
            Case "TimerPIDSerialEnabledTrue"
                TimerPIDSerial.Enabled = True
            Case "TimerSetReadOnlyLineEnabledTrue"
                TimerSetReadOnlyLine.Enabled = True
            Case "ToolStripButtonToPayEnabledFalse"
                ToolStripButtonToPay.Enabled = False
            Case "ToolStripButtonMenuEnabled"
                ToolStripButtonMenu.Enabled = CBool(arg)
            Case "ToolStripButtonDiscuntVisibleFalse"
                ToolStripButtonDiscunt.Visible = False
            Case "LabelPrintRowText"
                LabelPrintRow.Text = If(arg, "").ToString
            Case "关闭销售窗口"
                Close()
        End Select
    End Sub

    ''' <summary>Saves an open ticket before a tool that works on the stored order runs.</summary>
    Friend Sub 执行功能前检查并保存单据(功能 As String)
        If StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.服务中 OrElse StatusComboBox.SelectedIndex = DORVOLIO.Enums.销售单状态_销售窗体.订货单 Then
            SaveOrders(功能 & ",保存单据", False, Nothing)
        End If
    End Sub

    ''' <summary>Shows the typed search in the product list of this screen.</summary>
    Friend Sub 发送商品查询信息到商品窗口(item1 As Object)
        FormProduct_TextBoxFind_Text = If(item1, "").ToString
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If _单据输入处理 IsNot Nothing AndAlso _单据输入处理.ProcessCmdKey(msg, keyData) Then Return True
        If keyData = Keys.F12 Then ToolStripButtonToPay.PerformClick() : Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
#End Region

#Region "界面"
    Private Sub 设置窗口标题(标题 As String)
        _销售.窗口标题 = If(String.IsNullOrEmpty(标题), $"{OrderIDTextBox.Text}  {TextBoxStatus.Text}", 标题)
        Text = _销售.窗口标题 & If(My.Settings.PrnA4, "  A4", "")
    End Sub

    ''' <summary>
    ''' True while printed lines are locked (PrintedNoChgOrdersDetails) on a ticket that is not
    ''' checked out yet: such a ticket must be paid (F12) before the screen closes.
    ''' </summary>
    Private Function 单行只读判定() As Boolean
        If Not My.Settings.PrintedNoChgOrdersDetails OrElse StatusComboBox.SelectedIndex <> DORVOLIO.Enums.销售单状态_销售窗体.服务中 Then Return False
        Return Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Any(Function(r) Not r.IsNewRow AndAlso r.ReadOnly)
    End Function

    Private Sub 注销事件和控件()
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Unregister(Me)
        TimerAutoSave.Enabled = False
    End Sub

    ''' <summary>A row's quantity from its units: boxes (Bultos) times units per box, when both are set.</summary>
    Private Sub Unis3_calc()
        Try
            With Order_DetailsDataGridView.CurrentRow.Cells
                If 处理字段(Of Integer)(.Item("bultos_orders"), 0) > 0 AndAlso 处理字段(Of Integer)(.Item("QuantityPerUnit_Orders"), 0) > 0 Then
                    .Item("Quantity_Orders").Value = 处理字段(Of Integer)(.Item("bultos_orders"), 0) * 处理字段(Of Integer)(.Item("QuantityPerUnit_Orders"), 0)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The lines' weight (Weight × Quantity) in LabelWeight.</summary>
    Private Sub 计算重量总计()
        Dim 总重量 As Double = 0
        For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
            If r.IsNewRow Then Continue For
            总重量 += 处理字段(Of Double)(r.Cells("Weight"), 0) * 处理字段(Of Double)(r.Cells("Quantity_Orders"), 0)
        Next
        LabelWeight.Text = "总重量 : " & 总重量.ToString
    End Sub

    ''' <summary>A cell's value as T, or the default when it is empty or not of that kind.</summary>
    Private Function 处理字段(Of T)(cell As DataGridViewCell, 默认 As T) As T
        Try
            If cell.Value Is Nothing OrElse cell.Value Is DBNull.Value OrElse cell.Value.ToString.Length = 0 Then Return 默认
            Return CType(Convert.ChangeType(cell.Value, GetType(T)), T)
        Catch ex As Exception
            Return 默认
        End Try
    End Function

    Private Sub CustomerIDLabel_Click(sender As Object, e As EventArgs)
        ToolStripButtonClient.PerformClick()
    End Sub

    Private Sub ReceivdLabel_Click(sender As Object, e As EventArgs)
        ReceivdTextBox.Focus()
    End Sub

    Private Sub QuantityTotalLabel_Click(sender As Object, e As EventArgs)
        _单据合计处理.计算合计接口("QuantityTotalLabel", True)
    End Sub

    Private Sub SubtotalLabel_Click(sender As Object, e As EventArgs)
        _单据合计处理.计算合计接口("SubtotalLabel", True)
    End Sub
#End Region

#Region "编辑订单"
    ''' <summary>Runs a statement about this order, its ID as @OrderID.</summary>
    Private Function 执行单据SQL(sql As String, Optional 附加参数 As Object() = Nothing) As Integer
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@OrderID", Convert.ToInt32(OrderIDTextBox.Text))
                If 附加参数 IsNot Nothing Then
                    For i = 0 To 附加参数.Length - 1 Step 2
                        cmd.Parameters.AddWithValue(附加参数(i).ToString, 附加参数(i + 1))
                    Next
                End If
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>Takes back the commission this ticket wrote at checkout.</summary>
    Private Sub 编辑_销售员提成存入_取消()
        If Not My.Settings.UseEmployyeComision Then Return
        Try
            执行单据SQL("UPDATE EmployeeCommission SET Subtotal = 0, CommissionTotal = 0 WHERE Oid = @OrderID")
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑:销售员提成取消", 0)
        Catch ex As Exception
            _销售._logger.LogError("编辑_销售员提成存入_取消{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>Takes the ticket out of the sales register (exSalesRecord); checkout writes it again.</summary>
    Private Sub 编辑_销售登记表存入_取消()
        If Not My.Settings.exSalesRecord Then Return
        Try
            执行单据SQL("DELETE FROM SalesRecord WHERE OrderID = @OrderID")
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑:销售登记表取消", 0)
        Catch ex As Exception
            _销售._logger.LogError("编辑_销售登记表存入_取消{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>The user editing the ticket becomes its salesman, unless EditOrdersNoModifySaler.</summary>
    Private Sub 替换经手人()
        If My.Settings.EditOrdersNoModifySaler Then Return
        If LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString Then Return
        LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}替换经手人 :  ", PCNameAndUid()) & 当前用户.EmployeeID)
    End Sub

    ''' <summary>The lines of the edited ticket go back into stock.</summary>
    Private Sub 编辑_退回库存()
        各行更新商品("UnitsInStock", 1)
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑:退回库存", 0)
    End Sub

    ''' <summary>The lines of the checked-out ticket leave stock.</summary>
    Private Sub 库存处理()
        各行更新商品("UnitsInStock", -1)
    End Sub

    ''' <summary>Adds each line's quantity times 方向 to the column 列 (UnitsInStock, UnitsOnOrder) of its product.</summary>
    Private Sub 各行更新商品(列 As String, 方向 As Integer)
        For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
            Dim pid = 处理字段(Of Integer)(r.Cells("ProductID_Orders"), 0)
            If r.IsNewRow OrElse pid = 0 Then Continue For
            Try
                执行单据SQL($"UPDATE Products SET [{列}] = ISNULL([{列}], 0) + @Qty WHERE ProductID = @ProductID",
                         {"@Qty", 方向 * 处理字段(Of Decimal)(r.Cells("Quantity_Orders"), 0), "@ProductID", pid})
            Catch ex As Exception
                _销售._logger.LogError("各行更新商品{0}", ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>The voucher this ticket issued at checkout is withdrawn.</summary>
    Private Sub 编辑_代金券处理()
        If Not My.Settings.OrderUseSerialValeNO Then Return
        Dim oid = Convert.ToInt32(OrderIDTextBox.Text)
        Try
            _销售._state.fsql.Delete(Of Vouchers)().Where(Function(a) a.OrderID = oid).ExecuteAffrows()
            _销售._state.fsql.Update(Of OrdersLite)().Set(Function(a) a.Vouchers = 0).Where(Function(a) a.OrderID = oid).ExecuteAffrows()
            _销售._log.sale(oid, $"{PCNameAndUid()}编辑:取消代金券 V" & oid, 0)
        Catch ex As Exception
            _销售._logger.LogError("编辑_代金券处理{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>The finished-goods barcodes sold with the ticket are no longer sold.</summary>
    Private Sub 编辑_退回成品()
        If Not My.Settings.PuchaseInputPreBarcode Then Return
        Try
            执行单据SQL("UPDATE PuechasePreBarcode SET [ShelfLifeDate] = NULL, [Sale] = NULL WHERE OrderID = @OrderID")
        Catch ex As Exception
            _销售._logger.LogError("编辑_退回成品{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>The customer's points (ConsumerOnOrder) lose what this ticket added.</summary>
    Private Sub 编辑_Punto处理()
        If Not My.Settings.OrdersPunto Then Return
        客户积分(-Convert.ToDecimal(SubtotalLabel1.Text))
    End Sub

    ''' <summary>The ticket's quantities leave the purchase plan (Products.UnitsOnOrder) again.</summary>
    Private Sub 编辑_注销采购计划单()
        If My.Settings.PurchaseplanFromOrders Then 各行更新商品("UnitsOnOrder", -1)
    End Sub

    Private Sub 编辑_无权限()
        If My.Settings.Language = "es-ES" Then
            MsgBox("No tiene permiso para modificar este ticket.", MsgBoxStyle.Information, "Modificar ticket")
        Else
            MsgBox("没有编辑这张单据的权限", MsgBoxStyle.Information, "编辑单据")
        End If
    End Sub
#End Region

#Region "结账"
    ''' <summary>A user without the DelDB right checks a ticket out on today's date.</summary>
    Private Sub 非管理员改变单子结账日期为当天()
        If AuthoritysOld.DelDB Then Return
        OrderDateLabel1.Text = Format(Now, "yyyy-M-d")
    End Sub

    ''' <summary>
    ''' Gives the ticket its ticket number (AlbaranID); an invoice without a number takes the next
    ''' invoice number (FacturaID, 1 for the first) and the shop's tax type, as FormOrders_Style2's
    ''' PrintTicket gives them; the third series (F3_Txt) numbers it too.
    ''' </summary>
    Private Sub 设定发票号码(pay_info As Pay_Information)
        生成订单号("")
        If CheckBoxFac.Checked AndAlso (FacturaIDTextBox.Text = "" OrElse FacturaIDTextBox.Text = "0") Then
            Try
                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
                FacturaIDTextBox.Text = CInt(If(OrdersTableAdapter.ScalarQueryFacturaID, 1))
            Catch ex As Exception
                FacturaIDTextBox.Text = 1
            End Try
        End If
        If CheckBoxFac.Checked AndAlso My.Settings.F3_Txt.Length > 0 Then 生成发票序列3("", "结账")
    End Sub

    ''' <summary>A voucher used on the ticket (a remark "V&lt;order&gt;") becomes its other payment.</summary>
    Private Sub 备注金额转换()
        Dim m = System.Text.RegularExpressions.Regex.Match(If(TextBoxRemark.Text, ""), "V(\d+)")
        If Not m.Success OrElse Not My.Settings.OrderUseSerialValeNO Then Return
        ModuleMain.Vouchers = m.Groups(1).Value
        Dim v As Integer = Convert.ToInt32(ModuleMain.Vouchers)
        _orderFrom.Vouchers代金券 = -_销售._state.fsql.Select(Of Vouchers)().Where(Function(a) a.OrderID = v).ToList().Sum(Function(a) a.Cash.GetValueOrDefault)
    End Sub

    ''' <summary>Shows the checkout running (the wait cursor), and its end on the second call.</summary>
    Private Sub 结账进度条()
        Cursor = If(Cursor Is Cursors.WaitCursor, Cursors.Default, Cursors.WaitCursor)
    End Sub

    ''' <summary>The customer's spending and prepaid balance (0 while unset) take in the ticket; its points too (OrdersPunto).</summary>
    Private Sub 客户消费数据处理(pay_info As Pay_Information)
        Dim cid As Integer = Convert.ToInt32(Label_CID.Text)
        If My.Settings.FacturaNoStock = True AndAlso CheckBoxFac.Checked = True Then Return
        Try
            Dim subtotal As Decimal = pay_info.单据金额
            Dim received As Decimal = If(IsNumeric(ReceivdTextBox.Text, False), Convert.ToDecimal(ReceivdTextBox.Text), 0D)
            _销售._state.fsql.Update(Of CustomersLite)().Set(Function(x) x.ConsumerOnOrder = If(x.ConsumerOnOrder, 0D) + subtotal).Set(Function(x) x.Prepaid = If(x.Prepaid, 0D) + received).Set(Function(x) x.LastPurchaseDate = Now).Where(Function(a) a.CustomerID = cid).ExecuteAffrows()
        Catch ex As Exception
            _销售._logger.LogError("客户消费数据处理{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>Adds 积分 to the customer's points.</summary>
    Private Sub 客户积分(积分 As Decimal)
        Dim cid As Integer = Convert.ToInt32(Label_CID.Text)
        _销售._state.fsql.Update(Of CustomersLite)().Set(Function(x) x.ConsumerOnOrder + 积分).Where(Function(a) a.CustomerID = cid).ExecuteAffrows()
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}Punto {积分}", 0)
    End Sub

    ''' <summary>
    ''' On checkout, the prepaid share of the ticket (OrderPuntoSaveToPre, OrderPuntoSaveToPreRate %)
    ''' goes to the VIP customer's prepaid balance.
    ''' </summary>
    Private Sub 保存主单_Punto处理(小计 As Decimal, 单据时间 As String, 交货时间 As String)
        If _销售._orders.Status <> "已结账" OrElse Not My.Settings.OrderPuntoSaveToPre OrElse VIPID Is Nothing Then Return
        Try
            Dim rate = Convert.ToDecimal(My.Settings.OrderPuntoSaveToPreRate) / 100
            Dim dc As Decimal = 小计 * rate
            If My.Settings.OrderPuntoSaveToPreNoIncOthers Then dc = (小计 - _销售._orders.PayOthers.GetValueOrDefault) * rate
            If dc = 0 Then Return
            Dim cid As Integer = Convert.ToInt32(Label_CID.Text)
            Dim remk As String = $"{vbCrLf}{单据时间.PadRight(21, " ")} 存入{FormatNumber_SaleDiamelBits(dc)}{My.Settings.Sys_Default_Currency2}客户预付款{vbCrLf}{"".PadRight(21, " ")}({Environment.MachineName}){当前用户.UidPublic}   流水号： {OrderIDTextBox.Text}"
            _销售._state.fsql.Update(Of CustomersLite).Set(Function(x) x.ConsumerOnPurchase + dc).Set(Function(x) x.HomePage = Convert.ToString(If(x.HomePage, "")) & remk).Where(Function(a) a.CustomerID = cid).ExecuteAffrows()
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}存入{FormatNumber_SaleDiamelBits(dc)}客户预付款", 小计)
        Catch ex As Exception
            _销售._logger.LogError("保存主单_Punto处理{0}", ex.Message)
        End Try
    End Sub

    ''' <summary>The coupons chosen for the ticket are marked used on it.</summary>
    Private Sub 使用优惠券(coupons As List(Of MiniProgramApi.Model.Requests.CouponRequests.MyCoupons), OrderID As Integer, 金额 As Decimal)
        If coupons Is Nothing OrElse coupons.Count = 0 Then Return
        _销售._log.sale(OrderID, $"{PCNameAndUid()}使用优惠券 {coupons.Count}", 金额)
        coupons.Clear()
    End Sub

    ''' <summary>With PurchaseplanFromOrders, the ticket's quantities count in the purchase plan (Products.UnitsOnOrder).</summary>
    Private Sub 采购计划单()
        If My.Settings.PurchaseplanFromOrders Then 各行更新商品("UnitsOnOrder", 1)
    End Sub

    Private Sub 打印票据(pay_info As Pay_Information)
        PrnTicket()
    End Sub

    Private Sub 单据用邮件发送()
        If 结账后提示单据用邮件发送ToolStripMenuItem.Checked Then _开单工具.单据用邮件发送(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    Private Sub 结账后自动导出()
        _开单工具.结账后自动导出(Convert.ToInt32(OrderIDTextBox.Text))
    End Sub

    ''' <summary>With base commission (UseEmployyeComisionWithBase), the commission is recomputed on the saved base.</summary>
    Private Sub 推销员折扣Base提成()
        If Not My.Settings.UseEmployyeComisionWithBase Then Return
        Try
            执行单据SQL("UPDATE EmployeeCommission SET Subtotal = o.PriceBase, CommissionTotal = o.PriceBase * EmployeeCommission.Commission / 100 FROM Orders o WHERE o.OrderID = EmployeeCommission.Oid AND EmployeeCommission.Oid = @OrderID")
        Catch ex As Exception
            _销售._logger.LogError("推销员折扣Base提成{0}", ex.Message)
        End Try
    End Sub

    Private Sub 打印折扣II单据()
        SaveOrders("打印折扣II单据,保存单据", False, Nothing)
        FormOrderA4_3.Prn_OrderID = Convert.ToInt32(OrderIDTextBox.Text)
        FormOrderA4_3.Show()
    End Sub

    ''' <summary>The lines of each supplier become an order of their own, as the supplier split of the export does.</summary>
    Private Sub Split_Orders()
        _开单工具.按供应商分单输出(Convert.ToInt32(OrderIDTextBox.Text), StatusComboBox.SelectedIndex, AlbaranIDTextBox.Text, True)
    End Sub

    ''' <summary>The saved ticket is copied to the backup server (bakupServer) when one is set.</summary>
    Private Sub 复制服务器()
        If String.IsNullOrEmpty(My.Settings.bakupServer) Then Return
        Try
            Dim 复制 = _销售._connector.ib连接数据(My.Settings.bakupServer)
            Dim oid = _销售._orders.OrderID
            复制.InsertOrUpdate(Of OrdersLite)().SetSource(_销售._orders).ExecuteAffrows()
            复制.Delete(Of OrderDetailsLite)().Where(Function(a) a.OrderID.Value = oid).ExecuteAffrows()
            复制.Insert(Of OrderDetailsLite)().AppendData(_销售._orderDetails).ExecuteAffrows()
        Catch ex As Exception
            _销售._logger.LogError("复制服务器{0}", ex.Message)
        End Try
    End Sub
#End Region

End Class
End Namespace
