Namespace tienda_Sql
''' <summary>
''' The simple retail ticket (零售单): its designer slices hold InitializeComponent and part of the
''' controls; here are its other controls, its start and its handlers, as its other version
''' FormOrders_Style2 has them, with the members this form holds.
''' </summary>
Partial Class FormOrdersSimple
    Private components As System.ComponentModel.IContainer
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Discount_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discounttotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PricePurchase_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Subtotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonMenu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSYS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bultos_orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 价格单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印中文小票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印大票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印预览ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>The product code FormProduct hands over; TimerUserCodeFromProduct puts it on the ticket.</summary>
    Friend id_from_nemu As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>True while a product fills its line: the line's own writes are not looked up again.</summary>
    Private 填充中 As Boolean

    Private Sub FormOrdersSimple_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        打开单据(ClassOrders.NewOrder("", "服务中", "", Nothing))
    End Sub

    ''' <summary>
    ''' Shows the ticket OrderID, its header and lines, and starts it (Timer1) while it is open
    ''' (服务中); a ticket checked out or cancelled stays as stored. As in FormOrders, the grid shows
    ''' the details' table itself: Mono's BindingSource does not follow the relation its designer
    ''' names, and its grid shows no rows filled once bound.
    ''' </summary>
    Private Sub 打开单据(ByVal OrderID As Integer)
        Order_DetailsDataGridView.DataSource = Nothing
        OrdersTableAdapter.FillByOrderID(JalvitiaDataSet.Orders, OrderID)
        Order_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Order_Details, OrderID)
        JalvitiaDataSet.Order_Details.OrderIDColumn.DefaultValue = OrderID
        Order_DetailsBindingSource.DataSource = JalvitiaDataSet.Order_Details
        Order_DetailsDataGridView.DataSource = Order_DetailsBindingSource
        Timer1.Enabled = JalvitiaDataSet.Orders.Select("Status = '服务中'").Any()
    End Sub

    ''' <summary>The ticket and its lines written (保存数据; 挂单 and 结账F12 save first).</summary>
    Private Sub 保存单据()
        ' A code that found no product, still in edit (its line marked 号码不存在), is no line: its edit is cancelled, as
        ' Esc does, and the row taken is dropped below (Mono's EndEdit committed it unfinished: NoNullAllowedException).
        If Order_DetailsDataGridView.IsCurrentCellInEditMode AndAlso Order_DetailsDataGridView.CurrentRow.ErrorText <> "" Then Order_DetailsDataGridView.CancelEdit()
        Me.Validate()
        Order_DetailsDataGridView.EndEdit()
        Me.OrdersBindingSource.EndEdit()
        ' The grid's new row, taken and left without a product, is no line: it is left for the first
        ' line, which drops it as the grid does (cancelled through the binding, Mono's grid dropped
        ' the line typed last from its rows, and the totals with it).
        Dim 行 = TryCast(Order_DetailsBindingSource.Current, DataRowView)
        If 行 IsNot Nothing AndAlso 行.IsNew AndAlso IsDBNull(行("ProductID")) Then Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, 0) Else Order_DetailsBindingSource.EndEdit()
        tax_Ptotal()
        ' The total is shown in a label, whose binding does not write back.
        JalvitiaDataSet.Orders(0).SubTotal = CDec(SubtotalLabel1.Text)
        Me.OrdersTableAdapter.Update(Me.JalvitiaDataSet.Orders)
        Me.Order_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Order_Details)
    End Sub

    ''' <summary>
    ''' Enter in the line being typed into the grid's new row goes, as the sale's Enter does, to the
    ''' new row under it (新行DataGridView ends the edit and commits the line), and the totals count it; a code found nowhere
    ''' keeps the line in edit, uncommitted (Mono's grid would commit it all the same). Elsewhere the
    ''' grid's own Enter.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim g As DataGridView = Order_DetailsDataGridView
        If keyData = Keys.Enter AndAlso g.IsCurrentCellInEditMode AndAlso g.CurrentCellAddress.Y = g.NewRowIndex Then
            If g.CurrentCell.OwningColumn.Name = "UserCode_Orders" AndAlso Not 查找商品(g.EditingControl.Text, g.CurrentRow) Then Return True
            g.CurrentCell = g(g.CurrentCellAddress.X, g.NewRowIndex)
            tax_Ptotal()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' A code typed in the code column is looked up in the products (by barcode or code, as its
    ''' other version FormOrders_Style2 does) and shown in the products grid; a code found nowhere
    ''' marks the line and keeps it in edit.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles Order_DetailsDataGridView.CellValidating
        If Order_DetailsDataGridView.Columns(e.ColumnIndex).Name <> "UserCode_Orders" OrElse Equals(e.FormattedValue, Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).FormattedValue) Then Exit Sub
        e.Cancel = Not 查找商品(e.FormattedValue.ToString, Order_DetailsDataGridView.Rows(e.RowIndex))
    End Sub

    Private Function 查找商品(ByVal code As String, ByVal row As DataGridViewRow) As Boolean
        ProductsTableAdapter.FillOrderForm(JalvitiaDataSet.Products, code, code)
        row.ErrorText = If(JalvitiaDataSet.Products.Count = 0, "号码不存在", "")
        Return JalvitiaDataSet.Products.Count > 0
    End Function

    ''' <summary>
    ''' The product found for the code typed completes its line (name, price, tax, one unit); a
    ''' change of quantity, price or discount gives the line its subtotal; the totals follow.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellValueChanged
        If 填充中 OrElse e.RowIndex < 0 Then Exit Sub
        ' A value typed into the new row and Tab: Mono's grid commits it while the row is still its new row, whose cells
        ' read empty (the line got no product); the row is a line once the key's move is over, and is filled then and
        ' committed (its subtotal, the table's expression, is empty until then), with the totals, as with Enter.
        If e.RowIndex = Order_DetailsDataGridView.NewRowIndex Then
            BeginInvoke(Sub()
                            If e.RowIndex >= Order_DetailsDataGridView.NewRowIndex Then Return
                            Order_DetailsDataGridView_CellValueChanged(sender, e)
                            Dim 格 = Order_DetailsDataGridView.CurrentCellAddress
                            If IsNumeric(Order_DetailsDataGridView("ProductID_Orders", e.RowIndex).Value) Then Order_DetailsBindingSource.EndEdit() : Order_DetailsBindingSource.ResetBindings(False) : Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(格.X, 格.Y)
                            tax_Ptotal()
                        End Sub)
            Exit Sub
        End If
        Dim row As DataGridViewRow = Order_DetailsDataGridView.Rows(e.RowIndex)
        Select Case Order_DetailsDataGridView.Columns(e.ColumnIndex).Name
            Case "UserCode_Orders"
                If Convert.ToString(row.Cells("UserCode_Orders").Value) = "" OrElse JalvitiaDataSet.Products.Count = 0 Then Exit Sub
                Dim p As DataRow = JalvitiaDataSet.Products(0)
                填充中 = True
                For Each c In {"ProductID", "UserCode", "ProductName", "UnitPrice", "PricePurchase", "Tax", "Discount"}
                    row.Cells(If(c = "Tax", c, c & "_Orders")).Value = p(c)
                Next
                If Not IsNumeric(row.Cells("Quantity_Orders").Value) Then row.Cells("Quantity_Orders").Value = 1
                填充中 = False
            Case "Quantity_Orders", "UnitPrice_Orders", "Discount_Orders"
            Case Else
                Exit Sub
        End Select
        If IsNumeric(row.Cells("Quantity_Orders").Value) AndAlso IsNumeric(row.Cells("UnitPrice_Orders").Value) Then
            row.Cells("Subtotal_Orders").Value = row.Cells("Quantity_Orders").Value * row.Cells("UnitPrice_Orders").Value * (1 - Val(row.Cells("Discount_Orders").Value) / 100)
        End If
        tax_Ptotal()
    End Sub

    ''' <summary>A line left (Mono's grid shows a line typed into its new row once it is left) counts in the totals.</summary>
    Private Sub Order_DetailsDataGridView_RowValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.RowValidated
        tax_Ptotal()
    End Sub

    ''' <summary>
    ''' Tax types 0, 3 and 4 hide the tax columns and clear the attach-tax box; totals are recomputed
    ''' either way.
    ''' </summary>
    Private Sub TaxTypeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaxTypeComboBox.SelectedIndexChanged
        Dim conTax As Boolean = Not (TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.不计算 Or TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.海岛税 Or TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.出口税)
        PanelTax.Visible = conTax
        CheckBoxAttachTax.Enabled = conTax
        If Not conTax Then CheckBoxAttachTax.Checked = False
        Order_DetailsDataGridView.Columns("Tax").Visible = conTax
        ProductsDataGridView.Columns("Tax888").Visible = conTax
        tax_Ptotal()
    End Sub

    Private Sub CheckBoxAttachTax_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxAttachTax.CheckedChanged
        tax_Ptotal()
    End Sub

    ''' <summary>An invoice takes the default tax type; a plain ticket type 0, which hides the tax columns.</summary>
    Private Sub CheckBoxFac_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxFac.CheckedChanged
        If CheckBoxFac.Checked = True Then
            TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
        Else
            TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.不计算
        End If
    End Sub

    ''' <summary>
    ''' Index 0 (服务中) is the only editable status: every other one locks the lines and the print,
    ''' products, hold and clear commands.
    ''' </summary>
    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StatusComboBox.SelectedIndexChanged
        Dim editable As Boolean = StatusComboBox.SelectedIndex = 0
        Order_DetailsDataGridView.ReadOnly = Not editable
        Order_DetailsDataGridView.SelectionMode = If(editable, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
        ToolStripButtonPrint.Enabled = editable
        ToolStripButtonMenu.Enabled = editable
        SaveToolStripMenuItem.Enabled = editable
        ClearToolStripMenuItem.Enabled = editable
    End Sub

    ''' <summary>A new ticket: status 服务中, today's date, and written at once.</summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        StatusComboBox.SelectedIndex = 0
        OrderDateLabel1.Text = Now.Date
        Try
            Me.Validate()
            Me.OrdersBindingSource.EndEdit()
            Me.OrdersTableAdapter.Update(Me.JalvitiaDataSet.Orders)
        Catch ex As Exception
        End Try
        Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' The code picked in FormProduct goes into the current line, or into a new one when the
    ''' current line is the last.
    ''' </summary>
    Private Sub TimerUserCodeFromProduct_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerUserCodeFromProduct.Tick
        TimerUserCodeFromProduct.Enabled = False
        If id_from_nemu.Length = 0 Then Exit Sub
        Try
            If Order_DetailsDataGridView.CurrentRow Is Nothing OrElse Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then
                ToolStripButtonOrder_DetailsAdd.PerformClick()
            End If
            Order_DetailsDataGridView.CurrentRow.Cells("UserCode_Orders").Value = id_from_nemu
        Catch ex As Exception
        End Try
        Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' The ticket's totals for the mode in TaxTypeComboBox: mode 1 adds each line's rate on top of
    ''' its subtotal, mode 2 takes it out of it, the others show no tax. The attach tax is 4% of the base.
    ''' </summary>
    Private Sub tax_Ptotal()
        Dim base As Double = 0, taxTotal As Double = 0, total As Double = 0
        For Each row As DataGridViewRow In Order_DetailsDataGridView.Rows
            If Not IsNumeric(row.Cells("Subtotal_Orders").Value) Then Continue For
            Dim subtotal As Double = CDbl(row.Cells("Subtotal_Orders").Value)
            Dim rate As Double = If(IsNumeric(row.Cells("Tax").Value), CDbl(row.Cells("Tax").Value), 0)
            Select Case TaxTypeComboBox.SelectedIndex
                Case DORVOLIO.Enums.计税方式_销售.不含税
                    base += subtotal : taxTotal += subtotal * rate : total += subtotal * (1 + rate)
                Case DORVOLIO.Enums.计税方式_销售.含税
                    base += subtotal / (1 + rate) : taxTotal += subtotal - subtotal / (1 + rate) : total += subtotal
                Case Else
                    total += subtotal
            End Select
        Next
        Dim attachtax As Double = If(CheckBoxAttachTax.Checked, base * 单据合计处理.附加税率, 0)
        TextBoxBase.Text = FormatNumber_BuyDiamelBits(base)
        TextBoxTax.Text = FormatNumber_BuyDiamelBits(taxTotal)
        TextBoxPriceIncTax.Text = FormatNumber_BuyDiamelBits(If(TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.不含税 Or TaxTypeComboBox.SelectedIndex = DORVOLIO.Enums.计税方式_销售.含税, total, 0))
        TextBoxAttachTax.Text = FormatNumber_BuyDiamelBits(attachtax)
        SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(total + attachtax)
    End Sub
End Class
End Namespace
