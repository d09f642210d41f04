<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc销售开单
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Bultos2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bultos_orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountedPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discounttotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceBase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceIncTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EDiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPIC = New System.Windows.Forms.DataGridViewImageColumn()
        Me.UnitPrice_Orders_ReadOnly = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.ColumnBarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID_Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalFormat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfitsED = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ETotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Stock_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discontinued = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax888 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStockP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPurchaseTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCurAlmacen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Order_DetailsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Order_DetailsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bultos2nd, Me.QuantityPerUnit2nd, Me.bultos_orders, Me.QuantityPerUnit_Orders, Me.PricePurchase_Orders, Me.BarCode_Orders, Me.DiscountedPrice, Me.Discounttotal_Orders, Me.Tax, Me.TaxC, Me.Profits, Me.Subtotal_Orders, Me.PriceBase, Me.PriceIncTax, Me.ID, Me.fjson, Me.EDiscount, Me.EC, Me.ColumnPIC, Me.UnitPrice_Orders_ReadOnly, Me.ColumnBarCode, Me.SupplierID_Order, Me.TotalFormat, Me.AccTax, Me.ProfitsED, Me.ETotal, Me.StockID, Me.StockName, Me.Stock_Orders})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Order_DetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(699, 327)
        Me.Order_DetailsDataGridView.TabIndex = 138
        '
        'Bultos2nd
        '
        Me.Bultos2nd.DataPropertyName = "Bultos2nd"
        Me.Bultos2nd.FillWeight = 36.0!
        Me.Bultos2nd.HeaderText = "箱"
        Me.Bultos2nd.Name = "Bultos2nd"
        Me.Bultos2nd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bultos2nd.Visible = False
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.FillWeight = 36.0!
        Me.QuantityPerUnit2nd.HeaderText = "件/每箱"
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.QuantityPerUnit2nd.Visible = False
        '
        'bultos_orders
        '
        Me.bultos_orders.DataPropertyName = "Bultos"
        Me.bultos_orders.FillWeight = 36.0!
        Me.bultos_orders.HeaderText = "包"
        Me.bultos_orders.Name = "bultos_orders"
        Me.bultos_orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bultos_orders.Visible = False
        '
        'QuantityPerUnit_Orders
        '
        Me.QuantityPerUnit_Orders.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit_Orders.FillWeight = 36.0!
        Me.QuantityPerUnit_Orders.HeaderText = "件/每包"
        Me.QuantityPerUnit_Orders.Name = "QuantityPerUnit_Orders"
        Me.QuantityPerUnit_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.QuantityPerUnit_Orders.Visible = False
        '
        'PricePurchase_Orders
        '
        Me.PricePurchase_Orders.DataPropertyName = "UnitPricePuchase"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PricePurchase_Orders.DefaultCellStyle = DataGridViewCellStyle4
        Me.PricePurchase_Orders.FillWeight = 55.0!
        Me.PricePurchase_Orders.HeaderText = "成本"
        Me.PricePurchase_Orders.Name = "PricePurchase_Orders"
        Me.PricePurchase_Orders.ReadOnly = True
        Me.PricePurchase_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PricePurchase_Orders.Visible = False
        '
        'BarCode_Orders
        '
        Me.BarCode_Orders.DataPropertyName = "BarCode"
        Me.BarCode_Orders.FillWeight = 180.0!
        Me.BarCode_Orders.HeaderText = "BarCode"
        Me.BarCode_Orders.Name = "BarCode_Orders"
        Me.BarCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BarCode_Orders.Visible = False
        '
        'DiscountedPrice
        '
        Me.DiscountedPrice.DataPropertyName = "DiscountedPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle5.Format = "N3"
        Me.DiscountedPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.DiscountedPrice.FillWeight = 67.0!
        Me.DiscountedPrice.HeaderText = "折后价"
        Me.DiscountedPrice.Name = "DiscountedPrice"
        Me.DiscountedPrice.ReadOnly = True
        Me.DiscountedPrice.Visible = False
        '
        'Discounttotal_Orders
        '
        Me.Discounttotal_Orders.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Discounttotal_Orders.DefaultCellStyle = DataGridViewCellStyle6
        Me.Discounttotal_Orders.FillWeight = 63.0!
        Me.Discounttotal_Orders.HeaderText = "折扣合计"
        Me.Discounttotal_Orders.Name = "Discounttotal_Orders"
        Me.Discounttotal_Orders.ReadOnly = True
        Me.Discounttotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Tax.DefaultCellStyle = DataGridViewCellStyle7
        Me.Tax.FillWeight = 44.0!
        Me.Tax.HeaderText = "IVA%"
        Me.Tax.Name = "Tax"
        Me.Tax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Tax.Visible = False
        '
        'TaxC
        '
        Me.TaxC.DataPropertyName = "TaxC"
        Me.TaxC.FillWeight = 44.0!
        Me.TaxC.HeaderText = "IVA"
        Me.TaxC.Name = "TaxC"
        Me.TaxC.ReadOnly = True
        Me.TaxC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TaxC.Visible = False
        '
        'Profits
        '
        Me.Profits.DataPropertyName = "Profits"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N3"
        DataGridViewCellStyle8.NullValue = "0"
        Me.Profits.DefaultCellStyle = DataGridViewCellStyle8
        Me.Profits.FillWeight = 44.0!
        Me.Profits.HeaderText = "利润"
        Me.Profits.Name = "Profits"
        Me.Profits.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Profits.Visible = False
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle9
        Me.Subtotal_Orders.FillWeight = 55.0!
        Me.Subtotal_Orders.HeaderText = "合计"
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Subtotal_Orders.Visible = False
        '
        'PriceBase
        '
        Me.PriceBase.DataPropertyName = "PriceBase"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PriceBase.DefaultCellStyle = DataGridViewCellStyle10
        Me.PriceBase.FillWeight = 44.0!
        Me.PriceBase.HeaderText = "不含税"
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PriceBase.Visible = False
        '
        'PriceIncTax
        '
        Me.PriceIncTax.DataPropertyName = "PriceIncTax"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PriceIncTax.DefaultCellStyle = DataGridViewCellStyle11
        Me.PriceIncTax.FillWeight = 44.0!
        Me.PriceIncTax.HeaderText = "含税"
        Me.PriceIncTax.Name = "PriceIncTax"
        Me.PriceIncTax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PriceIncTax.Visible = False
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 44.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Visible = False
        '
        'fjson
        '
        Me.fjson.DataPropertyName = "fjson"
        Me.fjson.HeaderText = "fjson"
        Me.fjson.Name = "fjson"
        Me.fjson.Visible = False
        '
        'EDiscount
        '
        Me.EDiscount.DataPropertyName = "EDiscount"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.EDiscount.DefaultCellStyle = DataGridViewCellStyle12
        Me.EDiscount.FillWeight = 50.0!
        Me.EDiscount.HeaderText = "折扣II"
        Me.EDiscount.Name = "EDiscount"
        Me.EDiscount.ReadOnly = True
        Me.EDiscount.Visible = False
        '
        'EC
        '
        Me.EC.DataPropertyName = "EC"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        Me.EC.DefaultCellStyle = DataGridViewCellStyle13
        Me.EC.FillWeight = 50.0!
        Me.EC.HeaderText = "提成"
        Me.EC.Name = "EC"
        Me.EC.Visible = False
        '
        'ColumnPIC
        '
        Me.ColumnPIC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColumnPIC.HeaderText = "图"
        Me.ColumnPIC.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnPIC.Name = "ColumnPIC"
        Me.ColumnPIC.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnPIC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnPIC.Visible = False
        '
        'UnitPrice_Orders_ReadOnly
        '
        Me.UnitPrice_Orders_ReadOnly.ActiveLinkColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        Me.UnitPrice_Orders_ReadOnly.DefaultCellStyle = DataGridViewCellStyle14
        Me.UnitPrice_Orders_ReadOnly.FillWeight = 64.0!
        Me.UnitPrice_Orders_ReadOnly.HeaderText = "单价."
        Me.UnitPrice_Orders_ReadOnly.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.UnitPrice_Orders_ReadOnly.LinkColor = System.Drawing.Color.Black
        Me.UnitPrice_Orders_ReadOnly.Name = "UnitPrice_Orders_ReadOnly"
        Me.UnitPrice_Orders_ReadOnly.ReadOnly = True
        Me.UnitPrice_Orders_ReadOnly.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UnitPrice_Orders_ReadOnly.TrackVisitedState = False
        Me.UnitPrice_Orders_ReadOnly.Visible = False
        Me.UnitPrice_Orders_ReadOnly.VisitedLinkColor = System.Drawing.Color.Black
        '
        'ColumnBarCode
        '
        Me.ColumnBarCode.HeaderText = "Column1"
        Me.ColumnBarCode.Name = "ColumnBarCode"
        Me.ColumnBarCode.Visible = False
        '
        'SupplierID_Order
        '
        Me.SupplierID_Order.HeaderText = "SupplierID_Order"
        Me.SupplierID_Order.Name = "SupplierID_Order"
        Me.SupplierID_Order.Visible = False
        '
        'TotalFormat
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.TotalFormat.DefaultCellStyle = DataGridViewCellStyle15
        Me.TotalFormat.FillWeight = 64.0!
        Me.TotalFormat.HeaderText = "合计"
        Me.TotalFormat.Name = "TotalFormat"
        Me.TotalFormat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AccTax
        '
        Me.AccTax.HeaderText = "附加税"
        Me.AccTax.Name = "AccTax"
        Me.AccTax.Visible = False
        '
        'ProfitsED
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.NullValue = "0"
        Me.ProfitsED.DefaultCellStyle = DataGridViewCellStyle16
        Me.ProfitsED.FillWeight = 55.0!
        Me.ProfitsED.HeaderText = "利润II"
        Me.ProfitsED.Name = "ProfitsED"
        Me.ProfitsED.ReadOnly = True
        Me.ProfitsED.Visible = False
        '
        'ETotal
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ETotal.DefaultCellStyle = DataGridViewCellStyle17
        Me.ETotal.FillWeight = 60.0!
        Me.ETotal.HeaderText = "合计II"
        Me.ETotal.Name = "ETotal"
        Me.ETotal.Visible = False
        '
        'StockID
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StockID.DefaultCellStyle = DataGridViewCellStyle18
        Me.StockID.FillWeight = 20.0!
        Me.StockID.HeaderText = "库位"
        Me.StockID.Name = "StockID"
        Me.StockID.ReadOnly = True
        Me.StockID.Visible = False
        '
        'StockName
        '
        Me.StockName.FillWeight = 80.0!
        Me.StockName.HeaderText = "库位名称"
        Me.StockName.Name = "StockName"
        Me.StockName.ReadOnly = True
        Me.StockName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.StockName.Visible = False
        '
        'Stock_Orders
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        Me.Stock_Orders.DefaultCellStyle = DataGridViewCellStyle19
        Me.Stock_Orders.FillWeight = 60.0!
        Me.Stock_Orders.HeaderText = "库存"
        Me.Stock_Orders.Name = "Stock_Orders"
        Me.Stock_Orders.ReadOnly = True
        Me.Stock_Orders.Visible = False
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.SupplierID, Me.ReorderLevel, Me.ProductName4, Me.QuantityPerUnit2, Me.QuantityPerUnit, Me.PricePurchase, Me.Discontinued, Me.UnitPrice2, Me.UnitPrice3, Me.UnitPrice4, Me.UnitPrice5, Me.UnitPrice6, Me.UnitPrice7, Me.UnitPrice8, Me.Discount, Me.Tax888, Me.Units2InStockP, Me.ColumnPurchaseTotal, Me.UnitsInStock, Me.ColumnCurAlmacen, Me.ProductName3})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductsDataGridView.DefaultCellStyle = DataGridViewCellStyle21
        Me.ProductsDataGridView.Location = New System.Drawing.Point(3, 336)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(699, 69)
        Me.ProductsDataGridView.TabIndex = 139
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.HeaderText = "ColumnProductID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Visible = False
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        Me.SupplierID.HeaderText = "SupplierID"
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        Me.SupplierID.Visible = False
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        Me.ReorderLevel.HeaderText = "ReorderLevel"
        Me.ReorderLevel.Name = "ReorderLevel"
        Me.ReorderLevel.ReadOnly = True
        Me.ReorderLevel.Visible = False
        '
        'ProductName4
        '
        Me.ProductName4.DataPropertyName = "ProductName4"
        Me.ProductName4.HeaderText = "ProductName4"
        Me.ProductName4.Name = "ProductName4"
        Me.ProductName4.ReadOnly = True
        Me.ProductName4.Visible = False
        '
        'QuantityPerUnit2
        '
        Me.QuantityPerUnit2.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2.HeaderText = "件/每箱"
        Me.QuantityPerUnit2.Name = "QuantityPerUnit2"
        Me.QuantityPerUnit2.ReadOnly = True
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit.HeaderText = "件/每包"
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        Me.PricePurchase.HeaderText = "进货价"
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        Me.PricePurchase.Visible = False
        '
        'Discontinued
        '
        Me.Discontinued.DataPropertyName = "Discontinued"
        Me.Discontinued.HeaderText = "Discontinued"
        Me.Discontinued.Name = "Discontinued"
        Me.Discontinued.ReadOnly = True
        Me.Discontinued.Visible = False
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.UnitPrice2.DefaultCellStyle = DataGridViewCellStyle22
        Me.UnitPrice2.HeaderText = "销售价2"
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.ReadOnly = True
        Me.UnitPrice2.Visible = False
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        Me.UnitPrice3.HeaderText = "销售价3"
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.ReadOnly = True
        Me.UnitPrice3.Visible = False
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        Me.UnitPrice4.HeaderText = "销售价4"
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.ReadOnly = True
        Me.UnitPrice4.Visible = False
        '
        'UnitPrice5
        '
        Me.UnitPrice5.DataPropertyName = "UnitPrice5"
        Me.UnitPrice5.HeaderText = "销售价5"
        Me.UnitPrice5.Name = "UnitPrice5"
        Me.UnitPrice5.ReadOnly = True
        Me.UnitPrice5.Visible = False
        '
        'UnitPrice6
        '
        Me.UnitPrice6.DataPropertyName = "UnitPrice6"
        Me.UnitPrice6.HeaderText = "销售价6"
        Me.UnitPrice6.Name = "UnitPrice6"
        Me.UnitPrice6.ReadOnly = True
        Me.UnitPrice6.Visible = False
        '
        'UnitPrice7
        '
        Me.UnitPrice7.DataPropertyName = "UnitPrice7"
        Me.UnitPrice7.HeaderText = "销售价7"
        Me.UnitPrice7.Name = "UnitPrice7"
        Me.UnitPrice7.ReadOnly = True
        Me.UnitPrice7.Visible = False
        '
        'UnitPrice8
        '
        Me.UnitPrice8.DataPropertyName = "UnitPrice8"
        Me.UnitPrice8.HeaderText = "销售价8"
        Me.UnitPrice8.Name = "UnitPrice8"
        Me.UnitPrice8.ReadOnly = True
        Me.UnitPrice8.Visible = False
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle23
        Me.Discount.HeaderText = "折扣"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.Visible = False
        '
        'Tax888
        '
        Me.Tax888.DataPropertyName = "Tax"
        Me.Tax888.HeaderText = "IVA%"
        Me.Tax888.Name = "Tax888"
        Me.Tax888.ReadOnly = True
        '
        'Units2InStockP
        '
        Me.Units2InStockP.DataPropertyName = "Units3InStock"
        Me.Units2InStockP.HeaderText = "箱"
        Me.Units2InStockP.Name = "Units2InStockP"
        Me.Units2InStockP.ReadOnly = True
        Me.Units2InStockP.Visible = False
        '
        'ColumnPurchaseTotal
        '
        Me.ColumnPurchaseTotal.HeaderText = "总进货量"
        Me.ColumnPurchaseTotal.Name = "ColumnPurchaseTotal"
        Me.ColumnPurchaseTotal.ReadOnly = True
        Me.ColumnPurchaseTotal.Visible = False
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle24
        Me.UnitsInStock.HeaderText = "库存"
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'ColumnCurAlmacen
        '
        Me.ColumnCurAlmacen.HeaderText = "[本库位]"
        Me.ColumnCurAlmacen.Name = "ColumnCurAlmacen"
        Me.ColumnCurAlmacen.ReadOnly = True
        Me.ColumnCurAlmacen.Visible = False
        '
        'ProductName3
        '
        Me.ProductName3.DataPropertyName = "ProductName3"
        Me.ProductName3.HeaderText = "编辑日期"
        Me.ProductName3.Name = "ProductName3"
        Me.ProductName3.ReadOnly = True
        '
        'Uc销售开单
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Name = "Uc销售开单"
        Me.Size = New System.Drawing.Size(705, 408)
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Bultos2nd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bultos_orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountedPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discounttotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceIncTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fjson As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EDiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPIC As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents UnitPrice_Orders_ReadOnly As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents ColumnBarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID_Order As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalFormat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfitsED As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ETotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockName As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Stock_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReorderLevel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discontinued As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UnitPrice2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax888 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units2InStockP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPurchaseTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCurAlmacen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName3 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
