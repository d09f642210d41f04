Namespace tienda_Sql
Partial Class FormOrdersSimple
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrdersSimple))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStripLabelFindCount = New System.Windows.Forms.ToolStripLabel
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
        Me.Order_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripButtonOrder_DetailsAdd = New System.Windows.Forms.ToolStripButton
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.PriceBase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceIncTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax888 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Order_Subtotals_MonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBoxFac = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBoxAttachTax = New System.Windows.Forms.CheckBox
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label
        Me.SubtotalLabel1 = New System.Windows.Forms.Label
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.OrderDateLabel1 = New System.Windows.Forms.Label
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.OrderIDTextBox = New System.Windows.Forms.Label
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.FinalTextBox = New System.Windows.Forms.TextBox
        Me.StringTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BindingNavigatorOrder_Details = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
        Me.Order_Subtotals_MonthTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Subtotals_MonthTableAdapter
        Me.PanelHide = New System.Windows.Forms.Panel
        Me.TextBoxProfits = New System.Windows.Forms.TextBox
        Me.TextBoxTax = New System.Windows.Forms.TextBox
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxPriceIncTax = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxBase = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelTax = New System.Windows.Forms.Panel
        Me.TaxC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonMenu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCash = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSYS = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.价格单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印大票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印中文小票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印预览ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Order_DetailsDataGridView = New tienda_Sql.新行DataGridView
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bultos_orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discounttotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PricePurchase_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Profits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        ReceivdLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        QuantityTotalLabel = New System.Windows.Forms.Label
        SubtotalLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        OrderIDLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorOrder_Details.SuspendLayout()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        Me.PanelHide.SuspendLayout()
        Me.PanelTax.SuspendLayout()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Enabled = False
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label2.Location = New System.Drawing.Point(8, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(36, 17)
        Label2.TabIndex = 127
        Label2.Text = "现金"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Enabled = False
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label3.Location = New System.Drawing.Point(8, 83)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(64, 17)
        Label3.TabIndex = 128
        Label3.Text = "ＶＩＳＡ"
        '
        'ReceivdLabel
        '
        ReceivdLabel.AutoSize = True
        ReceivdLabel.Location = New System.Drawing.Point(8, 168)
        ReceivdLabel.Name = "ReceivdLabel"
        ReceivdLabel.Size = New System.Drawing.Size(41, 12)
        ReceivdLabel.TabIndex = 141
        ReceivdLabel.Text = "已收款"
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Enabled = False
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label4.Location = New System.Drawing.Point(8, 126)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(36, 17)
        Label4.TabIndex = 129
        Label4.Text = "其他"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(8, 15)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(29, 12)
        Label5.TabIndex = 143
        Label5.Text = "利润"
        '
        'QuantityTotalLabel
        '
        QuantityTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        QuantityTotalLabel.AutoSize = True
        QuantityTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        QuantityTotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        QuantityTotalLabel.Location = New System.Drawing.Point(40, 546)
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        QuantityTotalLabel.Size = New System.Drawing.Size(91, 24)
        QuantityTotalLabel.TabIndex = 171
        QuantityTotalLabel.Text = "数量总计:"
        '
        'SubtotalLabel
        '
        SubtotalLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SubtotalLabel.AutoSize = True
        SubtotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        SubtotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        SubtotalLabel.Location = New System.Drawing.Point(521, 549)
        SubtotalLabel.Name = "SubtotalLabel"
        SubtotalLabel.Size = New System.Drawing.Size(91, 24)
        SubtotalLabel.TabIndex = 169
        SubtotalLabel.Text = "金额总计:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(384, 46)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(47, 12)
        CustomerIDLabel.TabIndex = 161
        CustomerIDLabel.Text = "客户号:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(168, 46)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(35, 12)
        OrderDateLabel.TabIndex = 165
        OrderDateLabel.Text = "日期:"
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.Location = New System.Drawing.Point(16, 46)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(47, 12)
        OrderIDLabel.TabIndex = 159
        OrderIDLabel.Text = "流水号:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(773, 50)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(35, 12)
        Label10.TabIndex = 182
        Label10.Text = "发票:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(646, 50)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(35, 12)
        Label1.TabIndex = 181
        Label1.Text = "订单:"
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock.HeaderText = "库存"
        Me.UnitsInStock.Name = "UnitsInStock"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.HeaderText = "销售价"
        Me.UnitPrice.Name = "UnitPrice"
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit.HeaderText = "件/每箱"
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        Me.PricePurchase.HeaderText = "PricePurchase"
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.Visible = False
        '
        'ToolStripLabelFindCount
        '
        Me.ToolStripLabelFindCount.Name = "ToolStripLabelFindCount"
        Me.ToolStripLabelFindCount.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLabelFindCount.Text = "{0}"
        Me.ToolStripLabelFindCount.ToolTipText = "总项数"
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'ReceivdTextBox
        '
        Me.ReceivdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Receivd", True))
        Me.ReceivdTextBox.Location = New System.Drawing.Point(8, 180)
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        Me.ReceivdTextBox.ReadOnly = True
        Me.ReceivdTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ReceivdTextBox.TabIndex = 142
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'ToolStripButtonOrder_DetailsAdd
        '
        Me.ToolStripButtonOrder_DetailsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonOrder_DetailsAdd.Image = CType(resources.GetObject("ToolStripButtonOrder_DetailsAdd.Image"), System.Drawing.Image)
        Me.ToolStripButtonOrder_DetailsAdd.Name = "ToolStripButtonOrder_DetailsAdd"
        Me.ToolStripButtonOrder_DetailsAdd.RightToLeftAutoMirrorImage = True
        Me.ToolStripButtonOrder_DetailsAdd.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonOrder_DetailsAdd.Text = "新添"
        '
        'ProductName
        '
        Me.ProductName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        Me.ProductName.HeaderText = "商品名"
        Me.ProductName.Name = "ProductName"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Cash", True))
        Me.TextBoxPay.Enabled = False
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(8, 56)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxPay.TabIndex = 118
        Me.TextBoxPay.Text = "0"
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxOthers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayOthers", True))
        Me.TextBoxOthers.Enabled = False
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(8, 141)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxOthers.TabIndex = 120
        Me.TextBoxOthers.TabStop = False
        Me.TextBoxOthers.Text = "0"
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        Me.TextBoxVISA.Enabled = False
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(8, 99)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxVISA.TabIndex = 119
        Me.TextBoxVISA.TabStop = False
        Me.TextBoxVISA.Text = "0"
        '
        'PriceBase
        '
        Me.PriceBase.DataPropertyName = "PriceBase"
        Me.PriceBase.HeaderText = "不含税"
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.Visible = False
        '
        'PriceIncTax
        '
        Me.PriceIncTax.DataPropertyName = "PriceIncTax"
        Me.PriceIncTax.HeaderText = "含税"
        Me.PriceIncTax.Name = "PriceIncTax"
        Me.PriceIncTax.Visible = False
        '
        'TextBoxPayMode
        '
        Me.TextBoxPayMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        Me.TextBoxPayMode.Enabled = False
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Location = New System.Drawing.Point(8, 22)
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        Me.TextBoxPayMode.Size = New System.Drawing.Size(93, 21)
        Me.TextBoxPayMode.TabIndex = 121
        '
        'UserCode
        '
        Me.UserCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "用户编号"
        Me.UserCode.Name = "UserCode"
        '
        'BarCode
        '
        Me.BarCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "条形码"
        Me.BarCode.Name = "BarCode"
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        Me.ReorderLevel.HeaderText = "ReorderLevel"
        Me.ReorderLevel.Name = "ReorderLevel"
        Me.ReorderLevel.Visible = False
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.HeaderText = "Column1"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Visible = False
        '
        'Tax888
        '
        Me.Tax888.DataPropertyName = "Tax"
        Me.Tax888.HeaderText = "Tax"
        Me.Tax888.Name = "Tax888"
        Me.Tax888.Visible = False
        '
        'Order_Subtotals_MonthBindingSource
        '
        Me.Order_Subtotals_MonthBindingSource.DataMember = "Order Subtotals Month"
        Me.Order_Subtotals_MonthBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CheckBoxFac
        '
        Me.CheckBoxFac.AutoSize = True
        Me.CheckBoxFac.Location = New System.Drawing.Point(898, 45)
        Me.CheckBoxFac.Name = "CheckBoxFac"
        Me.CheckBoxFac.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxFac.TabIndex = 183
        Me.CheckBoxFac.Text = "发票F9"
        Me.CheckBoxFac.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TextBoxPayMode)
        Me.GroupBox1.Controls.Add(Me.TextBoxPay)
        Me.GroupBox1.Controls.Add(Me.TextBoxOthers)
        Me.GroupBox1.Controls.Add(Me.TextBoxVISA)
        Me.GroupBox1.Controls.Add(ReceivdLabel)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.ReceivdTextBox)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(872, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 207)
        Me.GroupBox1.TabIndex = 180
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "付款方式"
        '
        'CheckBoxAttachTax
        '
        Me.CheckBoxAttachTax.AutoSize = True
        Me.CheckBoxAttachTax.Location = New System.Drawing.Point(890, 0)
        Me.CheckBoxAttachTax.Name = "CheckBoxAttachTax"
        Me.CheckBoxAttachTax.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxAttachTax.TabIndex = 179
        Me.CheckBoxAttachTax.Text = "附加税"
        Me.CheckBoxAttachTax.UseVisualStyleBackColor = True
        '
        'TaxTypeComboBox
        '
        Me.TaxTypeComboBox.DataSource = Me.StringBindingSource
        Me.TaxTypeComboBox.DisplayMember = "TaxTypeName"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Location = New System.Drawing.Point(712, 0)
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.Size = New System.Drawing.Size(163, 20)
        Me.TaxTypeComboBox.TabIndex = 178
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.Tax888, Me.ReorderLevel, Me.UserCode, Me.BarCode, Me.ProductName, Me.QuantityPerUnit, Me.PricePurchase, Me.UnitPrice, Me.UnitsInStock})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(16, 467)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(850, 59)
        Me.ProductsDataGridView.TabIndex = 173
        '
        'QuantityTotalLabel1
        '
        Me.QuantityTotalLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityTotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.QuantityTotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.QuantityTotalLabel1.Location = New System.Drawing.Point(142, 548)
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        Me.QuantityTotalLabel1.Size = New System.Drawing.Size(100, 23)
        Me.QuantityTotalLabel1.TabIndex = 172
        '
        'SubtotalLabel1
        '
        Me.SubtotalLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SubtotalLabel1.Location = New System.Drawing.Point(632, 541)
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        Me.SubtotalLabel1.Size = New System.Drawing.Size(202, 37)
        Me.SubtotalLabel1.TabIndex = 170
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        Me.FacturaIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Location = New System.Drawing.Point(825, 46)
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.Size = New System.Drawing.Size(62, 21)
        Me.FacturaIDTextBox.TabIndex = 167
        Me.FacturaIDTextBox.TabStop = False
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
        Me.OrderDateLabel1.Location = New System.Drawing.Point(208, 46)
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        Me.OrderDateLabel1.Size = New System.Drawing.Size(148, 21)
        Me.OrderDateLabel1.TabIndex = 166
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.OrdersBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusComboBox.Enabled = False
        Me.StatusComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"服务中", "结账中", "已结账", "被注销", "未开单"})
        Me.StatusComboBox.Location = New System.Drawing.Point(552, 46)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(88, 23)
        Me.StatusComboBox.TabIndex = 163
        Me.StatusComboBox.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        Me.OrderIDTextBox.Location = New System.Drawing.Point(72, 46)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(80, 21)
        Me.OrderIDTextBox.TabIndex = 160
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(464, 46)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(80, 21)
        Me.CustomerIDLabel1.TabIndex = 162
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        Me.AlbaranIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Location = New System.Drawing.Point(698, 46)
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.Size = New System.Drawing.Size(62, 21)
        Me.AlbaranIDTextBox.TabIndex = 168
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Final", True))
        Me.FinalTextBox.Location = New System.Drawing.Point(608, 282)
        Me.FinalTextBox.Name = "FinalTextBox"
        Me.FinalTextBox.Size = New System.Drawing.Size(40, 21)
        Me.FinalTextBox.TabIndex = 164
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'BindingNavigatorOrder_Details
        '
        Me.BindingNavigatorOrder_Details.AddNewItem = Me.ToolStripButtonOrder_DetailsAdd
        Me.BindingNavigatorOrder_Details.BindingSource = Me.Order_DetailsBindingSource
        Me.BindingNavigatorOrder_Details.CountItem = Nothing
        Me.BindingNavigatorOrder_Details.CountItemFormat = "{0}"
        Me.BindingNavigatorOrder_Details.DeleteItem = Nothing
        Me.BindingNavigatorOrder_Details.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigatorOrder_Details.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonOrder_DetailsAdd})
        Me.BindingNavigatorOrder_Details.Location = New System.Drawing.Point(776, 386)
        Me.BindingNavigatorOrder_Details.MoveFirstItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveLastItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveNextItem = Nothing
        Me.BindingNavigatorOrder_Details.MovePreviousItem = Nothing
        Me.BindingNavigatorOrder_Details.Name = "BindingNavigatorOrder_Details"
        Me.BindingNavigatorOrder_Details.PositionItem = Nothing
        Me.BindingNavigatorOrder_Details.Size = New System.Drawing.Size(35, 25)
        Me.BindingNavigatorOrder_Details.TabIndex = 175
        Me.BindingNavigatorOrder_Details.Text = "BindingNavigator1"
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders"
        Me.Order_DetailsBindingSource.DataSource = Me.OrdersBindingSource
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.ToolStripLabelFindCount
        Me.ProductsBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        Me.ProductsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabelFindCount})
        Me.ProductsBindingNavigator.Location = New System.Drawing.Point(632, 401)
        Me.ProductsBindingNavigator.MoveFirstItem = Nothing
        Me.ProductsBindingNavigator.MoveLastItem = Nothing
        Me.ProductsBindingNavigator.MoveNextItem = Nothing
        Me.ProductsBindingNavigator.MovePreviousItem = Nothing
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Nothing
        Me.ProductsBindingNavigator.Size = New System.Drawing.Size(35, 25)
        Me.ProductsBindingNavigator.TabIndex = 174
        Me.ProductsBindingNavigator.Text = "BindingNavigator1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(16, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 17)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "税"
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_MonthTableAdapter
        '
        Me.Order_Subtotals_MonthTableAdapter.ClearBeforeFill = True
        '
        'PanelHide
        '
        Me.PanelHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelHide.Controls.Add(Label5)
        Me.PanelHide.Controls.Add(Me.TextBoxProfits)
        Me.PanelHide.Location = New System.Drawing.Point(872, 467)
        Me.PanelHide.Name = "PanelHide"
        Me.PanelHide.Size = New System.Drawing.Size(120, 74)
        Me.PanelHide.TabIndex = 176
        Me.PanelHide.Visible = False
        '
        'TextBoxProfits
        '
        Me.TextBoxProfits.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Profits", True))
        Me.TextBoxProfits.Location = New System.Drawing.Point(8, 37)
        Me.TextBoxProfits.Name = "TextBoxProfits"
        Me.TextBoxProfits.ReadOnly = True
        Me.TextBoxProfits.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxProfits.TabIndex = 144
        '
        'TextBoxTax
        '
        Me.TextBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TaxC", True))
        Me.TextBoxTax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTax.Location = New System.Drawing.Point(16, 26)
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxTax.TabIndex = 148
        Me.TextBoxTax.TabStop = False
        Me.TextBoxTax.Text = "0"
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AttachTax", True))
        Me.TextBoxAttachTax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttachTax.Location = New System.Drawing.Point(16, 149)
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxAttachTax.TabIndex = 152
        Me.TextBoxAttachTax.TabStop = False
        Me.TextBoxAttachTax.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(16, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 17)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "附加税"
        '
        'TextBoxPriceIncTax
        '
        Me.TextBoxPriceIncTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceIncTax", True))
        Me.TextBoxPriceIncTax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPriceIncTax.Location = New System.Drawing.Point(16, 103)
        Me.TextBoxPriceIncTax.Name = "TextBoxPriceIncTax"
        Me.TextBoxPriceIncTax.ReadOnly = True
        Me.TextBoxPriceIncTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxPriceIncTax.TabIndex = 150
        Me.TextBoxPriceIncTax.TabStop = False
        Me.TextBoxPriceIncTax.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(16, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 17)
        Me.Label8.TabIndex = 151
        Me.Label8.Text = "含税合计"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceBase", True))
        Me.TextBoxBase.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBase.Location = New System.Drawing.Point(16, 65)
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxBase.TabIndex = 146
        Me.TextBoxBase.TabStop = False
        Me.TextBoxBase.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(16, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 17)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "不含税合计"
        '
        'PanelTax
        '
        Me.PanelTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.Label9)
        Me.PanelTax.Controls.Add(Me.TextBoxPriceIncTax)
        Me.PanelTax.Controls.Add(Me.Label8)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.Label6)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.Label7)
        Me.PanelTax.Location = New System.Drawing.Point(872, 290)
        Me.PanelTax.Name = "PanelTax"
        Me.PanelTax.Size = New System.Drawing.Size(130, 173)
        Me.PanelTax.TabIndex = 177
        Me.PanelTax.Visible = False
        '
        'TaxC
        '
        Me.TaxC.DataPropertyName = "TaxC"
        Me.TaxC.HeaderText = "IVA"
        Me.TaxC.Name = "TaxC"
        Me.TaxC.Visible = False
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'ToolStripButtonMenu
        '
        Me.ToolStripButtonMenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonMenu.Name = "ToolStripButtonMenu"
        Me.ToolStripButtonMenu.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButtonMenu.Text = "商品F2"
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        Me.ToolStripButtonEdit.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButtonEdit.Text = "编辑F10"
        '
        'ToolStripButtonCash
        '
        Me.ToolStripButtonCash.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCash.Name = "ToolStripButtonCash"
        Me.ToolStripButtonCash.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButtonCash.Text = "钱箱F11"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        Me.ToolStripButtonClient.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButtonClient.Text = "客户F1"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdersBindingNavigatorSaveItem.Image = CType(resources.GetObject("OrdersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        Me.OrdersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.OrdersBindingNavigatorSaveItem.Text = "保存数据"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButtonClient, Me.ToolStripButtonMenu, Me.ToolStripButtonEdit, Me.ToolStripButtonCash, Me.ToolStripButtonPrint, Me.ToolStripButton1, Me.ToolStripButtonSYS, Me.ToolStripButton2, Me.ToolStripDropDownButton1})
        Me.OrdersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OrdersBindingNavigator.Size = New System.Drawing.Size(1002, 25)
        Me.OrdersBindingNavigator.TabIndex = 157
        Me.OrdersBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButtonPrint.Text = "结账F12"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButton1.Text = "复位ESC"
        '
        'ToolStripButtonSYS
        '
        Me.ToolStripButtonSYS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSYS.Name = "ToolStripButtonSYS"
        Me.ToolStripButtonSYS.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButtonSYS.Text = "设置"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripSeparator1, Me.价格单ToolStripMenuItem, Me.打印大票ToolStripMenuItem, Me.打印中文小票ToolStripMenuItem, Me.打印预览ToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripDropDownButton1.Text = "选项"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SaveToolStripMenuItem.Text = "挂单"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.LoadToolStripMenuItem.Text = "调单"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ClearToolStripMenuItem.Text = "销单"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(139, 6)
        '
        '价格单ToolStripMenuItem
        '
        Me.价格单ToolStripMenuItem.Name = "价格单ToolStripMenuItem"
        Me.价格单ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.价格单ToolStripMenuItem.Text = "价格单"
        '
        '打印大票ToolStripMenuItem
        '
        Me.打印大票ToolStripMenuItem.Name = "打印大票ToolStripMenuItem"
        Me.打印大票ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.打印大票ToolStripMenuItem.Text = "打印大票"
        '
        '打印中文小票ToolStripMenuItem
        '
        Me.打印中文小票ToolStripMenuItem.Name = "打印中文小票ToolStripMenuItem"
        Me.打印中文小票ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.打印中文小票ToolStripMenuItem.Text = "打印中文小票"
        '
        '打印预览ToolStripMenuItem
        '
        Me.打印预览ToolStripMenuItem.Checked = My.MySettings.Default.PRINT_PREVIEW
        Me.打印预览ToolStripMenuItem.Name = "打印预览ToolStripMenuItem"
        Me.打印预览ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.打印预览ToolStripMenuItem.Text = "打印预览"
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        Me.Quantity_Orders.FillWeight = 55.0!
        Me.Quantity_Orders.HeaderText = "数量"
        Me.Quantity_Orders.Name = "Quantity_Orders"
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle3
        Me.UnitPrice_Orders.FillWeight = 55.0!
        Me.UnitPrice_Orders.HeaderText = "单价"
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 48.0!
        Me.Discount_Orders.HeaderText = "折扣"
        Me.Discount_Orders.Name = "Discount_Orders"
        '
        'QuantityPerUnit_Orders
        '
        Me.QuantityPerUnit_Orders.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit_Orders.FillWeight = 70.0!
        Me.QuantityPerUnit_Orders.HeaderText = "件／每箱"
        Me.QuantityPerUnit_Orders.Name = "QuantityPerUnit_Orders"
        Me.QuantityPerUnit_Orders.Visible = False
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode_Orders, Me.bultos_orders, Me.QuantityPerUnit_Orders, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.Discount_Orders, Me.ProductName_Orders, Me.Discounttotal_Orders, Me.Subtotal_Orders, Me.PricePurchase_Orders, Me.Profits, Me.ProductID_Orders, Me.Tax, Me.TaxC, Me.PriceBase, Me.PriceIncTax})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(16, 76)
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(852, 384)
        Me.Order_DetailsDataGridView.TabIndex = 158
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 69.0!
        Me.UserCode_Orders.HeaderText = "号码/条码"
        Me.UserCode_Orders.Name = "UserCode_Orders"
        '
        'bultos_orders
        '
        Me.bultos_orders.DataPropertyName = "Bultos"
        Me.bultos_orders.FillWeight = 31.0!
        Me.bultos_orders.HeaderText = "箱"
        Me.bultos_orders.Name = "bultos_orders"
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 205.0!
        Me.ProductName_Orders.HeaderText = "名称"
        Me.ProductName_Orders.Name = "ProductName_Orders"
        '
        'Discounttotal_Orders
        '
        Me.Discounttotal_Orders.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Discounttotal_Orders.DefaultCellStyle = DataGridViewCellStyle4
        Me.Discounttotal_Orders.FillWeight = 55.0!
        Me.Discounttotal_Orders.HeaderText = "折扣合计"
        Me.Discounttotal_Orders.Name = "Discounttotal_Orders"
        Me.Discounttotal_Orders.ReadOnly = True
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle5
        Me.Subtotal_Orders.FillWeight = 55.0!
        Me.Subtotal_Orders.HeaderText = "合计"
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        '
        'PricePurchase_Orders
        '
        Me.PricePurchase_Orders.DataPropertyName = "UnitPricePuchase"
        Me.PricePurchase_Orders.HeaderText = "成本"
        Me.PricePurchase_Orders.Name = "PricePurchase_Orders"
        Me.PricePurchase_Orders.Visible = False
        '
        'Profits
        '
        Me.Profits.DataPropertyName = "Profits"
        Me.Profits.HeaderText = "利润"
        Me.Profits.Name = "Profits"
        Me.Profits.ReadOnly = True
        Me.Profits.Visible = False
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        Me.ProductID_Orders.HeaderText = "ProductID"
        Me.ProductID_Orders.Name = "ProductID_Orders"
        Me.ProductID_Orders.Visible = False
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.HeaderText = "IVA%"
        Me.Tax.Name = "Tax"
        Me.Tax.Visible = False
        '
        'FormOrdersSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1002, 587)
        Me.Controls.Add(Me.CheckBoxFac)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBoxAttachTax)
        Me.Controls.Add(Me.TaxTypeComboBox)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.Controls.Add(Me.PanelHide)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(SubtotalLabel)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.FinalTextBox)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.BindingNavigatorOrder_Details)
        Me.KeyPreview = True
        Me.Name = "FormOrdersSimple"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "零售单"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorOrder_Details.ResumeLayout(False)
        Me.BindingNavigatorOrder_Details.PerformLayout()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        Me.PanelHide.ResumeLayout(False)
        Me.PanelHide.PerformLayout()
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
