Namespace tienda_Sql
Partial Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductEditor20))
        Dim BarCodeLabel As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim ProductName2Label As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim PricePurchaseLabel As System.Windows.Forms.Label
        Dim UnitsOnOrderLabel As System.Windows.Forms.Label
        Dim UnitsInStockLabel As System.Windows.Forms.Label
        Dim SupplierIDLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim TaxLabel As System.Windows.Forms.Label
        Dim ProductName3Label As System.Windows.Forms.Label
        Dim QuantityPerUnitLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim CategoryIDLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim PriceTransportLabel As System.Windows.Forms.Label
        Dim PriceFactoryLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim DtoExipDateLabel As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label品质 As System.Windows.Forms.Label
        Dim Label重量 As System.Windows.Forms.Label
        Dim Label产地 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.TabControlP = New System.Windows.Forms.TabControl()
        Me.TabPageNormal = New System.Windows.Forms.TabPage()
        Me.UnitPriceTextBox3 = New System.Windows.Forms.TextBox()
        Me.ButtonScan = New System.Windows.Forms.Button()
        Me.ButtonMore = New System.Windows.Forms.Button()
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxUnitsInStock = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ButtonAddTAX = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox2 = New System.Windows.Forms.TextBox()
        Me.QuantityPerUnitTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxEditDate = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.ReorderLevelTextBox = New System.Windows.Forms.TextBox()
        Me.ProductName2TextBox = New System.Windows.Forms.TextBox()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox()
        Me.PricePurchaseTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageAdvance = New System.Windows.Forms.TabPage()
        Me.ButtonMoreClose = New System.Windows.Forms.Button()
        Me.ButtonSaleMoreClose = New System.Windows.Forms.Button()
        Me.D_OrdersHistoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdersBultos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdersQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_OrdersHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.D_PurchaseHistoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseBultos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_PurchaseHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelMU型号助手 = New System.Windows.Forms.Label()
        Me.ButtonAddDaysDtoExip = New System.Windows.Forms.Button()
        Me.ButtonAddDaysDtoStart = New System.Windows.Forms.Button()
        Me.LabelDtoExipDate = New System.Windows.Forms.Label()
        Me.LabelDtoStartDate = New System.Windows.Forms.Label()
        Me.LabelDtoExipDateC = New System.Windows.Forms.Label()
        Me.LabelDtoStartDateC = New System.Windows.Forms.Label()
        Me.LabelCategory2 = New System.Windows.Forms.Label()
        Me.TextBoxCategory2 = New System.Windows.Forms.TextBox()
        Me.ButtonSupplierMore = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.PurchaseTOTALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.OrderTOTALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RemarkRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonAddSuoolier = New System.Windows.Forms.Button()
        Me.ButtonAddCategory = New System.Windows.Forms.Button()
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierIDComboBox = New System.Windows.Forms.ComboBox()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxTextBox = New System.Windows.Forms.TextBox()
        Me.UnitsOnOrderTextBox = New System.Windows.Forms.TextBox()
        Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxPreBarcode = New System.Windows.Forms.CheckBox()
        Me.ButtonSaleMore = New System.Windows.Forms.Button()
        Me.DateTimePickerDtoStartDate = New System.Windows.Forms.DateTimePicker()
        Me.DtoExipDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label多条码助手 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.改变图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.从剪贴板获取图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制到剪贴板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn定位 = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ButtonChangePic = New System.Windows.Forms.Button()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox产地 = New System.Windows.Forms.TextBox()
        Me.TextBox重量 = New System.Windows.Forms.TextBox()
        Me.TextBox品质 = New System.Windows.Forms.TextBox()
        Me.CheckBoxOption8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOption7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOption6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox需称重 = New System.Windows.Forms.CheckBox()
        Me.CheckBox上传 = New System.Windows.Forms.CheckBox()
        Me.CheckBox空箱 = New System.Windows.Forms.CheckBox()
        Me.CheckBox浓酒 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownWeight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxProductName5_httpNO = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PriceTransportTextBox = New System.Windows.Forms.TextBox()
        Me.PriceFactoryTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quanty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxOptionS2 = New System.Windows.Forms.TextBox()
        Me.TextBoxOptionS1 = New System.Windows.Forms.TextBox()
        Me.DiscontinuedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.销售价ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售价ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.保质期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.默认税率ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.不出发票商品替换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemFacYalb = New System.Windows.Forms.ToolStripMenuItem()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEAN13 = New System.Windows.Forms.ToolStripButton()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.TimerChk = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.TimerFocus = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OrderTOTALTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderTOTALTableAdapter()
        Me.PurchaseTOTALTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTOTALTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.LabelTimeStampPicture = New System.Windows.Forms.Label()
        Me.D_PurchaseHistoryTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.D_PurchaseHistoryTableAdapter()
        Me.D_OrdersHistoryTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.D_OrdersHistoryTableAdapter()
        Me.LabeTimeStamp = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox内部备注 = New System.Windows.Forms.TextBox()
        Me.Button重新计算 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox8 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox7 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox6 = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDiscountRatio = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxUnitPriceTaxExcluded = New System.Windows.Forms.TextBox()
        Me.TextBoxLeng2Remark = New System.Windows.Forms.TextBox()
        ProductIDLabel = New System.Windows.Forms.Label()
        BarCodeLabel = New System.Windows.Forms.Label()
        UserCodeLabel = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        ProductName2Label = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        PricePurchaseLabel = New System.Windows.Forms.Label()
        UnitsOnOrderLabel = New System.Windows.Forms.Label()
        UnitsInStockLabel = New System.Windows.Forms.Label()
        SupplierIDLabel = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        TaxLabel = New System.Windows.Forms.Label()
        ProductName3Label = New System.Windows.Forms.Label()
        QuantityPerUnitLabel = New System.Windows.Forms.Label()
        DiscountLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CategoryIDLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        PriceTransportLabel = New System.Windows.Forms.Label()
        PriceFactoryLabel = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        DtoExipDateLabel = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label品质 = New System.Windows.Forms.Label()
        Label重量 = New System.Windows.Forms.Label()
        Label产地 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Dim Label44 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlP.SuspendLayout()
        Me.TabPageNormal.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAdvance.SuspendLayout()
        CType(Me.D_OrdersHistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_OrdersHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_PurchaseHistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_PurchaseHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseTOTALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderTOTALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDownWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductIDLabel
        '
        resources.ApplyResources(ProductIDLabel, "ProductIDLabel")
        ProductIDLabel.ForeColor = System.Drawing.SystemColors.AppWorkspace
        ProductIDLabel.Name = "ProductIDLabel"
        '
        'BarCodeLabel
        '
        resources.ApplyResources(BarCodeLabel, "BarCodeLabel")
        BarCodeLabel.Name = "BarCodeLabel"
        AddHandler BarCodeLabel.Click, AddressOf Me.BarCodeLabel_Click
        '
        'UserCodeLabel
        '
        resources.ApplyResources(UserCodeLabel, "UserCodeLabel")
        UserCodeLabel.Name = "UserCodeLabel"
        '
        'ProductNameLabel
        '
        resources.ApplyResources(ProductNameLabel, "ProductNameLabel")
        ProductNameLabel.Name = "ProductNameLabel"
        '
        'ProductName2Label
        '
        resources.ApplyResources(ProductName2Label, "ProductName2Label")
        ProductName2Label.Name = "ProductName2Label"
        '
        'UnitPriceLabel
        '
        resources.ApplyResources(UnitPriceLabel, "UnitPriceLabel")
        UnitPriceLabel.Name = "UnitPriceLabel"
        '
        'PricePurchaseLabel
        '
        resources.ApplyResources(PricePurchaseLabel, "PricePurchaseLabel")
        PricePurchaseLabel.Name = "PricePurchaseLabel"
        '
        'UnitsOnOrderLabel
        '
        UnitsOnOrderLabel.ForeColor = System.Drawing.Color.DarkGreen
        resources.ApplyResources(UnitsOnOrderLabel, "UnitsOnOrderLabel")
        UnitsOnOrderLabel.Name = "UnitsOnOrderLabel"
        '
        'UnitsInStockLabel
        '
        resources.ApplyResources(UnitsInStockLabel, "UnitsInStockLabel")
        UnitsInStockLabel.Name = "UnitsInStockLabel"
        '
        'SupplierIDLabel
        '
        resources.ApplyResources(SupplierIDLabel, "SupplierIDLabel")
        SupplierIDLabel.Name = "SupplierIDLabel"
        '
        'RemarkLabel
        '
        resources.ApplyResources(RemarkLabel, "RemarkLabel")
        RemarkLabel.Name = "RemarkLabel"
        '
        'TaxLabel
        '
        resources.ApplyResources(TaxLabel, "TaxLabel")
        TaxLabel.Name = "TaxLabel"
        '
        'ProductName3Label
        '
        resources.ApplyResources(ProductName3Label, "ProductName3Label")
        ProductName3Label.Name = "ProductName3Label"
        '
        'QuantityPerUnitLabel
        '
        resources.ApplyResources(QuantityPerUnitLabel, "QuantityPerUnitLabel")
        QuantityPerUnitLabel.Name = "QuantityPerUnitLabel"
        '
        'DiscountLabel
        '
        resources.ApplyResources(DiscountLabel, "DiscountLabel")
        DiscountLabel.Name = "DiscountLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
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
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Label5.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Label5.Name = "Label5"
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
        'CategoryIDLabel
        '
        resources.ApplyResources(CategoryIDLabel, "CategoryIDLabel")
        CategoryIDLabel.Name = "CategoryIDLabel"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        AddHandler Label7.Click, AddressOf Me.Label7_Click
        '
        'Label8
        '
        Label8.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label9
        '
        Label9.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label10
        '
        Label10.ForeColor = System.Drawing.Color.DarkGreen
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        '
        'PriceTransportLabel
        '
        resources.ApplyResources(PriceTransportLabel, "PriceTransportLabel")
        PriceTransportLabel.Name = "PriceTransportLabel"
        '
        'PriceFactoryLabel
        '
        resources.ApplyResources(PriceFactoryLabel, "PriceFactoryLabel")
        PriceFactoryLabel.Name = "PriceFactoryLabel"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        '
        'Label19
        '
        resources.ApplyResources(Label19, "Label19")
        Label19.Name = "Label19"
        '
        'DtoExipDateLabel
        '
        resources.ApplyResources(DtoExipDateLabel, "DtoExipDateLabel")
        DtoExipDateLabel.Name = "DtoExipDateLabel"
        '
        'Label22
        '
        resources.ApplyResources(Label22, "Label22")
        Label22.Name = "Label22"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label23
        '
        resources.ApplyResources(Label23, "Label23")
        Label23.Name = "Label23"
        '
        'Label25
        '
        resources.ApplyResources(Label25, "Label25")
        Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Label26, "Label26")
        Label26.Name = "Label26"
        '
        'Label31
        '
        resources.ApplyResources(Label31, "Label31")
        Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Label32, "Label32")
        Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Label33, "Label33")
        Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Label34, "Label34")
        Label34.Name = "Label34"
        '
        'Label35
        '
        resources.ApplyResources(Label35, "Label35")
        Label35.Name = "Label35"
        '
        'Label36
        '
        resources.ApplyResources(Label36, "Label36")
        Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Label37, "Label37")
        Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Label38, "Label38")
        Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Label39, "Label39")
        Label39.Name = "Label39"
        '
        'Label40
        '
        resources.ApplyResources(Label40, "Label40")
        Label40.Name = "Label40"
        '
        'Label41
        '
        resources.ApplyResources(Label41, "Label41")
        Label41.Name = "Label41"
        '
        'Label27
        '
        resources.ApplyResources(Label27, "Label27")
        Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Label28, "Label28")
        Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Label29, "Label29")
        Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Label30, "Label30")
        Label30.Name = "Label30"
        '
        'Label42
        '
        resources.ApplyResources(Label42, "Label42")
        Label42.Name = "Label42"
        '
        'Label43
        '
        resources.ApplyResources(Label43, "Label43")
        Label43.Name = "Label43"
        '
        'Label45
        '
        resources.ApplyResources(Label45, "Label45")
        Label45.Name = "Label45"
        '
        'Label46
        '
        resources.ApplyResources(Label46, "Label46")
        Label46.Name = "Label46"
        '
        'Label47
        '
        resources.ApplyResources(Label47, "Label47")
        Label47.Name = "Label47"
        '
        'Label品质
        '
        resources.ApplyResources(Label品质, "Label品质")
        Label品质.Name = "Label品质"
        '
        'Label重量
        '
        resources.ApplyResources(Label重量, "Label重量")
        Label重量.Name = "Label重量"
        '
        'Label产地
        '
        resources.ApplyResources(Label产地, "Label产地")
        Label产地.Name = "Label产地"
        '
        'Label48
        '
        resources.ApplyResources(Label48, "Label48")
        Label48.Name = "Label48"
        '
        'TabControlP
        '
        resources.ApplyResources(Me.TabControlP, "TabControlP")
        Me.TabControlP.Controls.Add(Me.TabPageNormal)
        Me.TabControlP.Controls.Add(Me.TabPageAdvance)
        Me.TabControlP.Controls.Add(Me.TabPage1)
        Me.TabControlP.Controls.Add(Me.TabPage3)
        Me.TabControlP.Controls.Add(Me.TabPage2)
        Me.TabControlP.Name = "TabControlP"
        Me.TabControlP.SelectedIndex = 0
        '
        'TabPageNormal
        '
        Me.TabPageNormal.Controls.Add(Me.UnitPriceTextBox3)
        Me.TabPageNormal.Controls.Add(Me.ButtonScan)
        Me.TabPageNormal.Controls.Add(Me.ButtonMore)
        Me.TabPageNormal.Controls.Add(Me.ComboBoxStatus)
        Me.TabPageNormal.Controls.Add(Me.Label24)
        Me.TabPageNormal.Controls.Add(Me.NumericUpDown1)
        Me.TabPageNormal.Controls.Add(Me.Label4)
        Me.TabPageNormal.Controls.Add(Me.TextBox14)
        Me.TabPageNormal.Controls.Add(Me.UnitPriceTextBox4)
        Me.TabPageNormal.Controls.Add(Me.TextBox13)
        Me.TabPageNormal.Controls.Add(Me.Button5)
        Me.TabPageNormal.Controls.Add(Me.Label21)
        Me.TabPageNormal.Controls.Add(Me.Button4)
        Me.TabPageNormal.Controls.Add(Me.Button3)
        Me.TabPageNormal.Controls.Add(Me.TextBox7)
        Me.TabPageNormal.Controls.Add(Label13)
        Me.TabPageNormal.Controls.Add(Me.CheckBox2)
        Me.TabPageNormal.Controls.Add(Me.ComboBox1)
        Me.TabPageNormal.Controls.Add(Label7)
        Me.TabPageNormal.Controls.Add(Me.TextBoxUnitsInStock)
        Me.TabPageNormal.Controls.Add(Me.Label6)
        Me.TabPageNormal.Controls.Add(Me.DateTimePicker1)
        Me.TabPageNormal.Controls.Add(Me.ButtonAddTAX)
        Me.TabPageNormal.Controls.Add(Label3)
        Me.TabPageNormal.Controls.Add(Label2)
        Me.TabPageNormal.Controls.Add(Me.TextBox1)
        Me.TabPageNormal.Controls.Add(Me.UnitPriceTextBox2)
        Me.TabPageNormal.Controls.Add(QuantityPerUnitLabel)
        Me.TabPageNormal.Controls.Add(Me.QuantityPerUnitTextBox)
        Me.TabPageNormal.Controls.Add(ProductName3Label)
        Me.TabPageNormal.Controls.Add(Me.TextBoxEditDate)
        Me.TabPageNormal.Controls.Add(Me.BarCodeTextBox)
        Me.TabPageNormal.Controls.Add(Me.ProductNameTextBox)
        Me.TabPageNormal.Controls.Add(ProductName2Label)
        Me.TabPageNormal.Controls.Add(DiscountLabel)
        Me.TabPageNormal.Controls.Add(Me.ReorderLevelTextBox)
        Me.TabPageNormal.Controls.Add(BarCodeLabel)
        Me.TabPageNormal.Controls.Add(Me.ProductName2TextBox)
        Me.TabPageNormal.Controls.Add(ProductNameLabel)
        Me.TabPageNormal.Controls.Add(Me.UserCodeTextBox)
        Me.TabPageNormal.Controls.Add(UserCodeLabel)
        Me.TabPageNormal.Controls.Add(UnitPriceLabel)
        Me.TabPageNormal.Controls.Add(Me.UnitPriceTextBox)
        Me.TabPageNormal.Controls.Add(Me.PricePurchaseTextBox)
        Me.TabPageNormal.Controls.Add(PricePurchaseLabel)
        Me.TabPageNormal.Controls.Add(Label25)
        Me.TabPageNormal.Controls.Add(Label12)
        Me.TabPageNormal.Controls.Add(Label22)
        Me.TabPageNormal.Controls.Add(Label11)
        resources.ApplyResources(Me.TabPageNormal, "TabPageNormal")
        Me.TabPageNormal.Name = "TabPageNormal"
        Me.TabPageNormal.UseVisualStyleBackColor = True
        '
        'UnitPriceTextBox3
        '
        resources.ApplyResources(Me.UnitPriceTextBox3, "UnitPriceTextBox3")
        Me.UnitPriceTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice3", True))
        Me.UnitPriceTextBox3.Name = "UnitPriceTextBox3"
        '
        'ButtonScan
        '
        resources.ApplyResources(Me.ButtonScan, "ButtonScan")
        Me.ButtonScan.Name = "ButtonScan"
        Me.ButtonScan.TabStop = False
        Me.ButtonScan.UseVisualStyleBackColor = True
        '
        'ButtonMore
        '
        resources.ApplyResources(Me.ButtonMore, "ButtonMore")
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.TabStop = False
        Me.ButtonMore.UseVisualStyleBackColor = True
        '
        'ComboBoxStatus
        '
        resources.ApplyResources(Me.ComboBoxStatus, "ComboBoxStatus")
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {resources.GetString("ComboBoxStatus.Items"), resources.GetString("ComboBoxStatus.Items1"), resources.GetString("ComboBoxStatus.Items2"), resources.GetString("ComboBoxStatus.Items3"), resources.GetString("ComboBoxStatus.Items4"), resources.GetString("ComboBoxStatus.Items5"), resources.GetString("ComboBoxStatus.Items6"), resources.GetString("ComboBoxStatus.Items7"), resources.GetString("ComboBoxStatus.Items8")})
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "MarketingNO", True))
        ' (Mono's binding turns no Decimal into the Integer? it is bound to, and then holds the form open.)
        AddHandler Me.NumericUpDown1.DataBindings("Value").Parse, Sub(o, e) e.Value = CInt(e.Value)
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Discount", True))
        Me.TextBox14.Name = "TextBox14"
        '
        'UnitPriceTextBox4
        '
        resources.ApplyResources(Me.UnitPriceTextBox4, "UnitPriceTextBox4")
        Me.UnitPriceTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice4", True))
        Me.UnitPriceTextBox4.Name = "UnitPriceTextBox4"
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Tax", True))
        Me.TextBox13.Name = "TextBox13"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName4", True))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabStop = False
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = My.MySettings.Default.ProNameSave
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProNameSave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName5", True))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'TextBoxUnitsInStock
        '
        resources.ApplyResources(Me.TextBoxUnitsInStock, "TextBoxUnitsInStock")
        Me.TextBoxUnitsInStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        Me.TextBoxUnitsInStock.Name = "TextBoxUnitsInStock"
        Me.TextBoxUnitsInStock.ReadOnly = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "ProductName4", True, DataSourceUpdateMode.OnValidation, #1/1/2001#))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'ButtonAddTAX
        '
        resources.ApplyResources(Me.ButtonAddTAX, "ButtonAddTAX")
        Me.ButtonAddTAX.Name = "ButtonAddTAX"
        Me.ButtonAddTAX.TabStop = False
        Me.ButtonAddTAX.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBox1.Name = "TextBox1"
        '
        'UnitPriceTextBox2
        '
        resources.ApplyResources(Me.UnitPriceTextBox2, "UnitPriceTextBox2")
        Me.UnitPriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
        Me.UnitPriceTextBox2.Name = "UnitPriceTextBox2"
        '
        'QuantityPerUnitTextBox
        '
        resources.ApplyResources(Me.QuantityPerUnitTextBox, "QuantityPerUnitTextBox")
        Me.QuantityPerUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        Me.QuantityPerUnitTextBox.Name = "QuantityPerUnitTextBox"
        '
        'TextBoxEditDate
        '
        resources.ApplyResources(Me.TextBoxEditDate, "TextBoxEditDate")
        Me.TextBoxEditDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName3", True))
        Me.TextBoxEditDate.Name = "TextBoxEditDate"
        Me.TextBoxEditDate.ReadOnly = True
        Me.TextBoxEditDate.TabStop = False
        '
        'BarCodeTextBox
        '
        resources.ApplyResources(Me.BarCodeTextBox, "BarCodeTextBox")
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        '
        'ProductNameTextBox
        '
        resources.ApplyResources(Me.ProductNameTextBox, "ProductNameTextBox")
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        '
        'ReorderLevelTextBox
        '
        resources.ApplyResources(Me.ReorderLevelTextBox, "ReorderLevelTextBox")
        Me.ReorderLevelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ReorderLevel", True))
        Me.ReorderLevelTextBox.Name = "ReorderLevelTextBox"
        '
        'ProductName2TextBox
        '
        resources.ApplyResources(Me.ProductName2TextBox, "ProductName2TextBox")
        Me.ProductName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName2", True))
        Me.ProductName2TextBox.Name = "ProductName2TextBox"
        '
        'UserCodeTextBox
        '
        resources.ApplyResources(Me.UserCodeTextBox, "UserCodeTextBox")
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        '
        'UnitPriceTextBox
        '
        resources.ApplyResources(Me.UnitPriceTextBox, "UnitPriceTextBox")
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        '
        'PricePurchaseTextBox
        '
        resources.ApplyResources(Me.PricePurchaseTextBox, "PricePurchaseTextBox")
        Me.PricePurchaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        Me.PricePurchaseTextBox.Name = "PricePurchaseTextBox"
        '
        'TabPageAdvance
        '
        resources.ApplyResources(Me.TabPageAdvance, "TabPageAdvance")
        Me.TabPageAdvance.Controls.Add(Me.ButtonMoreClose)
        Me.TabPageAdvance.Controls.Add(Me.ButtonSaleMoreClose)
        Me.TabPageAdvance.Controls.Add(Me.D_OrdersHistoryDataGridView)
        Me.TabPageAdvance.Controls.Add(Me.D_PurchaseHistoryDataGridView)
        Me.TabPageAdvance.Controls.Add(Me.LabelMU型号助手)
        Me.TabPageAdvance.Controls.Add(Me.ButtonAddDaysDtoExip)
        Me.TabPageAdvance.Controls.Add(Me.ButtonAddDaysDtoStart)
        Me.TabPageAdvance.Controls.Add(Me.LabelDtoExipDate)
        Me.TabPageAdvance.Controls.Add(Me.LabelDtoStartDate)
        Me.TabPageAdvance.Controls.Add(Me.LabelDtoExipDateC)
        Me.TabPageAdvance.Controls.Add(Me.LabelDtoStartDateC)
        Me.TabPageAdvance.Controls.Add(Me.LabelCategory2)
        Me.TabPageAdvance.Controls.Add(Me.TextBoxCategory2)
        Me.TabPageAdvance.Controls.Add(Me.ButtonSupplierMore)
        Me.TabPageAdvance.Controls.Add(DtoExipDateLabel)
        Me.TabPageAdvance.Controls.Add(Me.TextBox8)
        Me.TabPageAdvance.Controls.Add(Me.TextBox5)
        Me.TabPageAdvance.Controls.Add(Label9)
        Me.TabPageAdvance.Controls.Add(Me.TextBox6)
        Me.TabPageAdvance.Controls.Add(Label10)
        Me.TabPageAdvance.Controls.Add(Me.TextBox4)
        Me.TabPageAdvance.Controls.Add(Label8)
        Me.TabPageAdvance.Controls.Add(Me.RemarkRichTextBox)
        Me.TabPageAdvance.Controls.Add(Label1)
        Me.TabPageAdvance.Controls.Add(Me.DiscountTextBox)
        Me.TabPageAdvance.Controls.Add(Me.ButtonAddSuoolier)
        Me.TabPageAdvance.Controls.Add(Me.ButtonAddCategory)
        Me.TabPageAdvance.Controls.Add(Me.CategoryIDComboBox)
        Me.TabPageAdvance.Controls.Add(Me.SupplierIDComboBox)
        Me.TabPageAdvance.Controls.Add(TaxLabel)
        Me.TabPageAdvance.Controls.Add(Me.TaxTextBox)
        Me.TabPageAdvance.Controls.Add(RemarkLabel)
        Me.TabPageAdvance.Controls.Add(SupplierIDLabel)
        Me.TabPageAdvance.Controls.Add(CategoryIDLabel)
        Me.TabPageAdvance.Controls.Add(UnitsInStockLabel)
        Me.TabPageAdvance.Controls.Add(Me.UnitsOnOrderTextBox)
        Me.TabPageAdvance.Controls.Add(UnitsOnOrderLabel)
        Me.TabPageAdvance.Controls.Add(Me.UnitsInStockTextBox)
        Me.TabPageAdvance.Controls.Add(Me.CheckBoxPreBarcode)
        Me.TabPageAdvance.Controls.Add(Me.ButtonSaleMore)
        Me.TabPageAdvance.Controls.Add(Me.DateTimePickerDtoStartDate)
        Me.TabPageAdvance.Controls.Add(Label26)
        Me.TabPageAdvance.Controls.Add(Me.DtoExipDateDateTimePicker)
        Me.TabPageAdvance.Controls.Add(Me.TextBox12)
        Me.TabPageAdvance.Controls.Add(Me.Label多条码助手)
        Me.TabPageAdvance.Name = "TabPageAdvance"
        Me.TabPageAdvance.UseVisualStyleBackColor = True
        '
        'ButtonMoreClose
        '
        resources.ApplyResources(Me.ButtonMoreClose, "ButtonMoreClose")
        Me.ButtonMoreClose.Name = "ButtonMoreClose"
        Me.ButtonMoreClose.UseVisualStyleBackColor = True
        '
        'ButtonSaleMoreClose
        '
        resources.ApplyResources(Me.ButtonSaleMoreClose, "ButtonSaleMoreClose")
        Me.ButtonSaleMoreClose.Name = "ButtonSaleMoreClose"
        Me.ButtonSaleMoreClose.UseVisualStyleBackColor = True
        '
        'D_OrdersHistoryDataGridView
        '
        resources.ApplyResources(Me.D_OrdersHistoryDataGridView, "D_OrdersHistoryDataGridView")
        Me.D_OrdersHistoryDataGridView.AutoGenerateColumns = False
        Me.D_OrdersHistoryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.D_OrdersHistoryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.D_OrdersHistoryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.D_OrdersHistoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.D_OrdersHistoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.D_OrdersHistoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.OrdersBultos, Me.OrdersQuantity})
        Me.D_OrdersHistoryDataGridView.DataSource = Me.D_OrdersHistoryBindingSource
        Me.D_OrdersHistoryDataGridView.Name = "D_OrdersHistoryDataGridView"
        Me.D_OrdersHistoryDataGridView.ReadOnly = True
        Me.D_OrdersHistoryDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrdersOrderDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OrdersUnitPrice"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle34
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'OrdersBultos
        '
        Me.OrdersBultos.DataPropertyName = "Bultos"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OrdersBultos.DefaultCellStyle = DataGridViewCellStyle35
        Me.OrdersBultos.FillWeight = 70.0!
        resources.ApplyResources(Me.OrdersBultos, "OrdersBultos")
        Me.OrdersBultos.Name = "OrdersBultos"
        Me.OrdersBultos.ReadOnly = True
        '
        'OrdersQuantity
        '
        Me.OrdersQuantity.DataPropertyName = "OrdersQuantity"
        resources.ApplyResources(Me.OrdersQuantity, "OrdersQuantity")
        Me.OrdersQuantity.Name = "OrdersQuantity"
        Me.OrdersQuantity.ReadOnly = True
        '
        'D_OrdersHistoryBindingSource
        '
        Me.D_OrdersHistoryBindingSource.DataMember = "D_OrdersHistory"
        Me.D_OrdersHistoryBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'D_PurchaseHistoryDataGridView
        '
        resources.ApplyResources(Me.D_PurchaseHistoryDataGridView, "D_PurchaseHistoryDataGridView")
        Me.D_PurchaseHistoryDataGridView.AutoGenerateColumns = False
        Me.D_PurchaseHistoryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.D_PurchaseHistoryDataGridView.BackgroundColor = System.Drawing.Color.Lavender
        Me.D_PurchaseHistoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.D_PurchaseHistoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.D_PurchaseHistoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompanyName, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.PurchaseBultos, Me.DataGridViewTextBoxColumn16})
        Me.D_PurchaseHistoryDataGridView.DataSource = Me.D_PurchaseHistoryBindingSource
        Me.D_PurchaseHistoryDataGridView.Name = "D_PurchaseHistoryDataGridView"
        Me.D_PurchaseHistoryDataGridView.ReadOnly = True
        Me.D_PurchaseHistoryDataGridView.RowTemplate.Height = 23
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PurchaseOrderDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PurchaseUnitPrice"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle36
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'PurchaseBultos
        '
        Me.PurchaseBultos.DataPropertyName = "Bultos"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PurchaseBultos.DefaultCellStyle = DataGridViewCellStyle37
        Me.PurchaseBultos.FillWeight = 70.0!
        resources.ApplyResources(Me.PurchaseBultos, "PurchaseBultos")
        Me.PurchaseBultos.Name = "PurchaseBultos"
        Me.PurchaseBultos.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "PurchaseQuantity"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N0"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle38
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'D_PurchaseHistoryBindingSource
        '
        Me.D_PurchaseHistoryBindingSource.DataMember = "D_PurchaseHistory"
        Me.D_PurchaseHistoryBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'LabelMU型号助手
        '
        Me.LabelMU型号助手.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMU型号助手.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.LabelMU型号助手, "LabelMU型号助手")
        Me.LabelMU型号助手.Name = "LabelMU型号助手"
        '
        'ButtonAddDaysDtoExip
        '
        resources.ApplyResources(Me.ButtonAddDaysDtoExip, "ButtonAddDaysDtoExip")
        Me.ButtonAddDaysDtoExip.Name = "ButtonAddDaysDtoExip"
        Me.ButtonAddDaysDtoExip.UseVisualStyleBackColor = True
        '
        'ButtonAddDaysDtoStart
        '
        resources.ApplyResources(Me.ButtonAddDaysDtoStart, "ButtonAddDaysDtoStart")
        Me.ButtonAddDaysDtoStart.Name = "ButtonAddDaysDtoStart"
        Me.ButtonAddDaysDtoStart.UseVisualStyleBackColor = True
        '
        'LabelDtoExipDate
        '
        resources.ApplyResources(Me.LabelDtoExipDate, "LabelDtoExipDate")
        Me.LabelDtoExipDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDtoExipDate.ForeColor = System.Drawing.Color.Green
        Me.LabelDtoExipDate.Name = "LabelDtoExipDate"
        '
        'LabelDtoStartDate
        '
        resources.ApplyResources(Me.LabelDtoStartDate, "LabelDtoStartDate")
        Me.LabelDtoStartDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDtoStartDate.ForeColor = System.Drawing.Color.Green
        Me.LabelDtoStartDate.Name = "LabelDtoStartDate"
        '
        'LabelDtoExipDateC
        '
        resources.ApplyResources(Me.LabelDtoExipDateC, "LabelDtoExipDateC")
        Me.LabelDtoExipDateC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDtoExipDateC.ForeColor = System.Drawing.Color.Red
        Me.LabelDtoExipDateC.Name = "LabelDtoExipDateC"
        '
        'LabelDtoStartDateC
        '
        resources.ApplyResources(Me.LabelDtoStartDateC, "LabelDtoStartDateC")
        Me.LabelDtoStartDateC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDtoStartDateC.ForeColor = System.Drawing.Color.Red
        Me.LabelDtoStartDateC.Name = "LabelDtoStartDateC"
        '
        'LabelCategory2
        '
        resources.ApplyResources(Me.LabelCategory2, "LabelCategory2")
        Me.LabelCategory2.Name = "LabelCategory2"
        '
        'TextBoxCategory2
        '
        resources.ApplyResources(Me.TextBoxCategory2, "TextBoxCategory2")
        Me.TextBoxCategory2.Name = "TextBoxCategory2"
        Me.TextBoxCategory2.ReadOnly = True
        '
        'ButtonSupplierMore
        '
        resources.ApplyResources(Me.ButtonSupplierMore, "ButtonSupplierMore")
        Me.ButtonSupplierMore.Name = "ButtonSupplierMore"
        Me.ButtonSupplierMore.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseTOTALBindingSource, "PurchasePricetotal", True))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        '
        'PurchaseTOTALBindingSource
        '
        Me.PurchaseTOTALBindingSource.DataMember = "PurchaseTOTAL"
        Me.PurchaseTOTALBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderTOTALBindingSource, "OrdersSubtotal", True))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        '
        'OrderTOTALBindingSource
        '
        Me.OrderTOTALBindingSource.DataMember = "OrderTOTAL"
        Me.OrderTOTALBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseTOTALBindingSource, "PurchaseQuantityTotal", True))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        '
        'RemarkRichTextBox
        '
        resources.ApplyResources(Me.RemarkRichTextBox, "RemarkRichTextBox")
        Me.RemarkRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
        Me.RemarkRichTextBox.Name = "RemarkRichTextBox"
        '
        'DiscountTextBox
        '
        resources.ApplyResources(Me.DiscountTextBox, "DiscountTextBox")
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Discount", True))
        Me.DiscountTextBox.Name = "DiscountTextBox"
        '
        'ButtonAddSuoolier
        '
        resources.ApplyResources(Me.ButtonAddSuoolier, "ButtonAddSuoolier")
        Me.ButtonAddSuoolier.Name = "ButtonAddSuoolier"
        Me.ButtonAddSuoolier.UseVisualStyleBackColor = True
        '
        'ButtonAddCategory
        '
        resources.ApplyResources(Me.ButtonAddCategory, "ButtonAddCategory")
        Me.ButtonAddCategory.Name = "ButtonAddCategory"
        Me.ButtonAddCategory.UseVisualStyleBackColor = True
        '
        'CategoryIDComboBox
        '
        resources.ApplyResources(Me.CategoryIDComboBox, "CategoryIDComboBox")
        ' (Mono's binding hands an empty list's Nothing on as DBNull, which the Integer? refuses, and then holds the form open.)
        Me.CategoryIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductsBindingSource, "CategoryID", True) With {.DataSourceNullValue = Nothing})
        Me.CategoryIDComboBox.DataSource = Me.CategoriesBindingSource
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
        Me.CategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryIDComboBox.FormattingEnabled = True
        Me.CategoryIDComboBox.Name = "CategoryIDComboBox"
        Me.CategoryIDComboBox.ValueMember = "CategoryID"
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SupplierIDComboBox
        '
        resources.ApplyResources(Me.SupplierIDComboBox, "SupplierIDComboBox")
        Me.SupplierIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SupplierIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SupplierIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductsBindingSource, "SupplierID", True) With {.DataSourceNullValue = Nothing})
        Me.SupplierIDComboBox.DataSource = Me.SuppliersBindingSource
        Me.SupplierIDComboBox.DisplayMember = "CompanyName"
        Me.SupplierIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierIDComboBox.FormattingEnabled = True
        Me.SupplierIDComboBox.Name = "SupplierIDComboBox"
        Me.SupplierIDComboBox.ValueMember = "SupplierID"
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TaxTextBox
        '
        resources.ApplyResources(Me.TaxTextBox, "TaxTextBox")
        Me.TaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Tax", True))
        Me.TaxTextBox.Name = "TaxTextBox"
        '
        'UnitsOnOrderTextBox
        '
        resources.ApplyResources(Me.UnitsOnOrderTextBox, "UnitsOnOrderTextBox")
        Me.UnitsOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrderTOTALBindingSource, "OrdersQuantityTotal", True))
        Me.UnitsOnOrderTextBox.Name = "UnitsOnOrderTextBox"
        Me.UnitsOnOrderTextBox.ReadOnly = True
        '
        'UnitsInStockTextBox
        '
        resources.ApplyResources(Me.UnitsInStockTextBox, "UnitsInStockTextBox")
        Me.UnitsInStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        Me.UnitsInStockTextBox.Name = "UnitsInStockTextBox"
        Me.UnitsInStockTextBox.ReadOnly = True
        '
        'CheckBoxPreBarcode
        '
        resources.ApplyResources(Me.CheckBoxPreBarcode, "CheckBoxPreBarcode")
        Me.CheckBoxPreBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductsBindingSource, "BigProductID", True))
        Me.CheckBoxPreBarcode.Name = "CheckBoxPreBarcode"
        Me.CheckBoxPreBarcode.UseVisualStyleBackColor = True
        '
        'ButtonSaleMore
        '
        resources.ApplyResources(Me.ButtonSaleMore, "ButtonSaleMore")
        Me.ButtonSaleMore.Name = "ButtonSaleMore"
        Me.ButtonSaleMore.UseVisualStyleBackColor = True
        '
        'DateTimePickerDtoStartDate
        '
        resources.ApplyResources(Me.DateTimePickerDtoStartDate, "DateTimePickerDtoStartDate")
        Me.DateTimePickerDtoStartDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "DtoStartDate", True, DataSourceUpdateMode.OnValidation, #1/1/2001#))
        Me.DateTimePickerDtoStartDate.Name = "DateTimePickerDtoStartDate"
        '
        'DtoExipDateDateTimePicker
        '
        resources.ApplyResources(Me.DtoExipDateDateTimePicker, "DtoExipDateDateTimePicker")
        Me.DtoExipDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "DtoExipDate", True, DataSourceUpdateMode.OnValidation, #1/1/2001#))
        Me.DtoExipDateDateTimePicker.Name = "DtoExipDateDateTimePicker"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsOnOrder", True))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        '
        'Label多条码助手
        '
        Me.Label多条码助手.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label多条码助手.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Label多条码助手, "Label多条码助手")
        Me.Label多条码助手.Name = "Label多条码助手"
        '
        'TabPage1
        '
        Me.TabPage1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPage1.Controls.Add(Me.btn定位)
        Me.TabPage1.Controls.Add(Me.LinkLabel4)
        Me.TabPage1.Controls.Add(Me.ButtonChangePic)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.PicturePictureBox)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.改变图片ToolStripMenuItem, Me.从剪贴板获取图片ToolStripMenuItem, Me.ToolStripSeparator1, Me.复制到剪贴板ToolStripMenuItem, Me.图片另存为ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '改变图片ToolStripMenuItem
        '
        Me.改变图片ToolStripMenuItem.Name = "改变图片ToolStripMenuItem"
        resources.ApplyResources(Me.改变图片ToolStripMenuItem, "改变图片ToolStripMenuItem")
        '
        '从剪贴板获取图片ToolStripMenuItem
        '
        Me.从剪贴板获取图片ToolStripMenuItem.Name = "从剪贴板获取图片ToolStripMenuItem"
        resources.ApplyResources(Me.从剪贴板获取图片ToolStripMenuItem, "从剪贴板获取图片ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '复制到剪贴板ToolStripMenuItem
        '
        Me.复制到剪贴板ToolStripMenuItem.Name = "复制到剪贴板ToolStripMenuItem"
        resources.ApplyResources(Me.复制到剪贴板ToolStripMenuItem, "复制到剪贴板ToolStripMenuItem")
        '
        '图片另存为ToolStripMenuItem
        '
        Me.图片另存为ToolStripMenuItem.Name = "图片另存为ToolStripMenuItem"
        resources.ApplyResources(Me.图片另存为ToolStripMenuItem, "图片另存为ToolStripMenuItem")
        '
        'btn定位
        '
        resources.ApplyResources(Me.btn定位, "btn定位")
        Me.btn定位.Name = "btn定位"
        Me.btn定位.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'ButtonChangePic
        '
        resources.ApplyResources(Me.ButtonChangePic, "ButtonChangePic")
        Me.ButtonChangePic.Name = "ButtonChangePic"
        Me.ButtonChangePic.UseVisualStyleBackColor = True
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBoxLeng2Remark)
        Me.TabPage3.Controls.Add(Label44)
        Me.TabPage3.Controls.Add(Me.TextBox产地)
        Me.TabPage3.Controls.Add(Label产地)
        Me.TabPage3.Controls.Add(Me.TextBox重量)
        Me.TabPage3.Controls.Add(Label重量)
        Me.TabPage3.Controls.Add(Me.TextBox品质)
        Me.TabPage3.Controls.Add(Label品质)
        Me.TabPage3.Controls.Add(Me.CheckBoxOption8)
        Me.TabPage3.Controls.Add(Me.CheckBoxOption7)
        Me.TabPage3.Controls.Add(Me.CheckBoxOption6)
        Me.TabPage3.Controls.Add(Me.CheckBox需称重)
        Me.TabPage3.Controls.Add(Me.CheckBox上传)
        Me.TabPage3.Controls.Add(Me.CheckBox空箱)
        Me.TabPage3.Controls.Add(Me.CheckBox浓酒)
        Me.TabPage3.Controls.Add(Me.NumericUpDownWeight)
        Me.TabPage3.Controls.Add(Label29)
        Me.TabPage3.Controls.Add(Label30)
        Me.TabPage3.Controls.Add(Label42)
        Me.TabPage3.Controls.Add(Me.NumericUpDown9)
        Me.TabPage3.Controls.Add(Label43)
        Me.TabPage3.Controls.Add(Me.NumericUpDown10)
        Me.TabPage3.Controls.Add(Me.NumericUpDown11)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox产地
        '
        resources.ApplyResources(Me.TextBox产地, "TextBox产地")
        Me.TextBox产地.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng3ProductName", True))
        Me.TextBox产地.Name = "TextBox产地"
        '
        'TextBox重量
        '
        resources.ApplyResources(Me.TextBox重量, "TextBox重量")
        Me.TextBox重量.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng5ProductName", True))
        Me.TextBox重量.Name = "TextBox重量"
        '
        'TextBox品质
        '
        resources.ApplyResources(Me.TextBox品质, "TextBox品质")
        Me.TextBox品质.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng4ProductName", True))
        Me.TextBox品质.Name = "TextBox品质"
        '
        'CheckBoxOption8
        '
        resources.ApplyResources(Me.CheckBoxOption8, "CheckBoxOption8")
        Me.CheckBoxOption8.Name = "CheckBoxOption8"
        Me.CheckBoxOption8.UseVisualStyleBackColor = True
        '
        'CheckBoxOption7
        '
        resources.ApplyResources(Me.CheckBoxOption7, "CheckBoxOption7")
        Me.CheckBoxOption7.Name = "CheckBoxOption7"
        Me.CheckBoxOption7.UseVisualStyleBackColor = True
        '
        'CheckBoxOption6
        '
        resources.ApplyResources(Me.CheckBoxOption6, "CheckBoxOption6")
        Me.CheckBoxOption6.Name = "CheckBoxOption6"
        Me.CheckBoxOption6.UseVisualStyleBackColor = True
        '
        'CheckBox需称重
        '
        resources.ApplyResources(Me.CheckBox需称重, "CheckBox需称重")
        Me.CheckBox需称重.Name = "CheckBox需称重"
        Me.CheckBox需称重.UseVisualStyleBackColor = True
        '
        'CheckBox上传
        '
        resources.ApplyResources(Me.CheckBox上传, "CheckBox上传")
        Me.CheckBox上传.Name = "CheckBox上传"
        Me.CheckBox上传.UseVisualStyleBackColor = True
        '
        'CheckBox空箱
        '
        resources.ApplyResources(Me.CheckBox空箱, "CheckBox空箱")
        Me.CheckBox空箱.Name = "CheckBox空箱"
        Me.CheckBox空箱.UseVisualStyleBackColor = True
        '
        'CheckBox浓酒
        '
        resources.ApplyResources(Me.CheckBox浓酒, "CheckBox浓酒")
        Me.CheckBox浓酒.Name = "CheckBox浓酒"
        Me.CheckBox浓酒.UseVisualStyleBackColor = True
        '
        'NumericUpDownWeight
        '
        Me.NumericUpDownWeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "weight", True))
        Me.NumericUpDownWeight.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownWeight, "NumericUpDownWeight")
        Me.NumericUpDownWeight.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDownWeight.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownWeight.Name = "NumericUpDownWeight"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "width", True))
        Me.NumericUpDown9.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "length", True))
        Me.NumericUpDown10.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "height", True))
        Me.NumericUpDown11.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Name = "Label18"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBoxProductName5_httpNO)
        Me.Panel1.Controls.Add(Label23)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(PriceFactoryLabel)
        Me.Panel1.Controls.Add(PriceTransportLabel)
        Me.Panel1.Controls.Add(Me.PriceTransportTextBox)
        Me.Panel1.Controls.Add(Me.PriceFactoryTextBox)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'TextBoxProductName5_httpNO
        '
        Me.TextBoxProductName5_httpNO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName5", True))
        resources.ApplyResources(Me.TextBoxProductName5_httpNO, "TextBoxProductName5_httpNO")
        Me.TextBoxProductName5_httpNO.Name = "TextBoxProductName5_httpNO"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label20.Name = "Label20"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Name = "Label17"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.EAN13
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EAN13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "exchange_rate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Text = My.MySettings.Default.exchange_rate
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'PriceTransportTextBox
        '
        Me.PriceTransportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PriceTransport", True))
        resources.ApplyResources(Me.PriceTransportTextBox, "PriceTransportTextBox")
        Me.PriceTransportTextBox.Name = "PriceTransportTextBox"
        '
        'PriceFactoryTextBox
        '
        Me.PriceFactoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PriceFactory", True))
        resources.ApplyResources(Me.PriceFactoryTextBox, "PriceFactoryTextBox")
        Me.PriceFactoryTextBox.Name = "PriceFactoryTextBox"
        '
        'DataGridView1
        '
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.color, Me.ColorName, Me.Quanty})
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'color
        '
        Me.color.FillWeight = 70.0!
        resources.ApplyResources(Me.color, "color")
        Me.color.Name = "color"
        '
        'ColorName
        '
        Me.ColorName.FillWeight = 90.0!
        resources.ApplyResources(Me.ColorName, "ColorName")
        Me.ColorName.Name = "ColorName"
        '
        'Quanty
        '
        Me.Quanty.FillWeight = 90.0!
        resources.ApplyResources(Me.Quanty, "Quanty")
        Me.Quanty.Name = "Quanty"
        '
        'TextBoxOptionS2
        '
        resources.ApplyResources(Me.TextBoxOptionS2, "TextBoxOptionS2")
        Me.TextBoxOptionS2.Name = "TextBoxOptionS2"
        '
        'TextBoxOptionS1
        '
        resources.ApplyResources(Me.TextBoxOptionS1, "TextBoxOptionS1")
        Me.TextBoxOptionS1.Name = "TextBoxOptionS1"
        '
        'DiscontinuedCheckBox
        '
        Me.DiscontinuedCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.DiscontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductsBindingSource, "Discontinued", True))
        resources.ApplyResources(Me.DiscontinuedCheckBox, "DiscontinuedCheckBox")
        Me.DiscontinuedCheckBox.Name = "DiscontinuedCheckBox"
        Me.DiscontinuedCheckBox.UseVisualStyleBackColor = False
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProductsBindingNavigatorSaveItem, Me.ToolStripDropDownButton1, Me.ToolStripButton2, Me.ToolStripButtonEAN13})
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'ProductsBindingNavigatorSaveItem
        '
        Me.ProductsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ProductsBindingNavigatorSaveItem, "ProductsBindingNavigatorSaveItem")
        Me.ProductsBindingNavigatorSaveItem.Name = "ProductsBindingNavigatorSaveItem"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售价ToolStripMenuItem, Me.销售价ToolStripMenuItem1, Me.ToolStripSeparator2, Me.保质期ToolStripMenuItem, Me.默认税率ToolStripMenuItem, Me.不出发票商品替换ToolStripMenuItem, Me.ToolStripMenuItemFacYalb, Me.刷新ToolStripMenuItem, Me.ToolStripSeparator3, Me.强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        '销售价ToolStripMenuItem
        '
        Me.销售价ToolStripMenuItem.Name = "销售价ToolStripMenuItem"
        resources.ApplyResources(Me.销售价ToolStripMenuItem, "销售价ToolStripMenuItem")
        '
        '销售价ToolStripMenuItem1
        '
        Me.销售价ToolStripMenuItem1.Name = "销售价ToolStripMenuItem1"
        resources.ApplyResources(Me.销售价ToolStripMenuItem1, "销售价ToolStripMenuItem1")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '保质期ToolStripMenuItem
        '
        Me.保质期ToolStripMenuItem.Name = "保质期ToolStripMenuItem"
        resources.ApplyResources(Me.保质期ToolStripMenuItem, "保质期ToolStripMenuItem")
        '
        '默认税率ToolStripMenuItem
        '
        Me.默认税率ToolStripMenuItem.Name = "默认税率ToolStripMenuItem"
        resources.ApplyResources(Me.默认税率ToolStripMenuItem, "默认税率ToolStripMenuItem")
        '
        '不出发票商品替换ToolStripMenuItem
        '
        Me.不出发票商品替换ToolStripMenuItem.Name = "不出发票商品替换ToolStripMenuItem"
        resources.ApplyResources(Me.不出发票商品替换ToolStripMenuItem, "不出发票商品替换ToolStripMenuItem")
        '
        'ToolStripMenuItemFacYalb
        '
        Me.ToolStripMenuItemFacYalb.Name = "ToolStripMenuItemFacYalb"
        resources.ApplyResources(Me.ToolStripMenuItemFacYalb, "ToolStripMenuItemFacYalb")
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        resources.ApplyResources(Me.刷新ToolStripMenuItem, "刷新ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem
        '
        Me.强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem.Name = "强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem"
        resources.ApplyResources(Me.强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem, "强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButtonEAN13
        '
        Me.ToolStripButtonEAN13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonEAN13, "ToolStripButtonEAN13")
        Me.ToolStripButtonEAN13.Name = "ToolStripButtonEAN13"
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductID", True))
        Me.ProductIDTextBox.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.ProductIDTextBox, "ProductIDTextBox")
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.ReadOnly = True
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'TimerChk
        '
        Me.TimerChk.Interval = 1
        '
        'OpenFileDialogIMG
        '
        resources.ApplyResources(Me.OpenFileDialogIMG, "OpenFileDialogIMG")
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'OrderTOTALTableAdapter
        '
        Me.OrderTOTALTableAdapter.ClearBeforeFill = True
        '
        'PurchaseTOTALTableAdapter
        '
        Me.PurchaseTOTALTableAdapter.ClearBeforeFill = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'LabelTimeStampPicture
        '
        resources.ApplyResources(Me.LabelTimeStampPicture, "LabelTimeStampPicture")
        Me.LabelTimeStampPicture.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Picture", True))
        Me.LabelTimeStampPicture.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabelTimeStampPicture.Name = "LabelTimeStampPicture"
        '
        'D_PurchaseHistoryTableAdapter
        '
        Me.D_PurchaseHistoryTableAdapter.ClearBeforeFill = True
        '
        'D_OrdersHistoryTableAdapter
        '
        Me.D_OrdersHistoryTableAdapter.ClearBeforeFill = True
        '
        'LabeTimeStamp
        '
        resources.ApplyResources(Me.LabeTimeStamp, "LabeTimeStamp")
        Me.LabeTimeStamp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "timestamp", True))
        Me.LabeTimeStamp.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabeTimeStamp.Name = "LabeTimeStamp"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TextBox内部备注)
        Me.GroupBox1.Controls.Add(Label48)
        Me.GroupBox1.Controls.Add(Me.Button重新计算)
        Me.GroupBox1.Controls.Add(Label47)
        Me.GroupBox1.Controls.Add(Me.TextBoxOptionS2)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Label46)
        Me.GroupBox1.Controls.Add(Label28)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Label27)
        Me.GroupBox1.Controls.Add(Me.TextBoxOptionS1)
        Me.GroupBox1.Controls.Add(Label45)
        Me.GroupBox1.Controls.Add(Me.UnitPriceTextBox8)
        Me.GroupBox1.Controls.Add(Label31)
        Me.GroupBox1.Controls.Add(Me.UnitPriceTextBox7)
        Me.GroupBox1.Controls.Add(Label32)
        Me.GroupBox1.Controls.Add(Me.UnitPriceTextBox6)
        Me.GroupBox1.Controls.Add(Label33)
        Me.GroupBox1.Controls.Add(Me.UnitPriceTextBox5)
        Me.GroupBox1.Controls.Add(Label34)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TextBoxUnitPriceTaxExcluded)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBox内部备注
        '
        resources.ApplyResources(Me.TextBox内部备注, "TextBox内部备注")
        Me.TextBox内部备注.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng3Remark", True))
        Me.TextBox内部备注.Name = "TextBox内部备注"
        '
        'Button重新计算
        '
        resources.ApplyResources(Me.Button重新计算, "Button重新计算")
        Me.Button重新计算.Name = "Button重新计算"
        Me.Button重新计算.TabStop = False
        Me.Button重新计算.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "StorageLocation", True))
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng5Remark", True))
        Me.TextBox2.Name = "TextBox2"
        '
        'UnitPriceTextBox8
        '
        resources.ApplyResources(Me.UnitPriceTextBox8, "UnitPriceTextBox8")
        Me.UnitPriceTextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice8", True))
        Me.UnitPriceTextBox8.Name = "UnitPriceTextBox8"
        '
        'UnitPriceTextBox7
        '
        resources.ApplyResources(Me.UnitPriceTextBox7, "UnitPriceTextBox7")
        Me.UnitPriceTextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice7", True))
        Me.UnitPriceTextBox7.Name = "UnitPriceTextBox7"
        '
        'UnitPriceTextBox6
        '
        resources.ApplyResources(Me.UnitPriceTextBox6, "UnitPriceTextBox6")
        Me.UnitPriceTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice6", True))
        Me.UnitPriceTextBox6.Name = "UnitPriceTextBox6"
        '
        'UnitPriceTextBox5
        '
        resources.ApplyResources(Me.UnitPriceTextBox5, "UnitPriceTextBox5")
        Me.UnitPriceTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice5", True))
        Me.UnitPriceTextBox5.Name = "UnitPriceTextBox5"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxDiscountRatio)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Label35)
        Me.GroupBox2.Controls.Add(Label36)
        Me.GroupBox2.Controls.Add(Label37)
        Me.GroupBox2.Controls.Add(Label38)
        Me.GroupBox2.Controls.Add(Label39)
        Me.GroupBox2.Controls.Add(Label40)
        Me.GroupBox2.Controls.Add(Label41)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBoxDiscountRatio
        '
        resources.ApplyResources(Me.CheckBoxDiscountRatio, "CheckBoxDiscountRatio")
        Me.CheckBoxDiscountRatio.Name = "CheckBoxDiscountRatio"
        Me.CheckBoxDiscountRatio.UseVisualStyleBackColor = True
        '
        'NumericUpDown8
        '
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'NumericUpDown3
        '
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'TextBoxUnitPriceTaxExcluded
        '
        resources.ApplyResources(Me.TextBoxUnitPriceTaxExcluded, "TextBoxUnitPriceTaxExcluded")
        Me.TextBoxUnitPriceTaxExcluded.Name = "TextBoxUnitPriceTaxExcluded"
        '
        'TextBoxLeng2Remark
        '
        resources.ApplyResources(Me.TextBoxLeng2Remark, "TextBoxLeng2Remark")
        Me.TextBoxLeng2Remark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng2Remark", True))
        Me.TextBoxLeng2Remark.Name = "TextBoxLeng2Remark"
        '
        'Label44
        '
        resources.ApplyResources(Label44, "Label44")
        Label44.Name = "Label44"
        '
        'FormProductEditor20
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabeTimeStamp)
        Me.Controls.Add(Me.LabelTimeStampPicture)
        Me.Controls.Add(Me.DiscontinuedCheckBox)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(ProductIDLabel)
        Me.Controls.Add(Me.ProductIDTextBox)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.TabControlP)
        Me.Controls.Add(Me.RichTextBox1)
        Me.KeyPreview = True
        Me.Name = "FormProductEditor20"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlP.ResumeLayout(False)
        Me.TabPageNormal.ResumeLayout(False)
        Me.TabPageNormal.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAdvance.ResumeLayout(False)
        Me.TabPageAdvance.PerformLayout()
        CType(Me.D_OrdersHistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_OrdersHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_PurchaseHistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_PurchaseHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseTOTALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderTOTALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDownWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
