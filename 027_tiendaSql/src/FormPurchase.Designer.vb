Namespace tienda_Sql
Partial Class FormPurchase
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPurchase))
        Dim Label3 As System.Windows.Forms.Label
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox()
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripButtonOrder_DetailsAdd = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox()
        Me.TextBoxPay = New System.Windows.Forms.TextBox()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.TextBoxVISA = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax888 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.infoPriceFactory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPurchaseTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsLiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
        Me.SubtotalLabel1 = New System.Windows.Forms.Label()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.OrderIDTextBox = New System.Windows.Forms.Label()
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label()
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox()
        Me.FinalTextBox = New System.Windows.Forms.TextBox()
        Me.TimerNewTicket = New System.Windows.Forms.Timer(Me.components)
        Me.BindingNavigatorOrder_Details = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Purchase_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingDetailsNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCash = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonToPay = New System.Windows.Forms.ToolStripButton()
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonMenu = New System.Windows.Forms.ToolStripButton()
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.单据类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.进货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报损单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.运输在途ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.订货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.输出入货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印输出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.传送至RalletroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按供应商分单输出Excel文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonDiscunt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonIMP_Barcode = New System.Windows.Forms.ToolStripSplitButton()
        Me.A4条码打印方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.专业条码打印机方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小票打印机打印方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.打印大票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印中文小票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.获取进货数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用供应商打印标签2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用备注打印食品标签ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印上次条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.每号码打印一张条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.每包打印一张条码ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.每箱打印一张条码ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.结账后建立新单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用价格2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用尺寸转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.同时打印价格1和价格2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.导入进货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.输入成品条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开本单成品条码表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.其他ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOptionsAtt = New System.Windows.Forms.ToolStripMenuItem()
        Me.反转数量列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用最后一张单据进货价ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.盘点单对比库存数量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.盘点ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合并ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找条码对货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.对货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.显示工厂价ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示销售折扣ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.将本单据商品关联到指定类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.调换条码编号列数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高级ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高级订货分配界面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.原生数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.刷新编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Order_DetailsDataGridView = New tienda_Sql.新行DataGridView()
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bultos2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bultos_orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice1_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discounttotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.puPriceFactory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.puPriceFactoryTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.puBarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColumnPOK = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStripBarCode = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.察看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.打印条码设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查看本单据相关成品条码库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.库位查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelPaid = New System.Windows.Forms.Label()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OrderDateLabel1 = New System.Windows.Forms.Label()
        Me.Purchase_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Purchase_DetailsTableAdapter()
        Me.PurchaseTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter()
        Me.DataDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.GroupBoxBarCode = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TimerFind = New System.Windows.Forms.Timer(Me.components)
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Me.ComboBoxAlmacen = New System.Windows.Forms.ComboBox()
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox()
        Me.TimerPIDSerial = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBarImportPu = New System.Windows.Forms.ProgressBar()
        Me.CheckBoxUpdateSupplier = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LabelLabelEmployeeID = New System.Windows.Forms.Label()
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TimerPay = New System.Windows.Forms.Timer(Me.components)
        Me.ShipAddressTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxStatus = New System.Windows.Forms.Label()
        Me.LabelMSG = New System.Windows.Forms.Label()
        Me.LabelCS = New System.Windows.Forms.Label()
        Me.ButtonChgDate = New System.Windows.Forms.Button()
        Me.LabelpuPriceFactoryTotal = New System.Windows.Forms.Label()
        Me.LabelpuPriceFactoryTotal_1 = New System.Windows.Forms.Label()
        Me.TextBoxexchange_rate = New System.Windows.Forms.TextBox()
        Me.Labelexchange_rate_1 = New System.Windows.Forms.Label()
        Me.ProductsLiteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsLiteTableAdapter()
        Me.CheckBoxTaxInc = New System.Windows.Forms.CheckBox()
        Me.PictureBoxNoInDB = New System.Windows.Forms.PictureBox()
        Me.LabelMsgProductNameAndPrice = New System.Windows.Forms.Label()
        Me.TimerShowInfo = New System.Windows.Forms.Timer(Me.components)
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        ReceivdLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        QuantityTotalLabel = New System.Windows.Forms.Label()
        SubtotalLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        OrderDateLabel = New System.Windows.Forms.Label()
        OrderIDLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsLiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorOrder_Details.SuspendLayout()
        CType(Me.Purchase_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripBarCode.SuspendLayout()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBarCode.SuspendLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNoInDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'ReceivdLabel
        '
        resources.ApplyResources(ReceivdLabel, "ReceivdLabel")
        ReceivdLabel.Name = "ReceivdLabel"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        '
        'SubtotalLabel
        '
        resources.ApplyResources(SubtotalLabel, "SubtotalLabel")
        SubtotalLabel.Name = "SubtotalLabel"
        AddHandler SubtotalLabel.Click, AddressOf Me.SubtotalLabel_Click
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'OrderDateLabel
        '
        resources.ApplyResources(OrderDateLabel, "OrderDateLabel")
        OrderDateLabel.Name = "OrderDateLabel"
        AddHandler OrderDateLabel.Click, AddressOf Me.OrderDateLabel_Click
        '
        'OrderIDLabel
        '
        resources.ApplyResources(OrderIDLabel, "OrderIDLabel")
        OrderIDLabel.Name = "OrderIDLabel"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'ReceivdTextBox
        '
        Me.ReceivdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Paid", True))
        resources.ApplyResources(Me.ReceivdTextBox, "ReceivdTextBox")
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        Me.ReceivdTextBox.ReadOnly = True
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'ToolStripButtonOrder_DetailsAdd
        '
        Me.ToolStripButtonOrder_DetailsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonOrder_DetailsAdd, "ToolStripButtonOrder_DetailsAdd")
        Me.ToolStripButtonOrder_DetailsAdd.Name = "ToolStripButtonOrder_DetailsAdd"
        '
        'TextBoxPayMode
        '
        resources.ApplyResources(Me.TextBoxPayMode, "TextBoxPayMode")
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "PayMode", True))
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        '
        'TextBoxPay
        '
        resources.ApplyResources(Me.TextBoxPay, "TextBoxPay")
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Cash", True))
        Me.TextBoxPay.Name = "TextBoxPay"
        '
        'TextBoxOthers
        '
        resources.ApplyResources(Me.TextBoxOthers, "TextBoxOthers")
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.TabStop = False
        '
        'TextBoxVISA
        '
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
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
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.ProductName2, Me.Discount, Me.Remark, Me.Tax888, Me.ReorderLevel, Me.UserCode, Me.BarCode, Me.ProductName, Me.Units2InStock, Me.QuantityPerUnit, Me.Units3InStock, Me.QuantityPerUnit2, Me.PricePurchase, Me.infoPriceFactory, Me.ColumnPurchaseTotal, Me.UnitsInStock, Me.UnitsInStock2, Me.UnitPrice1, Me.UnitPrice2, Me.SupplierID})
        Me.ProductsDataGridView.DataSource = Me.ProductsLiteBindingSource
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        resources.ApplyResources(Me.ProductName2, "ProductName2")
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'Tax888
        '
        Me.Tax888.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax888, "Tax888")
        Me.Tax888.Name = "Tax888"
        Me.Tax888.ReadOnly = True
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        resources.ApplyResources(Me.ReorderLevel, "ReorderLevel")
        Me.ReorderLevel.Name = "ReorderLevel"
        Me.ReorderLevel.ReadOnly = True
        '
        'UserCode
        '
        Me.UserCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'BarCode
        '
        Me.BarCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'Units2InStock
        '
        Me.Units2InStock.DataPropertyName = "Units2InStock"
        DataGridViewCellStyle2.Format = "N0"
        Me.Units2InStock.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Units2InStock, "Units2InStock")
        Me.Units2InStock.Name = "Units2InStock"
        Me.Units2InStock.ReadOnly = True
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        resources.ApplyResources(Me.QuantityPerUnit, "QuantityPerUnit")
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.ReadOnly = True
        '
        'Units3InStock
        '
        Me.Units3InStock.DataPropertyName = "Units3InStock"
        DataGridViewCellStyle5.Format = "N0"
        Me.Units3InStock.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Units3InStock, "Units3InStock")
        Me.Units3InStock.Name = "Units3InStock"
        Me.Units3InStock.ReadOnly = True
        '
        'QuantityPerUnit2
        '
        Me.QuantityPerUnit2.DataPropertyName = "QuantityPerUnit2nd"
        resources.ApplyResources(Me.QuantityPerUnit2, "QuantityPerUnit2")
        Me.QuantityPerUnit2.Name = "QuantityPerUnit2"
        Me.QuantityPerUnit2.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.PricePurchase.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'infoPriceFactory
        '
        Me.infoPriceFactory.DataPropertyName = "PriceFactory"
        resources.ApplyResources(Me.infoPriceFactory, "infoPriceFactory")
        Me.infoPriceFactory.Name = "infoPriceFactory"
        Me.infoPriceFactory.ReadOnly = True
        '
        'ColumnPurchaseTotal
        '
        resources.ApplyResources(Me.ColumnPurchaseTotal, "ColumnPurchaseTotal")
        Me.ColumnPurchaseTotal.Name = "ColumnPurchaseTotal"
        Me.ColumnPurchaseTotal.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        resources.ApplyResources(Me.UnitsInStock, "UnitsInStock")
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'UnitsInStock2
        '
        resources.ApplyResources(Me.UnitsInStock2, "UnitsInStock2")
        Me.UnitsInStock2.Name = "UnitsInStock2"
        Me.UnitsInStock2.ReadOnly = True
        '
        'UnitPrice1
        '
        Me.UnitPrice1.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.UnitPrice1.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.UnitPrice1, "UnitPrice1")
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.ReadOnly = True
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.UnitPrice2.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.UnitPrice2, "UnitPrice2")
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        resources.ApplyResources(Me.SupplierID, "SupplierID")
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        '
        'ProductsLiteBindingSource
        '
        Me.ProductsLiteBindingSource.DataMember = "ProductsLite"
        Me.ProductsLiteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.TabStop = False
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "SupplierID", True))
        resources.ApplyResources(Me.CustomerIDLabel1, "CustomerIDLabel1")
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Final", True))
        resources.ApplyResources(Me.FinalTextBox, "FinalTextBox")
        Me.FinalTextBox.Name = "FinalTextBox"
        '
        'BindingNavigatorOrder_Details
        '
        Me.BindingNavigatorOrder_Details.AddNewItem = Me.ToolStripButtonOrder_DetailsAdd
        Me.BindingNavigatorOrder_Details.BindingSource = Me.Purchase_DetailsBindingSource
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
        'Purchase_DetailsBindingSource
        '
        Me.Purchase_DetailsBindingSource.DataMember = "FK_Purchase Details_Purchase"
        Me.Purchase_DetailsBindingSource.DataSource = Me.PurchaseBindingSource
        '
        'BindingDetailsNavigatorDeleteItem
        '
        Me.BindingDetailsNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingDetailsNavigatorDeleteItem, "BindingDetailsNavigatorDeleteItem")
        Me.BindingDetailsNavigatorDeleteItem.Name = "BindingDetailsNavigatorDeleteItem"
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
        'ToolStripButtonToPay
        '
        Me.ToolStripButtonToPay.Image = My.Resources.Resources.action_tblimport
        resources.ApplyResources(Me.ToolStripButtonToPay, "ToolStripButtonToPay")
        Me.ToolStripButtonToPay.Name = "ToolStripButtonToPay"
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = My.Resources.Resources.action_usrlist
        resources.ApplyResources(Me.ToolStripButtonClient, "ToolStripButtonClient")
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        '
        'ToolStripButtonMenu
        '
        Me.ToolStripButtonMenu.Image = My.Resources.Resources.action_CSSHand_Sm_N
        resources.ApplyResources(Me.ToolStripButtonMenu, "ToolStripButtonMenu")
        Me.ToolStripButtonMenu.Name = "ToolStripButtonMenu"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.PurchaseBindingSource
        Me.OrdersBindingNavigator.CountItem = Nothing
        Me.OrdersBindingNavigator.DeleteItem = Nothing
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.单据类型ToolStripMenuItem, Me.ToolStripButtonClient, Me.ToolStripButtonMenu, Me.ToolStripButtonDiscunt, Me.ToolStripButtonIMP_Barcode, Me.ToolStripDropDownButton1, Me.ToolStripButtonEdit, Me.ToolStripButtonToPay, Me.ToolStripButtonCash, Me.ToolStripMenuItem1, Me.ToolStripLabel1, Me.BindingNavigatorAddNewItem, Me.OrdersBindingNavigatorSaveItem})
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.MoveFirstItem = Nothing
        Me.OrdersBindingNavigator.MoveLastItem = Nothing
        Me.OrdersBindingNavigator.MoveNextItem = Nothing
        Me.OrdersBindingNavigator.MovePreviousItem = Nothing
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Nothing
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        '单据类型ToolStripMenuItem
        '
        Me.单据类型ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.进货单ToolStripMenuItem, Me.报损单ToolStripMenuItem, Me.ToolStripSeparator10, Me.运输在途ToolStripMenuItem, Me.订货单ToolStripMenuItem, Me.ToolStripSeparator12, Me.输出入货单ToolStripMenuItem, Me.打印输出ToolStripMenuItem, Me.ToolStripSeparator13, Me.刷新ToolStripMenuItem, Me.ToolStripSeparator14, Me.ToolStripMenuItem3})
        Me.单据类型ToolStripMenuItem.Name = "单据类型ToolStripMenuItem"
        resources.ApplyResources(Me.单据类型ToolStripMenuItem, "单据类型ToolStripMenuItem")
        '
        '进货单ToolStripMenuItem
        '
        Me.进货单ToolStripMenuItem.Checked = True
        Me.进货单ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.进货单ToolStripMenuItem.Name = "进货单ToolStripMenuItem"
        resources.ApplyResources(Me.进货单ToolStripMenuItem, "进货单ToolStripMenuItem")
        '
        '报损单ToolStripMenuItem
        '
        Me.报损单ToolStripMenuItem.Name = "报损单ToolStripMenuItem"
        resources.ApplyResources(Me.报损单ToolStripMenuItem, "报损单ToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        '运输在途ToolStripMenuItem
        '
        Me.运输在途ToolStripMenuItem.Name = "运输在途ToolStripMenuItem"
        resources.ApplyResources(Me.运输在途ToolStripMenuItem, "运输在途ToolStripMenuItem")
        '
        '订货单ToolStripMenuItem
        '
        Me.订货单ToolStripMenuItem.Name = "订货单ToolStripMenuItem"
        resources.ApplyResources(Me.订货单ToolStripMenuItem, "订货单ToolStripMenuItem")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        '输出入货单ToolStripMenuItem
        '
        Me.输出入货单ToolStripMenuItem.Name = "输出入货单ToolStripMenuItem"
        resources.ApplyResources(Me.输出入货单ToolStripMenuItem, "输出入货单ToolStripMenuItem")
        '
        '打印输出ToolStripMenuItem
        '
        Me.打印输出ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.传送至RalletroToolStripMenuItem, Me.按供应商分单输出Excel文件ToolStripMenuItem})
        Me.打印输出ToolStripMenuItem.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        Me.打印输出ToolStripMenuItem.Name = "打印输出ToolStripMenuItem"
        resources.ApplyResources(Me.打印输出ToolStripMenuItem, "打印输出ToolStripMenuItem")
        '
        '传送至RalletroToolStripMenuItem
        '
        Me.传送至RalletroToolStripMenuItem.Name = "传送至RalletroToolStripMenuItem"
        resources.ApplyResources(Me.传送至RalletroToolStripMenuItem, "传送至RalletroToolStripMenuItem")
        '
        '按供应商分单输出Excel文件ToolStripMenuItem
        '
        Me.按供应商分单输出Excel文件ToolStripMenuItem.Name = "按供应商分单输出Excel文件ToolStripMenuItem"
        resources.ApplyResources(Me.按供应商分单输出Excel文件ToolStripMenuItem, "按供应商分单输出Excel文件ToolStripMenuItem")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        resources.ApplyResources(Me.刷新ToolStripMenuItem, "刷新ToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripButtonDiscunt
        '
        Me.ToolStripButtonDiscunt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonDiscunt, "ToolStripButtonDiscunt")
        Me.ToolStripButtonDiscunt.Name = "ToolStripButtonDiscunt"
        '
        'ToolStripButtonIMP_Barcode
        '
        Me.ToolStripButtonIMP_Barcode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4条码打印方案ToolStripMenuItem, Me.专业条码打印机方案ToolStripMenuItem, Me.小票打印机打印方案ToolStripMenuItem})
        Me.ToolStripButtonIMP_Barcode.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        resources.ApplyResources(Me.ToolStripButtonIMP_Barcode, "ToolStripButtonIMP_Barcode")
        Me.ToolStripButtonIMP_Barcode.Name = "ToolStripButtonIMP_Barcode"
        '
        'A4条码打印方案ToolStripMenuItem
        '
        Me.A4条码打印方案ToolStripMenuItem.Name = "A4条码打印方案ToolStripMenuItem"
        resources.ApplyResources(Me.A4条码打印方案ToolStripMenuItem, "A4条码打印方案ToolStripMenuItem")
        '
        '专业条码打印机方案ToolStripMenuItem
        '
        Me.专业条码打印机方案ToolStripMenuItem.Name = "专业条码打印机方案ToolStripMenuItem"
        resources.ApplyResources(Me.专业条码打印机方案ToolStripMenuItem, "专业条码打印机方案ToolStripMenuItem")
        '
        '小票打印机打印方案ToolStripMenuItem
        '
        Me.小票打印机打印方案ToolStripMenuItem.Name = "小票打印机打印方案ToolStripMenuItem"
        resources.ApplyResources(Me.小票打印机打印方案ToolStripMenuItem, "小票打印机打印方案ToolStripMenuItem")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripSeparator1, Me.打印大票ToolStripMenuItem, Me.打印中文小票ToolStripMenuItem, Me.获取进货数据ToolStripMenuItem, Me.使用供应商打印标签2, Me.使用备注打印食品标签ToolStripMenuItem, Me.ToolStripSeparator6, Me.设置ToolStripMenuItem, Me.打印上次条码ToolStripMenuItem, Me.每号码打印一张条码ToolStripMenuItem, Me.每包打印一张条码ToolStripMenuItem2, Me.每箱打印一张条码ToolStripMenuItem3, Me.ToolStripSeparator2, Me.结账后建立新单据ToolStripMenuItem, Me.使用价格2ToolStripMenuItem, Me.使用尺寸转换ToolStripMenuItem, Me.同时打印价格1和价格2ToolStripMenuItem, Me.ToolStripSeparator3, Me.导入进货单ToolStripMenuItem, Me.ToolStripSeparator4, Me.输入成品条码ToolStripMenuItem, Me.打开本单成品条码表ToolStripMenuItem, Me.ToolStripSeparator5, Me.其他ToolStripMenuItem, Me.高级ToolStripMenuItem, Me.刷新编号ToolStripMenuItem, Me.ToolStripMenuItem2, Me.粘贴ToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.action_preferences
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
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
        '获取进货数据ToolStripMenuItem
        '
        Me.获取进货数据ToolStripMenuItem.Name = "获取进货数据ToolStripMenuItem"
        resources.ApplyResources(Me.获取进货数据ToolStripMenuItem, "获取进货数据ToolStripMenuItem")
        '
        '使用供应商打印标签2
        '
        Me.使用供应商打印标签2.Checked = My.MySettings.Default.BarcodeRemark
        Me.使用供应商打印标签2.Name = "使用供应商打印标签2"
        resources.ApplyResources(Me.使用供应商打印标签2, "使用供应商打印标签2")
        '
        '使用备注打印食品标签ToolStripMenuItem
        '
        Me.使用备注打印食品标签ToolStripMenuItem.Checked = My.MySettings.Default.BarcodeRemark
        Me.使用备注打印食品标签ToolStripMenuItem.Name = "使用备注打印食品标签ToolStripMenuItem"
        resources.ApplyResources(Me.使用备注打印食品标签ToolStripMenuItem, "使用备注打印食品标签ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Image = My.Resources.Resources.action_printer
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        resources.ApplyResources(Me.设置ToolStripMenuItem, "设置ToolStripMenuItem")
        '
        '打印上次条码ToolStripMenuItem
        '
        Me.打印上次条码ToolStripMenuItem.Name = "打印上次条码ToolStripMenuItem"
        resources.ApplyResources(Me.打印上次条码ToolStripMenuItem, "打印上次条码ToolStripMenuItem")
        '
        '每号码打印一张条码ToolStripMenuItem
        '
        Me.每号码打印一张条码ToolStripMenuItem.Name = "每号码打印一张条码ToolStripMenuItem"
        resources.ApplyResources(Me.每号码打印一张条码ToolStripMenuItem, "每号码打印一张条码ToolStripMenuItem")
        '
        '每包打印一张条码ToolStripMenuItem2
        '
        Me.每包打印一张条码ToolStripMenuItem2.Name = "每包打印一张条码ToolStripMenuItem2"
        resources.ApplyResources(Me.每包打印一张条码ToolStripMenuItem2, "每包打印一张条码ToolStripMenuItem2")
        '
        '每箱打印一张条码ToolStripMenuItem3
        '
        Me.每箱打印一张条码ToolStripMenuItem3.Name = "每箱打印一张条码ToolStripMenuItem3"
        resources.ApplyResources(Me.每箱打印一张条码ToolStripMenuItem3, "每箱打印一张条码ToolStripMenuItem3")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '结账后建立新单据ToolStripMenuItem
        '
        Me.结账后建立新单据ToolStripMenuItem.Checked = True
        Me.结账后建立新单据ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.结账后建立新单据ToolStripMenuItem.Name = "结账后建立新单据ToolStripMenuItem"
        resources.ApplyResources(Me.结账后建立新单据ToolStripMenuItem, "结账后建立新单据ToolStripMenuItem")
        '
        '使用价格2ToolStripMenuItem
        '
        Me.使用价格2ToolStripMenuItem.Checked = My.MySettings.Default.BarcodePrice2
        Me.使用价格2ToolStripMenuItem.Name = "使用价格2ToolStripMenuItem"
        resources.ApplyResources(Me.使用价格2ToolStripMenuItem, "使用价格2ToolStripMenuItem")
        '
        '使用尺寸转换ToolStripMenuItem
        '
        Me.使用尺寸转换ToolStripMenuItem.Checked = My.MySettings.Default.RopaSizeTrans
        Me.使用尺寸转换ToolStripMenuItem.Name = "使用尺寸转换ToolStripMenuItem"
        resources.ApplyResources(Me.使用尺寸转换ToolStripMenuItem, "使用尺寸转换ToolStripMenuItem")
        '
        '同时打印价格1和价格2ToolStripMenuItem
        '
        Me.同时打印价格1和价格2ToolStripMenuItem.Checked = My.MySettings.Default.BarCodeUseP1andP2
        Me.同时打印价格1和价格2ToolStripMenuItem.Name = "同时打印价格1和价格2ToolStripMenuItem"
        resources.ApplyResources(Me.同时打印价格1和价格2ToolStripMenuItem, "同时打印价格1和价格2ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '导入进货单ToolStripMenuItem
        '
        Me.导入进货单ToolStripMenuItem.Name = "导入进货单ToolStripMenuItem"
        resources.ApplyResources(Me.导入进货单ToolStripMenuItem, "导入进货单ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '输入成品条码ToolStripMenuItem
        '
        Me.输入成品条码ToolStripMenuItem.Name = "输入成品条码ToolStripMenuItem"
        resources.ApplyResources(Me.输入成品条码ToolStripMenuItem, "输入成品条码ToolStripMenuItem")
        '
        '打开本单成品条码表ToolStripMenuItem
        '
        Me.打开本单成品条码表ToolStripMenuItem.Name = "打开本单成品条码表ToolStripMenuItem"
        resources.ApplyResources(Me.打开本单成品条码表ToolStripMenuItem, "打开本单成品条码表ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '其他ToolStripMenuItem
        '
        Me.其他ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemOptionsAtt, Me.反转数量列ToolStripMenuItem, Me.BetaToolStripMenuItem, Me.使用最后一张单据进货价ToolStripMenuItem, Me.盘点单对比库存数量ToolStripMenuItem, Me.盘点ToolStripMenuItem, Me.合并ToolStripMenuItem, Me.查找条码对货ToolStripMenuItem, Me.对货ToolStripMenuItem, Me.ToolStripSeparator9, Me.显示工厂价ToolStripMenuItem, Me.显示编号ToolStripMenuItem, Me.显示销售折扣ToolStripMenuItem, Me.ToolStripSeparator11, Me.将本单据商品关联到指定类别ToolStripMenuItem, Me.EXPORTToolStripMenuItem, Me.调换条码编号列数据ToolStripMenuItem})
        Me.其他ToolStripMenuItem.Name = "其他ToolStripMenuItem"
        resources.ApplyResources(Me.其他ToolStripMenuItem, "其他ToolStripMenuItem")
        '
        'ToolStripMenuItemOptionsAtt
        '
        Me.ToolStripMenuItemOptionsAtt.Name = "ToolStripMenuItemOptionsAtt"
        resources.ApplyResources(Me.ToolStripMenuItemOptionsAtt, "ToolStripMenuItemOptionsAtt")
        '
        '反转数量列ToolStripMenuItem
        '
        Me.反转数量列ToolStripMenuItem.Name = "反转数量列ToolStripMenuItem"
        resources.ApplyResources(Me.反转数量列ToolStripMenuItem, "反转数量列ToolStripMenuItem")
        '
        'BetaToolStripMenuItem
        '
        Me.BetaToolStripMenuItem.Name = "BetaToolStripMenuItem"
        resources.ApplyResources(Me.BetaToolStripMenuItem, "BetaToolStripMenuItem")
        '
        '使用最后一张单据进货价ToolStripMenuItem
        '
        Me.使用最后一张单据进货价ToolStripMenuItem.Name = "使用最后一张单据进货价ToolStripMenuItem"
        resources.ApplyResources(Me.使用最后一张单据进货价ToolStripMenuItem, "使用最后一张单据进货价ToolStripMenuItem")
        '
        '盘点单对比库存数量ToolStripMenuItem
        '
        Me.盘点单对比库存数量ToolStripMenuItem.Name = "盘点单对比库存数量ToolStripMenuItem"
        resources.ApplyResources(Me.盘点单对比库存数量ToolStripMenuItem, "盘点单对比库存数量ToolStripMenuItem")
        '
        '盘点ToolStripMenuItem
        '
        resources.ApplyResources(Me.盘点ToolStripMenuItem, "盘点ToolStripMenuItem")
        Me.盘点ToolStripMenuItem.Name = "盘点ToolStripMenuItem"
        '
        '合并ToolStripMenuItem
        '
        Me.合并ToolStripMenuItem.Name = "合并ToolStripMenuItem"
        resources.ApplyResources(Me.合并ToolStripMenuItem, "合并ToolStripMenuItem")
        '
        '查找条码对货ToolStripMenuItem
        '
        Me.查找条码对货ToolStripMenuItem.Name = "查找条码对货ToolStripMenuItem"
        resources.ApplyResources(Me.查找条码对货ToolStripMenuItem, "查找条码对货ToolStripMenuItem")
        '
        '对货ToolStripMenuItem
        '
        Me.对货ToolStripMenuItem.Name = "对货ToolStripMenuItem"
        resources.ApplyResources(Me.对货ToolStripMenuItem, "对货ToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '显示工厂价ToolStripMenuItem
        '
        Me.显示工厂价ToolStripMenuItem.Name = "显示工厂价ToolStripMenuItem"
        resources.ApplyResources(Me.显示工厂价ToolStripMenuItem, "显示工厂价ToolStripMenuItem")
        '
        '显示编号ToolStripMenuItem
        '
        Me.显示编号ToolStripMenuItem.Name = "显示编号ToolStripMenuItem"
        resources.ApplyResources(Me.显示编号ToolStripMenuItem, "显示编号ToolStripMenuItem")
        '
        '显示销售折扣ToolStripMenuItem
        '
        Me.显示销售折扣ToolStripMenuItem.Name = "显示销售折扣ToolStripMenuItem"
        resources.ApplyResources(Me.显示销售折扣ToolStripMenuItem, "显示销售折扣ToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '将本单据商品关联到指定类别ToolStripMenuItem
        '
        Me.将本单据商品关联到指定类别ToolStripMenuItem.Name = "将本单据商品关联到指定类别ToolStripMenuItem"
        resources.ApplyResources(Me.将本单据商品关联到指定类别ToolStripMenuItem, "将本单据商品关联到指定类别ToolStripMenuItem")
        '
        'EXPORTToolStripMenuItem
        '
        Me.EXPORTToolStripMenuItem.Name = "EXPORTToolStripMenuItem"
        resources.ApplyResources(Me.EXPORTToolStripMenuItem, "EXPORTToolStripMenuItem")
        '
        '调换条码编号列数据ToolStripMenuItem
        '
        Me.调换条码编号列数据ToolStripMenuItem.Name = "调换条码编号列数据ToolStripMenuItem"
        resources.ApplyResources(Me.调换条码编号列数据ToolStripMenuItem, "调换条码编号列数据ToolStripMenuItem")
        '
        '高级ToolStripMenuItem
        '
        Me.高级ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.高级订货分配界面ToolStripMenuItem, Me.原生数据ToolStripMenuItem})
        Me.高级ToolStripMenuItem.Name = "高级ToolStripMenuItem"
        resources.ApplyResources(Me.高级ToolStripMenuItem, "高级ToolStripMenuItem")
        '
        '高级订货分配界面ToolStripMenuItem
        '
        Me.高级订货分配界面ToolStripMenuItem.Name = "高级订货分配界面ToolStripMenuItem"
        resources.ApplyResources(Me.高级订货分配界面ToolStripMenuItem, "高级订货分配界面ToolStripMenuItem")
        '
        '原生数据ToolStripMenuItem
        '
        Me.原生数据ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseToolStripMenuItem, Me.PurchaseDetailsToolStripMenuItem})
        Me.原生数据ToolStripMenuItem.Name = "原生数据ToolStripMenuItem"
        resources.ApplyResources(Me.原生数据ToolStripMenuItem, "原生数据ToolStripMenuItem")
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        resources.ApplyResources(Me.PurchaseToolStripMenuItem, "PurchaseToolStripMenuItem")
        '
        'PurchaseDetailsToolStripMenuItem
        '
        Me.PurchaseDetailsToolStripMenuItem.Name = "PurchaseDetailsToolStripMenuItem"
        resources.ApplyResources(Me.PurchaseDetailsToolStripMenuItem, "PurchaseDetailsToolStripMenuItem")
        '
        '刷新编号ToolStripMenuItem
        '
        Me.刷新编号ToolStripMenuItem.Name = "刷新编号ToolStripMenuItem"
        resources.ApplyResources(Me.刷新编号ToolStripMenuItem, "刷新编号ToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        resources.ApplyResources(Me.粘贴ToolStripMenuItem, "粘贴ToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode_Orders, Me.QuantityPerUnit2nd, Me.Bultos2nd, Me.QuantityPerUnit_Orders, Me.bultos_orders, Me.Quantity_Orders, Me.ColumnStock, Me.UnitPrice_Orders, Me.UnitPrice1_Orders, Me.Discount_Orders, Me.ProductName_Orders, Me.Discounttotal_Orders, Me.Tax, Me.Subtotal_Orders, Me.puPriceFactory, Me.puPriceFactoryTotal, Me.puBarCode, Me.ProductID_Orders, Me.ID, Me.fjson, Me.UserCode2, Me.Discount2, Me.Remark2, Me.Column1, Me.ColumnPOK, Me.Column2, Me.StockPP, Me.StockID, Me.StockName})
        Me.Order_DetailsDataGridView.ContextMenuStrip = Me.ContextMenuStripBarCode
        Me.Order_DetailsDataGridView.DataSource = Me.Purchase_DetailsBindingSource
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 60.86691!
        resources.ApplyResources(Me.UserCode_Orders, "UserCode_Orders")
        Me.UserCode_Orders.Name = "UserCode_Orders"
        Me.UserCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        resources.ApplyResources(Me.QuantityPerUnit2nd, "QuantityPerUnit2nd")
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        '
        'Bultos2nd
        '
        Me.Bultos2nd.DataPropertyName = "Bultos2nd"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Bultos2nd.DefaultCellStyle = DataGridViewCellStyle15
        Me.Bultos2nd.FillWeight = 27.346!
        resources.ApplyResources(Me.Bultos2nd, "Bultos2nd")
        Me.Bultos2nd.Name = "Bultos2nd"
        Me.Bultos2nd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'QuantityPerUnit_Orders
        '
        Me.QuantityPerUnit_Orders.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit_Orders.FillWeight = 70.0!
        resources.ApplyResources(Me.QuantityPerUnit_Orders, "QuantityPerUnit_Orders")
        Me.QuantityPerUnit_Orders.Name = "QuantityPerUnit_Orders"
        Me.QuantityPerUnit_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'bultos_orders
        '
        Me.bultos_orders.DataPropertyName = "Bultos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.bultos_orders.DefaultCellStyle = DataGridViewCellStyle3
        Me.bultos_orders.FillWeight = 27.346!
        resources.ApplyResources(Me.bultos_orders, "bultos_orders")
        Me.bultos_orders.Name = "bultos_orders"
        Me.bultos_orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Quantity_Orders.DefaultCellStyle = DataGridViewCellStyle6
        Me.Quantity_Orders.FillWeight = 48.5171!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        Me.Quantity_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnStock
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Gray
        Me.ColumnStock.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnStock.FillWeight = 55.0!
        resources.ApplyResources(Me.ColumnStock, "ColumnStock")
        Me.ColumnStock.Name = "ColumnStock"
        Me.ColumnStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle7
        Me.UnitPrice_Orders.FillWeight = 48.5171!
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        Me.UnitPrice_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UnitPrice1_Orders
        '
        Me.UnitPrice1_Orders.DataPropertyName = "PriceSale"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.UnitPrice1_Orders.DefaultCellStyle = DataGridViewCellStyle10
        Me.UnitPrice1_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.UnitPrice1_Orders, "UnitPrice1_Orders")
        Me.UnitPrice1_Orders.Name = "UnitPrice1_Orders"
        Me.UnitPrice1_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 42.3422!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.Name = "Discount_Orders"
        Me.Discount_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 180.8365!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        Me.ProductName_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discounttotal_Orders
        '
        Me.Discounttotal_Orders.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Discounttotal_Orders.DefaultCellStyle = DataGridViewCellStyle8
        Me.Discounttotal_Orders.FillWeight = 48.5171!
        resources.ApplyResources(Me.Discounttotal_Orders, "Discounttotal_Orders")
        Me.Discounttotal_Orders.Name = "Discounttotal_Orders"
        Me.Discounttotal_Orders.ReadOnly = True
        Me.Discounttotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 30.87452!
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle14
        Me.Subtotal_Orders.FillWeight = 48.5171!
        resources.ApplyResources(Me.Subtotal_Orders, "Subtotal_Orders")
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'puPriceFactory
        '
        Me.puPriceFactory.DataPropertyName = "PriceFactory"
        DataGridViewCellStyle16.Format = "N2"
        Me.puPriceFactory.DefaultCellStyle = DataGridViewCellStyle16
        Me.puPriceFactory.FillWeight = 55.0!
        resources.ApplyResources(Me.puPriceFactory, "puPriceFactory")
        Me.puPriceFactory.Name = "puPriceFactory"
        Me.puPriceFactory.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'puPriceFactoryTotal
        '
        Me.puPriceFactoryTotal.FillWeight = 55.0!
        resources.ApplyResources(Me.puPriceFactoryTotal, "puPriceFactoryTotal")
        Me.puPriceFactoryTotal.Name = "puPriceFactoryTotal"
        Me.puPriceFactoryTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'puBarCode
        '
        Me.puBarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.puBarCode, "puBarCode")
        Me.puBarCode.Name = "puBarCode"
        Me.puBarCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        '
        'fjson
        '
        Me.fjson.DataPropertyName = "fjson"
        resources.ApplyResources(Me.fjson, "fjson")
        Me.fjson.Name = "fjson"
        Me.fjson.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UserCode2
        '
        DataGridViewCellStyle1.Format = "n2"
        Me.UserCode2.DefaultCellStyle = DataGridViewCellStyle1
        Me.UserCode2.FillWeight = 55.0!
        resources.ApplyResources(Me.UserCode2, "UserCode2")
        Me.UserCode2.Name = "UserCode2"
        Me.UserCode2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discount2
        '
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Discount2.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Discount2, "Discount2")
        Me.Discount2.Name = "Discount2"
        '
        'Remark2
        '
        resources.ApplyResources(Me.Remark2, "Remark2")
        Me.Remark2.Name = "Remark2"
        Me.Remark2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'ColumnPOK
        '
        resources.ApplyResources(Me.ColumnPOK, "ColumnPOK")
        Me.ColumnPOK.Name = "ColumnPOK"
        Me.ColumnPOK.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StockPP
        '
        resources.ApplyResources(Me.StockPP, "StockPP")
        Me.StockPP.Name = "StockPP"
        '
        'StockID
        '
        Me.StockID.FillWeight = 30.0!
        resources.ApplyResources(Me.StockID, "StockID")
        Me.StockID.Name = "StockID"
        '
        'StockName
        '
        Me.StockName.FillWeight = 50.0!
        resources.ApplyResources(Me.StockName, "StockName")
        Me.StockName.Name = "StockName"
        Me.StockName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ContextMenuStripBarCode
        '
        Me.ContextMenuStripBarCode.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem1, Me.察看详细资料ToolStripMenuItem, Me.ToolStripSeparator7, Me.打印条码设置ToolStripMenuItem, Me.查看本单据相关成品条码库ToolStripMenuItem, Me.ToolStripSeparator8, Me.库位查询ToolStripMenuItem})
        Me.ContextMenuStripBarCode.Name = "ContextMenuStripBarCode"
        resources.ApplyResources(Me.ContextMenuStripBarCode, "ContextMenuStripBarCode")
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '打印条码设置ToolStripMenuItem
        '
        Me.打印条码设置ToolStripMenuItem.Name = "打印条码设置ToolStripMenuItem"
        resources.ApplyResources(Me.打印条码设置ToolStripMenuItem, "打印条码设置ToolStripMenuItem")
        '
        '查看本单据相关成品条码库ToolStripMenuItem
        '
        Me.查看本单据相关成品条码库ToolStripMenuItem.Name = "查看本单据相关成品条码库ToolStripMenuItem"
        resources.ApplyResources(Me.查看本单据相关成品条码库ToolStripMenuItem, "查看本单据相关成品条码库ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '库位查询ToolStripMenuItem
        '
        Me.库位查询ToolStripMenuItem.Name = "库位查询ToolStripMenuItem"
        resources.ApplyResources(Me.库位查询ToolStripMenuItem, "库位查询ToolStripMenuItem")
        '
        'LabelPaid
        '
        resources.ApplyResources(Me.LabelPaid, "LabelPaid")
        Me.LabelPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPaid.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelPaid.ForeColor = System.Drawing.Color.Gray
        Me.LabelPaid.Name = "LabelPaid"
        '
        'CompanyNameTextBox
        '
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.ReadOnly = True
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseBindingSource, "OrderDate", True))
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.OrderDateDateTimePicker, "OrderDateDateTimePicker")
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.OrderDateLabel1, "OrderDateLabel1")
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        '
        'Purchase_DetailsTableAdapter
        '
        Me.Purchase_DetailsTableAdapter.ClearBeforeFill = True
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "dataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'GroupBoxBarCode
        '
        resources.ApplyResources(Me.GroupBoxBarCode, "GroupBoxBarCode")
        Me.GroupBoxBarCode.Controls.Add(Me.Label6)
        Me.GroupBoxBarCode.Controls.Add(Me.ProgressBar2)
        Me.GroupBoxBarCode.Controls.Add(Me.Label5)
        Me.GroupBoxBarCode.Controls.Add(Me.ProgressBar1)
        Me.GroupBoxBarCode.Name = "GroupBoxBarCode"
        Me.GroupBoxBarCode.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ProgressBar2
        '
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Name = "ProgressBar2"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'TimerFind
        '
        Me.TimerFind.Interval = 10
        '
        'TextBoxRemark
        '
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Remark", True))
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'ComboBoxAlmacen
        '
        Me.ComboBoxAlmacen.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseBindingSource, "ShipVia", True))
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
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'CheckBoxPrice
        '
        resources.ApplyResources(Me.CheckBoxPrice, "CheckBoxPrice")
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'TimerPIDSerial
        '
        Me.TimerPIDSerial.Interval = 1000
        '
        'ProgressBarImportPu
        '
        resources.ApplyResources(Me.ProgressBarImportPu, "ProgressBarImportPu")
        Me.ProgressBarImportPu.Name = "ProgressBarImportPu"
        Me.ProgressBarImportPu.Step = 1
        '
        'CheckBoxUpdateSupplier
        '
        resources.ApplyResources(Me.CheckBoxUpdateSupplier, "CheckBoxUpdateSupplier")
        Me.CheckBoxUpdateSupplier.Name = "CheckBoxUpdateSupplier"
        Me.CheckBoxUpdateSupplier.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Checked = My.MySettings.Default.PuchaseInputPreBarcode
        Me.CheckBox41.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PuchaseInputPreBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LabelLabelEmployeeID
        '
        resources.ApplyResources(Me.LabelLabelEmployeeID, "LabelLabelEmployeeID")
        Me.LabelLabelEmployeeID.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelLabelEmployeeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "EmployeeID", True))
        Me.LabelLabelEmployeeID.ForeColor = System.Drawing.Color.Gray
        Me.LabelLabelEmployeeID.Name = "LabelLabelEmployeeID"
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Name = "Label9"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Name = "Label11"
        '
        'TimerPay
        '
        Me.TimerPay.Interval = 200
        '
        'ShipAddressTextBox
        '
        resources.ApplyResources(Me.ShipAddressTextBox, "ShipAddressTextBox")
        Me.ShipAddressTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShipAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "ShipAddress", True))
        Me.ShipAddressTextBox.Name = "ShipAddressTextBox"
        Me.ShipAddressTextBox.ReadOnly = True
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Status", True))
        resources.ApplyResources(Me.TextBoxStatus, "TextBoxStatus")
        Me.TextBoxStatus.Name = "TextBoxStatus"
        '
        'LabelMSG
        '
        resources.ApplyResources(Me.LabelMSG, "LabelMSG")
        Me.LabelMSG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMSG.ForeColor = System.Drawing.Color.Black
        Me.LabelMSG.Name = "LabelMSG"
        '
        'LabelCS
        '
        resources.ApplyResources(Me.LabelCS, "LabelCS")
        Me.LabelCS.Name = "LabelCS"
        '
        'ButtonChgDate
        '
        Me.ButtonChgDate.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonChgDate, "ButtonChgDate")
        Me.ButtonChgDate.ForeColor = System.Drawing.Color.White
        Me.ButtonChgDate.Name = "ButtonChgDate"
        Me.ButtonChgDate.UseVisualStyleBackColor = False
        '
        'LabelpuPriceFactoryTotal
        '
        resources.ApplyResources(Me.LabelpuPriceFactoryTotal, "LabelpuPriceFactoryTotal")
        Me.LabelpuPriceFactoryTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelpuPriceFactoryTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "SubTotal", True))
        Me.LabelpuPriceFactoryTotal.Name = "LabelpuPriceFactoryTotal"
        '
        'LabelpuPriceFactoryTotal_1
        '
        resources.ApplyResources(Me.LabelpuPriceFactoryTotal_1, "LabelpuPriceFactoryTotal_1")
        Me.LabelpuPriceFactoryTotal_1.Name = "LabelpuPriceFactoryTotal_1"
        '
        'TextBoxexchange_rate
        '
        resources.ApplyResources(Me.TextBoxexchange_rate, "TextBoxexchange_rate")
        Me.TextBoxexchange_rate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "exchange_rate", True))
        Me.TextBoxexchange_rate.Name = "TextBoxexchange_rate"
        '
        'Labelexchange_rate_1
        '
        resources.ApplyResources(Me.Labelexchange_rate_1, "Labelexchange_rate_1")
        Me.Labelexchange_rate_1.Name = "Labelexchange_rate_1"
        '
        'ProductsLiteTableAdapter
        '
        Me.ProductsLiteTableAdapter.ClearBeforeFill = True
        '
        'CheckBoxTaxInc
        '
        resources.ApplyResources(Me.CheckBoxTaxInc, "CheckBoxTaxInc")
        Me.CheckBoxTaxInc.Name = "CheckBoxTaxInc"
        Me.CheckBoxTaxInc.UseVisualStyleBackColor = True
        '
        'PictureBoxNoInDB
        '
        resources.ApplyResources(Me.PictureBoxNoInDB, "PictureBoxNoInDB")
        Me.PictureBoxNoInDB.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxNoInDB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxNoInDB.Name = "PictureBoxNoInDB"
        Me.PictureBoxNoInDB.TabStop = False
        '
        'LabelMsgProductNameAndPrice
        '
        resources.ApplyResources(Me.LabelMsgProductNameAndPrice, "LabelMsgProductNameAndPrice")
        Me.LabelMsgProductNameAndPrice.AutoEllipsis = True
        Me.LabelMsgProductNameAndPrice.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsgProductNameAndPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMsgProductNameAndPrice.Name = "LabelMsgProductNameAndPrice"
        '
        'TimerShowInfo
        '
        Me.TimerShowInfo.Interval = 120
        '
        'FormPurchase
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckBoxTaxInc)
        Me.Controls.Add(Me.Labelexchange_rate_1)
        Me.Controls.Add(Me.TextBoxexchange_rate)
        Me.Controls.Add(Me.LabelpuPriceFactoryTotal_1)
        Me.Controls.Add(Me.LabelpuPriceFactoryTotal)
        Me.Controls.Add(Me.CompanyNameTextBox)
        Me.Controls.Add(Me.GroupBoxBarCode)
        Me.Controls.Add(Me.ButtonChgDate)
        Me.Controls.Add(Me.LabelCS)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.ShipAddressTextBox)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LabelLabelEmployeeID)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CheckBox41)
        Me.Controls.Add(Me.CheckBoxUpdateSupplier)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBoxPrice)
        Me.Controls.Add(Me.ProgressBarImportPu)
        Me.Controls.Add(Me.ComboBoxAlmacen)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.OrderDateDateTimePicker)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.LabelPaid)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(SubtotalLabel)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.FinalTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.BindingNavigatorOrder_Details)
        Me.Controls.Add(Me.PictureBoxNoInDB)
        Me.Controls.Add(Me.LabelMsgProductNameAndPrice)
        Me.KeyPreview = True
        Me.Name = "FormPurchase"
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsLiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorOrder_Details.ResumeLayout(False)
        Me.BindingNavigatorOrder_Details.PerformLayout()
        CType(Me.Purchase_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripBarCode.ResumeLayout(False)
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBarCode.ResumeLayout(False)
        Me.GroupBoxBarCode.PerformLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNoInDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
End Namespace
