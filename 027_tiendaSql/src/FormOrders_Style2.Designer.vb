Namespace tienda_Sql
Partial Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrders_Style2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonMenu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDiscunt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCash = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.使用价格2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.价格单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.打印大票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印中文小票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印报价单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印预览ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonSYS = New System.Windows.Forms.ToolStripButton
        Me.单位设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.使用单位个ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.使用单位包ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.使用单位箱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.出票使用条形码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.以下产品不显示价格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.获取订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.组装单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.输入条码BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.显示条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_DetailsDataGridView = New tienda_Sql.新行DataGridView
        Me.ContextMenuStripProduct = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.察看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.OrderDateLabel1 = New System.Windows.Forms.Label
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox
        Me.FinalTextBox = New System.Windows.Forms.TextBox
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label
        Me.SubtotalLabel1 = New System.Windows.Forms.Label
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabelFindCount = New System.Windows.Forms.ToolStripLabel
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.BindingNavigatorOrder_Details = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButtonOrder_DetailsAdd = New System.Windows.Forms.ToolStripButton
        Me.BindingDetailsNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxProfits = New System.Windows.Forms.TextBox
        Me.PanelHide = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxTax = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxBase = New System.Windows.Forms.TextBox
        Me.PanelTax = New System.Windows.Forms.Panel
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxPriceIncTax = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBoxAttachTax = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBoxFac = New System.Windows.Forms.CheckBox
        Me.TextBoxRemark = New System.Windows.Forms.TextBox
        Me.LabelPaid = New System.Windows.Forms.Label
        Me.TextBoxEmployeeID = New System.Windows.Forms.TextBox
        Me.RequiredDateLabel = New System.Windows.Forms.Label
        Me.TextBoxPuchaseTotal = New System.Windows.Forms.TextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
        Me.Order_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
        Me.Order_Subtotals_MonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_MonthTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Subtotals_MonthTableAdapter
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
        Me.StringTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimerFind = New System.Windows.Forms.Timer(Me.components)
        Me.LabelMSG = New System.Windows.Forms.Label
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBoxAlmacen = New System.Windows.Forms.ComboBox
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter
        Me.OrderIDTextBox = New System.Windows.Forms.Label
        Me.LabelPRemark = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bultos2nd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bultos_orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PricePurchase_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discounttotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Profits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalFormat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceBase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceIncTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode_Orders2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplierID_Order = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax888 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        OrderIDLabel = New System.Windows.Forms.Label
        QuantityTotalLabel = New System.Windows.Forms.Label
        SubtotalLabel = New System.Windows.Forms.Label
        ReceivdLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripProduct.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorOrder_Details.SuspendLayout()
        Me.PanelTax.SuspendLayout()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'OrderDateLabel
        '
        resources.ApplyResources(OrderDateLabel, "OrderDateLabel")
        OrderDateLabel.Name = "OrderDateLabel"
        '
        'OrderIDLabel
        '
        resources.ApplyResources(OrderIDLabel, "OrderIDLabel")
        OrderIDLabel.BackColor = System.Drawing.Color.Transparent
        OrderIDLabel.Name = "OrderIDLabel"
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.BackColor = System.Drawing.Color.Transparent
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        '
        'SubtotalLabel
        '
        resources.ApplyResources(SubtotalLabel, "SubtotalLabel")
        SubtotalLabel.BackColor = System.Drawing.Color.Transparent
        SubtotalLabel.Name = "SubtotalLabel"
        '
        'ReceivdLabel
        '
        resources.ApplyResources(ReceivdLabel, "ReceivdLabel")
        ReceivdLabel.Name = "ReceivdLabel"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Nothing
        Me.OrdersBindingNavigator.BackColor = System.Drawing.Color.Transparent
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Nothing
        Me.OrdersBindingNavigator.DeleteItem = Me.删除ToolStripMenuItem
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButtonMenu, Me.ToolStripButtonDiscunt, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripButtonEdit, Me.ToolStripButtonCash, Me.ToolStripButtonPrint, Me.ToolStripButton1, Me.ToolStripMenuItem1, Me.ToolStripDropDownButton1, Me.ToolStripButton2})
        Me.OrdersBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.OrdersBindingNavigator.MoveFirstItem = Nothing
        Me.OrdersBindingNavigator.MoveLastItem = Nothing
        Me.OrdersBindingNavigator.MoveNextItem = Nothing
        Me.OrdersBindingNavigator.MovePreviousItem = Nothing
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Nothing
        '
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        resources.ApplyResources(Me.删除ToolStripMenuItem, "删除ToolStripMenuItem")
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'ToolStripButtonMenu
        '
        Me.ToolStripButtonMenu.Image = My.Resources.Resources.action_CSSHand_Sm_N
        resources.ApplyResources(Me.ToolStripButtonMenu, "ToolStripButtonMenu")
        Me.ToolStripButtonMenu.Name = "ToolStripButtonMenu"
        '
        'ToolStripButtonDiscunt
        '
        Me.ToolStripButtonDiscunt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonDiscunt, "ToolStripButtonDiscunt")
        Me.ToolStripButtonDiscunt.Name = "ToolStripButtonDiscunt"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.action_tblexport
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.action_tblimport
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.Image = My.Resources.Resources.action_Edit_Lg_N
        resources.ApplyResources(Me.ToolStripButtonEdit, "ToolStripButtonEdit")
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        '
        'ToolStripButtonCash
        '
        resources.ApplyResources(Me.ToolStripButtonCash, "ToolStripButtonCash")
        Me.ToolStripButtonCash.Name = "ToolStripButtonCash"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        resources.ApplyResources(Me.ToolStripButtonPrint, "ToolStripButtonPrint")
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.action_switchOff
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.action_printer
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用价格2ToolStripMenuItem, Me.ToolStripSeparator4, Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripSeparator1, Me.价格单ToolStripMenuItem, Me.ToolStripSeparator5, Me.打印大票ToolStripMenuItem, Me.打印中文小票ToolStripMenuItem, Me.打印报价单ToolStripMenuItem, Me.打印预览ToolStripMenuItem, Me.ToolStripSeparator2, Me.备注ToolStripMenuItem, Me.TestToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripButtonSYS, Me.单位设置ToolStripMenuItem, Me.ToolStripSeparator6, Me.出票使用条形码ToolStripMenuItem, Me.以下产品不显示价格ToolStripMenuItem, Me.获取订单ToolStripMenuItem, Me.组装单ToolStripMenuItem, Me.输入条码BToolStripMenuItem, Me.显示条码ToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.action_preferences
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        '使用价格2ToolStripMenuItem
        '
        Me.使用价格2ToolStripMenuItem.Name = "使用价格2ToolStripMenuItem"
        resources.ApplyResources(Me.使用价格2ToolStripMenuItem, "使用价格2ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        resources.ApplyResources(Me.LoadToolStripMenuItem, "LoadToolStripMenuItem")
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        resources.ApplyResources(Me.ClearToolStripMenuItem, "ClearToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '价格单ToolStripMenuItem
        '
        Me.价格单ToolStripMenuItem.Name = "价格单ToolStripMenuItem"
        resources.ApplyResources(Me.价格单ToolStripMenuItem, "价格单ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '打印大票ToolStripMenuItem
        '
        Me.打印大票ToolStripMenuItem.Name = "打印大票ToolStripMenuItem"
        resources.ApplyResources(Me.打印大票ToolStripMenuItem, "打印大票ToolStripMenuItem")
        '
        '打印中文小票ToolStripMenuItem
        '
        Me.打印中文小票ToolStripMenuItem.Name = "打印中文小票ToolStripMenuItem"
        resources.ApplyResources(Me.打印中文小票ToolStripMenuItem, "打印中文小票ToolStripMenuItem")
        '
        '打印报价单ToolStripMenuItem
        '
        Me.打印报价单ToolStripMenuItem.Name = "打印报价单ToolStripMenuItem"
        resources.ApplyResources(Me.打印报价单ToolStripMenuItem, "打印报价单ToolStripMenuItem")
        '
        '打印预览ToolStripMenuItem
        '
        Me.打印预览ToolStripMenuItem.Checked = My.MySettings.Default.PRINT_PREVIEW
        Me.打印预览ToolStripMenuItem.Name = "打印预览ToolStripMenuItem"
        resources.ApplyResources(Me.打印预览ToolStripMenuItem, "打印预览ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '备注ToolStripMenuItem
        '
        Me.备注ToolStripMenuItem.Name = "备注ToolStripMenuItem"
        resources.ApplyResources(Me.备注ToolStripMenuItem, "备注ToolStripMenuItem")
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        resources.ApplyResources(Me.TestToolStripMenuItem, "TestToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButtonSYS
        '
        Me.ToolStripButtonSYS.Image = My.Resources.Resources.action_tblops
        resources.ApplyResources(Me.ToolStripButtonSYS, "ToolStripButtonSYS")
        Me.ToolStripButtonSYS.Name = "ToolStripButtonSYS"
        '
        '单位设置ToolStripMenuItem
        '
        Me.单位设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用单位个ToolStripMenuItem, Me.使用单位包ToolStripMenuItem, Me.使用单位箱ToolStripMenuItem})
        Me.单位设置ToolStripMenuItem.Name = "单位设置ToolStripMenuItem"
        resources.ApplyResources(Me.单位设置ToolStripMenuItem, "单位设置ToolStripMenuItem")
        '
        '使用单位个ToolStripMenuItem
        '
        Me.使用单位个ToolStripMenuItem.Name = "使用单位个ToolStripMenuItem"
        resources.ApplyResources(Me.使用单位个ToolStripMenuItem, "使用单位个ToolStripMenuItem")
        '
        '使用单位包ToolStripMenuItem
        '
        Me.使用单位包ToolStripMenuItem.Checked = My.MySettings.Default.DoubleUnits
        Me.使用单位包ToolStripMenuItem.Name = "使用单位包ToolStripMenuItem"
        resources.ApplyResources(Me.使用单位包ToolStripMenuItem, "使用单位包ToolStripMenuItem")
        '
        '使用单位箱ToolStripMenuItem
        '
        Me.使用单位箱ToolStripMenuItem.Checked = My.MySettings.Default.Use3Units
        Me.使用单位箱ToolStripMenuItem.Name = "使用单位箱ToolStripMenuItem"
        resources.ApplyResources(Me.使用单位箱ToolStripMenuItem, "使用单位箱ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '出票使用条形码ToolStripMenuItem
        '
        Me.出票使用条形码ToolStripMenuItem.Checked = My.MySettings.Default.OrderUseBarCode
        Me.出票使用条形码ToolStripMenuItem.Name = "出票使用条形码ToolStripMenuItem"
        resources.ApplyResources(Me.出票使用条形码ToolStripMenuItem, "出票使用条形码ToolStripMenuItem")
        '
        '以下产品不显示价格ToolStripMenuItem
        '
        Me.以下产品不显示价格ToolStripMenuItem.Name = "以下产品不显示价格ToolStripMenuItem"
        resources.ApplyResources(Me.以下产品不显示价格ToolStripMenuItem, "以下产品不显示价格ToolStripMenuItem")
        '
        '获取订单ToolStripMenuItem
        '
        Me.获取订单ToolStripMenuItem.Name = "获取订单ToolStripMenuItem"
        resources.ApplyResources(Me.获取订单ToolStripMenuItem, "获取订单ToolStripMenuItem")
        Me.获取订单ToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        '组装单ToolStripMenuItem
        '
        Me.组装单ToolStripMenuItem.Name = "组装单ToolStripMenuItem"
        resources.ApplyResources(Me.组装单ToolStripMenuItem, "组装单ToolStripMenuItem")
        Me.组装单ToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        '输入条码BToolStripMenuItem
        '
        Me.输入条码BToolStripMenuItem.Name = "输入条码BToolStripMenuItem"
        resources.ApplyResources(Me.输入条码BToolStripMenuItem, "输入条码BToolStripMenuItem")
        Me.输入条码BToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        '显示条码ToolStripMenuItem
        '
        Me.显示条码ToolStripMenuItem.Name = "显示条码ToolStripMenuItem"
        resources.ApplyResources(Me.显示条码ToolStripMenuItem, "显示条码ToolStripMenuItem")
        Me.显示条码ToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.action_Lock2
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders"
        Me.Order_DetailsBindingSource.DataSource = Me.OrdersBindingSource
        '
        'Order_DetailsDataGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_Orders, Me.UserCode_Orders, Me.Bultos2nd, Me.QuantityPerUnit2nd, Me.bultos_orders, Me.QuantityPerUnit_Orders, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.PricePurchase_Orders, Me.Discount_Orders, Me.ProductName_Orders, Me.Discounttotal_Orders, Me.Tax, Me.TaxC, Me.Profits, Me.Subtotal_Orders, Me.TotalFormat, Me.PriceBase, Me.PriceIncTax, Me.BarCode_Orders, Me.BarCode_Orders2, Me.SupplierID_Order, Me.ID})
        Me.Order_DetailsDataGridView.ContextMenuStrip = Me.ContextMenuStripProduct
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'ContextMenuStripProduct
        '
        Me.ContextMenuStripProduct.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem1, Me.察看详细资料ToolStripMenuItem})
        Me.ContextMenuStripProduct.Name = "ContextMenuStripProduct"
        resources.ApplyResources(Me.ContextMenuStripProduct, "ContextMenuStripProduct")
        '
        '删除ToolStripMenuItem1
        '
        Me.删除ToolStripMenuItem1.Name = "删除ToolStripMenuItem1"
        resources.ApplyResources(Me.删除ToolStripMenuItem1, "删除ToolStripMenuItem1")
        '
        '察看详细资料ToolStripMenuItem
        '
        Me.察看详细资料ToolStripMenuItem.Name = "察看详细资料ToolStripMenuItem"
        resources.ApplyResources(Me.察看详细资料ToolStripMenuItem, "察看详细资料ToolStripMenuItem")
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.TabStop = False
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.OrderDateLabel1, "OrderDateLabel1")
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.OrdersBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'TextBoxVISA
        '
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
        '
        'TextBoxOthers
        '
        resources.ApplyResources(Me.TextBoxOthers, "TextBoxOthers")
        Me.TextBoxOthers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayOthers", True))
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.TabStop = False
        '
        'TextBoxPay
        '
        resources.ApplyResources(Me.TextBoxPay, "TextBoxPay")
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Cash", True))
        Me.TextBoxPay.Name = "TextBoxPay"
        '
        'TextBoxPayMode
        '
        resources.ApplyResources(Me.TextBoxPayMode, "TextBoxPayMode")
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Final", True))
        resources.ApplyResources(Me.FinalTextBox, "FinalTextBox")
        Me.FinalTextBox.Name = "FinalTextBox"
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.TabStop = False
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SubtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.SupplierID, Me.ReorderLevel, Me.PricePurchase, Me.UserCode, Me.ProductName, Me.BarCode, Me.QuantityPerUnit2, Me.QuantityPerUnit, Me.UnitPrice, Me.UnitPrice2, Me.Discount, Me.Tax888, Me.UnitsInStock})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.ToolStripLabelFindCount
        Me.ProductsBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabelFindCount})
        Me.ProductsBindingNavigator.MoveFirstItem = Nothing
        Me.ProductsBindingNavigator.MoveLastItem = Nothing
        Me.ProductsBindingNavigator.MoveNextItem = Nothing
        Me.ProductsBindingNavigator.MovePreviousItem = Nothing
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Nothing
        '
        'ToolStripLabelFindCount
        '
        Me.ToolStripLabelFindCount.Name = "ToolStripLabelFindCount"
        resources.ApplyResources(Me.ToolStripLabelFindCount, "ToolStripLabelFindCount")
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'BindingNavigatorOrder_Details
        '
        Me.BindingNavigatorOrder_Details.AddNewItem = Me.ToolStripButtonOrder_DetailsAdd
        Me.BindingNavigatorOrder_Details.BindingSource = Me.Order_DetailsBindingSource
        Me.BindingNavigatorOrder_Details.CountItem = Nothing
        Me.BindingNavigatorOrder_Details.CountItemFormat = "{0}"
        Me.BindingNavigatorOrder_Details.DeleteItem = Me.BindingDetailsNavigatorDeleteItem
        resources.ApplyResources(Me.BindingNavigatorOrder_Details, "BindingNavigatorOrder_Details")
        Me.BindingNavigatorOrder_Details.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonOrder_DetailsAdd, Me.BindingDetailsNavigatorDeleteItem})
        Me.BindingNavigatorOrder_Details.MoveFirstItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveLastItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveNextItem = Nothing
        Me.BindingNavigatorOrder_Details.MovePreviousItem = Nothing
        Me.BindingNavigatorOrder_Details.Name = "BindingNavigatorOrder_Details"
        Me.BindingNavigatorOrder_Details.PositionItem = Nothing
        '
        'ToolStripButtonOrder_DetailsAdd
        '
        Me.ToolStripButtonOrder_DetailsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonOrder_DetailsAdd, "ToolStripButtonOrder_DetailsAdd")
        Me.ToolStripButtonOrder_DetailsAdd.Name = "ToolStripButtonOrder_DetailsAdd"
        '
        'BindingDetailsNavigatorDeleteItem
        '
        Me.BindingDetailsNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingDetailsNavigatorDeleteItem, "BindingDetailsNavigatorDeleteItem")
        Me.BindingDetailsNavigatorDeleteItem.Name = "BindingDetailsNavigatorDeleteItem"
        '
        'ReceivdTextBox
        '
        Me.ReceivdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Receivd", True))
        resources.ApplyResources(Me.ReceivdTextBox, "ReceivdTextBox")
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        Me.ReceivdTextBox.ReadOnly = True
        '
        'TextBoxProfits
        '
        resources.ApplyResources(Me.TextBoxProfits, "TextBoxProfits")
        Me.TextBoxProfits.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Profits", True))
        Me.TextBoxProfits.Name = "TextBoxProfits"
        Me.TextBoxProfits.ReadOnly = True
        '
        'PanelHide
        '
        resources.ApplyResources(Me.PanelHide, "PanelHide")
        Me.PanelHide.BackColor = System.Drawing.Color.Transparent
        Me.PanelHide.Name = "PanelHide"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TextBoxTax
        '
        Me.TextBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TaxC", True))
        resources.ApplyResources(Me.TextBoxTax, "TextBoxTax")
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceBase", True))
        resources.ApplyResources(Me.TextBoxBase, "TextBoxBase")
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.TabStop = False
        '
        'PanelTax
        '
        resources.ApplyResources(Me.PanelTax, "PanelTax")
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.Label9)
        Me.PanelTax.Controls.Add(Me.TextBoxPriceIncTax)
        Me.PanelTax.Controls.Add(Me.Label8)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.Label6)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.Label7)
        Me.PanelTax.Name = "PanelTax"
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AttachTax", True))
        resources.ApplyResources(Me.TextBoxAttachTax, "TextBoxAttachTax")
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBoxPriceIncTax
        '
        Me.TextBoxPriceIncTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceIncTax", True))
        resources.ApplyResources(Me.TextBoxPriceIncTax, "TextBoxPriceIncTax")
        Me.TextBoxPriceIncTax.Name = "TextBoxPriceIncTax"
        Me.TextBoxPriceIncTax.ReadOnly = True
        Me.TextBoxPriceIncTax.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TaxTypeComboBox
        '
        resources.ApplyResources(Me.TaxTypeComboBox, "TaxTypeComboBox")
        Me.TaxTypeComboBox.DataSource = Me.StringBindingSource
        Me.TaxTypeComboBox.DisplayMember = "TaxTypeName"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CheckBoxAttachTax
        '
        resources.ApplyResources(Me.CheckBoxAttachTax, "CheckBoxAttachTax")
        Me.CheckBoxAttachTax.Name = "CheckBoxAttachTax"
        Me.CheckBoxAttachTax.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.TextBoxPayMode)
        Me.GroupBox1.Controls.Add(Me.TextBoxPay)
        Me.GroupBox1.Controls.Add(Me.TextBoxOthers)
        Me.GroupBox1.Controls.Add(Me.TextBoxVISA)
        Me.GroupBox1.Controls.Add(ReceivdLabel)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.ReceivdTextBox)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBoxFac
        '
        resources.ApplyResources(Me.CheckBoxFac, "CheckBoxFac")
        Me.CheckBoxFac.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxFac.Name = "CheckBoxFac"
        Me.CheckBoxFac.UseVisualStyleBackColor = False
        '
        'TextBoxRemark
        '
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Remark", True))
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'LabelPaid
        '
        resources.ApplyResources(Me.LabelPaid, "LabelPaid")
        Me.LabelPaid.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPaid.ForeColor = System.Drawing.Color.Gray
        Me.LabelPaid.Name = "LabelPaid"
        '
        'TextBoxEmployeeID
        '
        Me.TextBoxEmployeeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "EmployeeID", True))
        resources.ApplyResources(Me.TextBoxEmployeeID, "TextBoxEmployeeID")
        Me.TextBoxEmployeeID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxEmployeeID.Name = "TextBoxEmployeeID"
        Me.TextBoxEmployeeID.ReadOnly = True
        Me.TextBoxEmployeeID.TabStop = False
        '
        'RequiredDateLabel
        '
        Me.RequiredDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RequiredDateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "RequiredDate", True))
        resources.ApplyResources(Me.RequiredDateLabel, "RequiredDateLabel")
        Me.RequiredDateLabel.Name = "RequiredDateLabel"
        '
        'TextBoxPuchaseTotal
        '
        resources.ApplyResources(Me.TextBoxPuchaseTotal, "TextBoxPuchaseTotal")
        Me.TextBoxPuchaseTotal.Name = "TextBoxPuchaseTotal"
        Me.TextBoxPuchaseTotal.ReadOnly = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_MonthBindingSource
        '
        Me.Order_Subtotals_MonthBindingSource.DataMember = "Order Subtotals Month"
        Me.Order_Subtotals_MonthBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Order_Subtotals_MonthTableAdapter
        '
        Me.Order_Subtotals_MonthTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TimerFind
        '
        Me.TimerFind.Interval = 10
        '
        'LabelMSG
        '
        resources.ApplyResources(Me.LabelMSG, "LabelMSG")
        Me.LabelMSG.BackColor = System.Drawing.SystemColors.Control
        Me.LabelMSG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMSG.ForeColor = System.Drawing.Color.Black
        Me.LabelMSG.Name = "LabelMSG"
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'ComboBoxAlmacen
        '
        Me.ComboBoxAlmacen.DataSource = Me.StockNameBindingSource
        Me.ComboBoxAlmacen.DisplayMember = "stock_ID"
        Me.ComboBoxAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlmacen, "ComboBoxAlmacen")
        Me.ComboBoxAlmacen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxAlmacen.FormattingEnabled = True
        Me.ComboBoxAlmacen.Name = "ComboBoxAlmacen"
        Me.ComboBoxAlmacen.TabStop = False
        Me.ComboBoxAlmacen.ValueMember = "id"
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BackColor = System.Drawing.Color.Transparent
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        '
        'LabelPRemark
        '
        resources.ApplyResources(Me.LabelPRemark, "LabelPRemark")
        Me.LabelPRemark.BackColor = System.Drawing.Color.Transparent
        Me.LabelPRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Products1BindingSource, "Remark", True))
        Me.LabelPRemark.Name = "LabelPRemark"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        Me.ProductID_Orders.Visible = False
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 69.0!
        resources.ApplyResources(Me.UserCode_Orders, "UserCode_Orders")
        Me.UserCode_Orders.Name = "UserCode_Orders"
        '
        'Bultos2nd
        '
        Me.Bultos2nd.DataPropertyName = "Bultos2nd"
        Me.Bultos2nd.FillWeight = 31.0!
        resources.ApplyResources(Me.Bultos2nd, "Bultos2nd")
        Me.Bultos2nd.Name = "Bultos2nd"
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.FillWeight = 31.0!
        resources.ApplyResources(Me.QuantityPerUnit2nd, "QuantityPerUnit2nd")
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        '
        'bultos_orders
        '
        Me.bultos_orders.DataPropertyName = "Bultos"
        Me.bultos_orders.FillWeight = 31.0!
        resources.ApplyResources(Me.bultos_orders, "bultos_orders")
        Me.bultos_orders.Name = "bultos_orders"
        '
        'QuantityPerUnit_Orders
        '
        Me.QuantityPerUnit_Orders.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit_Orders.FillWeight = 31.0!
        resources.ApplyResources(Me.QuantityPerUnit_Orders, "QuantityPerUnit_Orders")
        Me.QuantityPerUnit_Orders.Name = "QuantityPerUnit_Orders"
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        Me.Quantity_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle4
        Me.UnitPrice_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        '
        'PricePurchase_Orders
        '
        Me.PricePurchase_Orders.DataPropertyName = "UnitPricePuchase"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PricePurchase_Orders.DefaultCellStyle = DataGridViewCellStyle5
        Me.PricePurchase_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.PricePurchase_Orders, "PricePurchase_Orders")
        Me.PricePurchase_Orders.Name = "PricePurchase_Orders"
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Discount_Orders.DefaultCellStyle = DataGridViewCellStyle6
        Me.Discount_Orders.FillWeight = 48.0!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.MaxInputLength = 3
        Me.Discount_Orders.Name = "Discount_Orders"
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 205.0!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        '
        'Discounttotal_Orders
        '
        Me.Discounttotal_Orders.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Discounttotal_Orders.DefaultCellStyle = DataGridViewCellStyle7
        Me.Discounttotal_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.Discounttotal_Orders, "Discounttotal_Orders")
        Me.Discounttotal_Orders.Name = "Discounttotal_Orders"
        Me.Discounttotal_Orders.ReadOnly = True
        Me.Discounttotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 44.0!
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'TaxC
        '
        Me.TaxC.DataPropertyName = "TaxC"
        resources.ApplyResources(Me.TaxC, "TaxC")
        Me.TaxC.Name = "TaxC"
        Me.TaxC.ReadOnly = True
        '
        'Profits
        '
        Me.Profits.DataPropertyName = "Profits"
        resources.ApplyResources(Me.Profits, "Profits")
        Me.Profits.Name = "Profits"
        Me.Profits.ReadOnly = True
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle8
        Me.Subtotal_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.Subtotal_Orders, "Subtotal_Orders")
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalFormat
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.TotalFormat.DefaultCellStyle = DataGridViewCellStyle9
        Me.TotalFormat.FillWeight = 55.0!
        resources.ApplyResources(Me.TotalFormat, "TotalFormat")
        Me.TotalFormat.Name = "TotalFormat"
        Me.TotalFormat.ReadOnly = True
        Me.TotalFormat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PriceBase
        '
        Me.PriceBase.DataPropertyName = "PriceBase"
        resources.ApplyResources(Me.PriceBase, "PriceBase")
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.ReadOnly = True
        '
        'PriceIncTax
        '
        Me.PriceIncTax.DataPropertyName = "PriceIncTax"
        resources.ApplyResources(Me.PriceIncTax, "PriceIncTax")
        Me.PriceIncTax.Name = "PriceIncTax"
        Me.PriceIncTax.ReadOnly = True
        '
        'BarCode_Orders
        '
        Me.BarCode_Orders.DataPropertyName = "BarCode"
        Me.BarCode_Orders.FillWeight = 50.0!
        resources.ApplyResources(Me.BarCode_Orders, "BarCode_Orders")
        Me.BarCode_Orders.Name = "BarCode_Orders"
        '
        'BarCode_Orders2
        '
        resources.ApplyResources(Me.BarCode_Orders2, "BarCode_Orders2")
        Me.BarCode_Orders2.Name = "BarCode_Orders2"
        '
        'SupplierID_Order
        '
        resources.ApplyResources(Me.SupplierID_Order, "SupplierID_Order")
        Me.SupplierID_Order.Name = "SupplierID_Order"
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        resources.ApplyResources(Me.SupplierID, "SupplierID")
        Me.SupplierID.Name = "SupplierID"
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        resources.ApplyResources(Me.ReorderLevel, "ReorderLevel")
        Me.ReorderLevel.Name = "ReorderLevel"
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        '
        'UserCode
        '
        Me.UserCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        '
        'ProductName
        '
        Me.ProductName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        '
        'BarCode
        '
        Me.BarCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        '
        'QuantityPerUnit2
        '
        Me.QuantityPerUnit2.DataPropertyName = "QuantityPerUnit2nd"
        resources.ApplyResources(Me.QuantityPerUnit2, "QuantityPerUnit2")
        Me.QuantityPerUnit2.Name = "QuantityPerUnit2"
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        resources.ApplyResources(Me.QuantityPerUnit, "QuantityPerUnit")
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.UnitPrice2.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.UnitPrice2, "UnitPrice2")
        Me.UnitPrice2.Name = "UnitPrice2"
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        '
        'Tax888
        '
        Me.Tax888.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax888, "Tax888")
        Me.Tax888.Name = "Tax888"
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.UnitsInStock, "UnitsInStock")
        Me.UnitsInStock.Name = "UnitsInStock"
        '
        'FormOrders_Style2
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelPaid)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBoxAlmacen)
        Me.Controls.Add(Me.PanelHide)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.TextBoxPuchaseTotal)
        Me.Controls.Add(Me.TextBoxProfits)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.Controls.Add(Me.TaxTypeComboBox)
        Me.Controls.Add(Me.CheckBoxAttachTax)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Me.CheckBoxFac)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(SubtotalLabel)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.FinalTextBox)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.TextBoxEmployeeID)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.RequiredDateLabel)
        Me.Controls.Add(Me.LabelPRemark)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.BindingNavigatorOrder_Details)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.Name = "FormOrders_Style2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripProduct.ResumeLayout(False)
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorOrder_Details.ResumeLayout(False)
        Me.BindingNavigatorOrder_Details.PerformLayout()
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
