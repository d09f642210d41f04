Namespace tienda_Sql
Partial Class FormRemoteSync
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Add_Product_Before_CodeLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim PricePurchaseLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRemoteSync))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ToolStripButtonExport = New System.Windows.Forms.ToolStripButton()
        Me.PricePurchaseTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.RemoteStrsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDNS1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SQL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStripRemote = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.连接ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下载商品列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下载供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.同步ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteStrsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonTestConnect = New System.Windows.Forms.Button()
        Me.LabelRemoteIP = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxMsg = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierIDComboBox = New System.Windows.Forms.ComboBox()
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonLoad2 = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.LabelCategory = New System.Windows.Forms.Label()
        Me.CheckBoxP1toAndBP2toP1 = New System.Windows.Forms.CheckBox()
        Me.ButtonDownload = New System.Windows.Forms.Button()
        Me.LabelSupplier = New System.Windows.Forms.Label()
        Me.CheckBoxUpdateSuppliy = New System.Windows.Forms.CheckBox()
        Me.TextBoxName2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBoxNoInitRemotePhoto = New System.Windows.Forms.CheckBox()
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBoxRemote = New System.Windows.Forms.PictureBox()
        Me.TextBoxPID = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBoxNoSyncPhoto = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUpdateCategories = New System.Windows.Forms.CheckBox()
        Me.TextBoxQuantityPerUnit2 = New System.Windows.Forms.TextBox()
        Me.TextBoxQuantityPerUnit = New System.Windows.Forms.TextBox()
        Me.TextBoxStatus = New System.Windows.Forms.TextBox()
        Me.UnitPrice2TextBox = New System.Windows.Forms.TextBox()
        Me.RemoteStrsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.RemoteStrsTableAdapter()
        Me.TextBoxIVA = New System.Windows.Forms.TextBox()
        Me.CheckBoxrRemoteStockFiter = New System.Windows.Forms.CheckBox()
        Me.DtoTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOnlySyncCate = New System.Windows.Forms.CheckBox()
        Me.GroupBoxOptionSync = New System.Windows.Forms.GroupBox()
        Me.TextBoxFjson = New System.Windows.Forms.Label()
        Add_Product_Before_CodeLabel = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        PricePurchaseLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripRemote.SuspendLayout()
        CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRemote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOptionSync.SuspendLayout()
        Me.SuspendLayout()
        '
        'Add_Product_Before_CodeLabel
        '
        Add_Product_Before_CodeLabel.AutoSize = True
        Add_Product_Before_CodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Add_Product_Before_CodeLabel.Location = New System.Drawing.Point(378, 141)
        Add_Product_Before_CodeLabel.Name = "UnitPriceLabel"
        Add_Product_Before_CodeLabel.Size = New System.Drawing.Size(35, 12)
        Add_Product_Before_CodeLabel.TabIndex = 86
        Add_Product_Before_CodeLabel.Text = "价格:"
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        UnitPriceLabel.Location = New System.Drawing.Point(275, 141)
        UnitPriceLabel.Name = "PricePurchaseLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(47, 12)
        UnitPriceLabel.TabIndex = 87
        UnitPriceLabel.Text = "进货价:"
        '
        'PricePurchaseLabel
        '
        PricePurchaseLabel.AutoSize = True
        PricePurchaseLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PricePurchaseLabel.Location = New System.Drawing.Point(276, 90)
        PricePurchaseLabel.Name = "Label1"
        PricePurchaseLabel.Size = New System.Drawing.Size(47, 12)
        PricePurchaseLabel.TabIndex = 81
        PricePurchaseLabel.Text = "条形码:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(276, 117)
        Label1.Name = "ProductNameLabel"
        Label1.Size = New System.Drawing.Size(35, 12)
        Label1.TabIndex = 83
        Label1.Text = "名称:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ProductNameLabel.Location = New System.Drawing.Point(276, 63)
        ProductNameLabel.Name = "Label2"
        ProductNameLabel.Size = New System.Drawing.Size(35, 12)
        ProductNameLabel.TabIndex = 82
        ProductNameLabel.Text = "编号:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(15, 51)
        Label2.Name = "SupplierIDLabel"
        Label2.Size = New System.Drawing.Size(47, 12)
        Label2.TabIndex = 1028
        Label2.Text = "供应商:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(15, 75)
        Label3.Name = "CategoryIDLabel"
        Label3.Size = New System.Drawing.Size(35, 12)
        Label3.TabIndex = 1027
        Label3.Text = "类别:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(467, 144)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(29, 12)
        Label7.TabIndex = 1035
        Label7.Text = "价2:"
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
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(279, 32)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(279, 13)
        Me.ProgressBar1.TabIndex = 79
        Me.ProgressBar1.Visible = False
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        Me.UnitPriceTextBox.Enabled = False
        Me.UnitPriceTextBox.Location = New System.Drawing.Point(410, 140)
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.Size = New System.Drawing.Size(55, 21)
        Me.UnitPriceTextBox.TabIndex = 85
        Me.UnitPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripButtonExport
        '
        Me.ToolStripButtonExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonExport.Image = CType(resources.GetObject("ToolStripButtonExport.Image"), System.Drawing.Image)
        Me.ToolStripButtonExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExport.Name = "ToolStripButtonExport"
        Me.ToolStripButtonExport.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripButtonExport.Text = "同步到选定点"
        '
        'PricePurchaseTextBox
        '
        Me.PricePurchaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        Me.PricePurchaseTextBox.Enabled = False
        Me.PricePurchaseTextBox.Location = New System.Drawing.Point(317, 138)
        Me.PricePurchaseTextBox.Name = "PricePurchaseTextBox"
        Me.PricePurchaseTextBox.Size = New System.Drawing.Size(54, 21)
        Me.PricePurchaseTextBox.TabIndex = 84
        Me.PricePurchaseTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Enabled = False
        Me.ProductNameTextBox.Location = New System.Drawing.Point(317, 113)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(242, 21)
        Me.ProductNameTextBox.TabIndex = 80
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
        'PicturePictureBox
        '
        Me.PicturePictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
        Me.PicturePictureBox.Location = New System.Drawing.Point(277, 166)
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.Size = New System.Drawing.Size(281, 237)
        Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePictureBox.TabIndex = 78
        Me.PicturePictureBox.TabStop = False
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        Me.UserCodeTextBox.Enabled = False
        Me.UserCodeTextBox.Location = New System.Drawing.Point(317, 86)
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.Size = New System.Drawing.Size(242, 21)
        Me.UserCodeTextBox.TabIndex = 76
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        Me.BarCodeTextBox.Enabled = False
        Me.BarCodeTextBox.Location = New System.Drawing.Point(317, 60)
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.Size = New System.Drawing.Size(179, 21)
        Me.BarCodeTextBox.TabIndex = 75
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButtonExport, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton1})
        Me.ProductsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductsBindingNavigator.Size = New System.Drawing.Size(930, 25)
        Me.ProductsBindingNavigator.TabIndex = 74
        Me.ProductsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorCountItem.Text = "{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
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
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton2.Text = "新窗口"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton3.Text = "新窗口"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton1.Text = "新窗口"
        '
        'RemoteStrsDataGridView
        '
        Me.RemoteStrsDataGridView.AllowUserToAddRows = False
        Me.RemoteStrsDataGridView.AllowUserToDeleteRows = False
        Me.RemoteStrsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RemoteStrsDataGridView.AutoGenerateColumns = False
        Me.RemoteStrsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RemoteStrsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RemoteStrsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DDNS1, Me.SQL1, Me.Name1, Me.Column1, Me.Column2, Me.Column3})
        Me.RemoteStrsDataGridView.ContextMenuStrip = Me.ContextMenuStripRemote
        Me.RemoteStrsDataGridView.DataSource = Me.RemoteStrsBindingSource
        Me.RemoteStrsDataGridView.Location = New System.Drawing.Point(3, 90)
        Me.RemoteStrsDataGridView.Name = "RemoteStrsDataGridView"
        Me.RemoteStrsDataGridView.ReadOnly = True
        Me.RemoteStrsDataGridView.RowHeadersVisible = False
        Me.RemoteStrsDataGridView.RowTemplate.Height = 23
        Me.RemoteStrsDataGridView.Size = New System.Drawing.Size(268, 423)
        Me.RemoteStrsDataGridView.TabIndex = 93
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DDNS1
        '
        Me.DDNS1.DataPropertyName = "DDNS"
        Me.DDNS1.HeaderText = "DDNS"
        Me.DDNS1.Name = "DDNS1"
        Me.DDNS1.ReadOnly = True
        Me.DDNS1.Visible = False
        '
        'SQL1
        '
        Me.SQL1.DataPropertyName = "SQL"
        Me.SQL1.HeaderText = "SQL"
        Me.SQL1.Name = "SQL1"
        Me.SQL1.ReadOnly = True
        Me.SQL1.Visible = False
        '
        'Name1
        '
        Me.Name1.DataPropertyName = "Name"
        Me.Name1.FillWeight = 122.8426!
        Me.Name1.HeaderText = "远程名称"
        Me.Name1.Name = "Name1"
        Me.Name1.ReadOnly = True
        '
        'Column1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = "查看"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.FillWeight = 32.38579!
        Me.Column1.HeaderText = "下载"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = "同步"
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.FillWeight = 32.38579!
        Me.Column2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Column2.HeaderText = "同步"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = "导入"
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.FillWeight = 32.38579!
        Me.Column3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column3.HeaderText = "导入"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ContextMenuStripRemote
        '
        Me.ContextMenuStripRemote.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.连接ToolStripMenuItem, Me.下载商品列表ToolStripMenuItem, Me.下载供应商ToolStripMenuItem, Me.同步ToolStripMenuItem})
        Me.ContextMenuStripRemote.Name = "ContextMenuStripRemote"
        Me.ContextMenuStripRemote.Size = New System.Drawing.Size(149, 92)
        '
        '连接ToolStripMenuItem
        '
        Me.连接ToolStripMenuItem.Name = "连接ToolStripMenuItem"
        Me.连接ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.连接ToolStripMenuItem.Text = "连接"
        '
        '下载商品列表ToolStripMenuItem
        '
        Me.下载商品列表ToolStripMenuItem.Name = "下载商品列表ToolStripMenuItem"
        Me.下载商品列表ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.下载商品列表ToolStripMenuItem.Text = "下载商品列表"
        '
        '下载供应商ToolStripMenuItem
        '
        Me.下载供应商ToolStripMenuItem.Name = "下载供应商ToolStripMenuItem"
        Me.下载供应商ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.下载供应商ToolStripMenuItem.Text = "下载供应商"
        '
        '同步ToolStripMenuItem
        '
        Me.同步ToolStripMenuItem.Name = "同步ToolStripMenuItem"
        Me.同步ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.同步ToolStripMenuItem.Text = "同步"
        '
        'RemoteStrsBindingSource
        '
        Me.RemoteStrsBindingSource.DataMember = "RemoteStrs"
        Me.RemoteStrsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonTestConnect
        '
        Me.ButtonTestConnect.Location = New System.Drawing.Point(3, 32)
        Me.ButtonTestConnect.Name = "ButtonTestConnect"
        Me.ButtonTestConnect.Size = New System.Drawing.Size(169, 24)
        Me.ButtonTestConnect.TabIndex = 94
        Me.ButtonTestConnect.Text = "选下载的数据上传到选定点"
        Me.ButtonTestConnect.UseVisualStyleBackColor = True
        '
        'LabelRemoteIP
        '
        Me.LabelRemoteIP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRemoteIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRemoteIP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRemoteIP.Location = New System.Drawing.Point(65, 516)
        Me.LabelRemoteIP.Name = "LabelRemoteIP"
        Me.LabelRemoteIP.Size = New System.Drawing.Size(197, 21)
        Me.LabelRemoteIP.TabIndex = 212
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 517)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "远端号码"
        '
        'TextBoxMsg
        '
        Me.TextBoxMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMsg.BackColor = System.Drawing.Color.Black
        Me.TextBoxMsg.ForeColor = System.Drawing.Color.LawnGreen
        Me.TextBoxMsg.Location = New System.Drawing.Point(566, 132)
        Me.TextBoxMsg.Multiline = True
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        Me.TextBoxMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMsg.Size = New System.Drawing.Size(364, 271)
        Me.TextBoxMsg.TabIndex = 213
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Location = New System.Drawing.Point(566, 31)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(363, 102)
        Me.TextBox1.TabIndex = 214
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SupplierIDComboBox
        '
        Me.SupplierIDComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupplierIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SupplierIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SupplierIDComboBox.DataSource = Me.SuppliersBindingSource
        Me.SupplierIDComboBox.DisplayMember = "CompanyName"
        Me.SupplierIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierIDComboBox.FormattingEnabled = True
        Me.SupplierIDComboBox.Location = New System.Drawing.Point(96, 47)
        Me.SupplierIDComboBox.Name = "SupplierIDComboBox"
        Me.SupplierIDComboBox.Size = New System.Drawing.Size(147, 20)
        Me.SupplierIDComboBox.TabIndex = 1029
        Me.SupplierIDComboBox.ValueMember = "SupplierID"
        '
        'CategoryIDComboBox
        '
        Me.CategoryIDComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CategoryIDComboBox.DataSource = Me.CategoriesBindingSource
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
        Me.CategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryIDComboBox.FormattingEnabled = True
        Me.CategoryIDComboBox.Location = New System.Drawing.Point(96, 70)
        Me.CategoryIDComboBox.Name = "CategoryIDComboBox"
        Me.CategoryIDComboBox.Size = New System.Drawing.Size(147, 20)
        Me.CategoryIDComboBox.TabIndex = 1026
        Me.CategoryIDComboBox.ValueMember = "CategoryID"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(96, 93)
        Me.DateTimePicker1.MinDate = New Date(1999, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker1.TabIndex = 1030
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 1031
        Me.Label4.Text = "更新日期"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonLoad2)
        Me.GroupBox1.Controls.Add(Me.ButtonLoad)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxFind)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.CategoryIDComboBox)
        Me.GroupBox1.Controls.Add(Me.SupplierIDComboBox)
        Me.GroupBox1.Controls.Add(Me.LabelCategory)
        Me.GroupBox1.Location = New System.Drawing.Point(279, 408)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(278, 130)
        Me.GroupBox1.TabIndex = 1032
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "筛选"
        '
        'ButtonLoad2
        '
        Me.ButtonLoad2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonLoad2.Image = My.Resources.Resources.action_tblimport
        Me.ButtonLoad2.Location = New System.Drawing.Point(239, 68)
        Me.ButtonLoad2.Name = "ButtonLoad2"
        Me.ButtonLoad2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonLoad2.TabIndex = 1035
        Me.ButtonLoad2.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonLoad.Image = My.Resources.Resources.action_tblimport
        Me.ButtonLoad.Location = New System.Drawing.Point(239, 45)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(23, 23)
        Me.ButtonLoad.TabIndex = 1034
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(15, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 12)
        Me.Label6.TabIndex = 1033
        Me.Label6.Text = "名称或号码"
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFind.Location = New System.Drawing.Point(96, 23)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(147, 21)
        Me.TextBoxFind.TabIndex = 1032
        '
        'LabelCategory
        '
        Me.LabelCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCategory.AutoSize = True
        Me.LabelCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName5", True))
        Me.LabelCategory.Location = New System.Drawing.Point(51, -3)
        Me.LabelCategory.Name = "LabelCategory"
        Me.LabelCategory.Size = New System.Drawing.Size(83, 12)
        Me.LabelCategory.TabIndex = 1046
        Me.LabelCategory.Text = "LabelCategory"
        '
        'CheckBoxP1toAndBP2toP1
        '
        Me.CheckBoxP1toAndBP2toP1.AutoSize = True
        Me.CheckBoxP1toAndBP2toP1.Checked = My.MySettings.Default.OrdersSyncPriceChange
        Me.CheckBoxP1toAndBP2toP1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersSyncPriceChange", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxP1toAndBP2toP1.Location = New System.Drawing.Point(6, 15)
        Me.CheckBoxP1toAndBP2toP1.Name = "CheckBoxP1toAndBP2toP1"
        Me.CheckBoxP1toAndBP2toP1.Size = New System.Drawing.Size(276, 16)
        Me.CheckBoxP1toAndBP2toP1.TabIndex = 1033
        Me.CheckBoxP1toAndBP2toP1.Text = "同步时：价格1作为进货价。价格2作为销售价。"
        Me.CheckBoxP1toAndBP2toP1.UseVisualStyleBackColor = True
        '
        'ButtonDownload
        '
        Me.ButtonDownload.Location = New System.Drawing.Point(180, 483)
        Me.ButtonDownload.Name = "ButtonDownload"
        Me.ButtonDownload.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDownload.TabIndex = 1036
        Me.ButtonDownload.Text = "连接"
        Me.ButtonDownload.UseVisualStyleBackColor = True
        Me.ButtonDownload.Visible = False
        '
        'LabelSupplier
        '
        Me.LabelSupplier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSupplier.AutoSize = True
        Me.LabelSupplier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
        Me.LabelSupplier.Location = New System.Drawing.Point(474, 405)
        Me.LabelSupplier.Name = "LabelSupplier"
        Me.LabelSupplier.Size = New System.Drawing.Size(83, 12)
        Me.LabelSupplier.TabIndex = 1037
        Me.LabelSupplier.Text = "LabelSupplier"
        '
        'CheckBoxUpdateSuppliy
        '
        Me.CheckBoxUpdateSuppliy.AutoSize = True
        Me.CheckBoxUpdateSuppliy.Checked = My.MySettings.Default.RemoteSyncSupplier
        Me.CheckBoxUpdateSuppliy.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSyncSupplier", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUpdateSuppliy.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxUpdateSuppliy.Location = New System.Drawing.Point(6, 31)
        Me.CheckBoxUpdateSuppliy.Name = "CheckBoxUpdateSuppliy"
        Me.CheckBoxUpdateSuppliy.Size = New System.Drawing.Size(198, 16)
        Me.CheckBoxUpdateSuppliy.TabIndex = 1038
        Me.CheckBoxUpdateSuppliy.Text = "远程同步更新供应商/不同步备注"
        Me.CheckBoxUpdateSuppliy.UseVisualStyleBackColor = True
        '
        'TextBoxName2
        '
        Me.TextBoxName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName2", True))
        Me.TextBoxName2.Enabled = False
        Me.TextBoxName2.Location = New System.Drawing.Point(296, 263)
        Me.TextBoxName2.Name = "TextBoxName2"
        Me.TextBoxName2.Size = New System.Drawing.Size(242, 21)
        Me.TextBoxName2.TabIndex = 1039
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 24)
        Me.Button1.TabIndex = 1040
        Me.Button1.Text = "将下载的数据导入到本地"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBoxNoInitRemotePhoto
        '
        Me.CheckBoxNoInitRemotePhoto.AutoSize = True
        Me.CheckBoxNoInitRemotePhoto.Checked = My.MySettings.Default.RemoteSyncNoPic
        Me.CheckBoxNoInitRemotePhoto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSyncNoPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNoInitRemotePhoto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxNoInitRemotePhoto.Location = New System.Drawing.Point(6, 47)
        Me.CheckBoxNoInitRemotePhoto.Name = "CheckBoxNoInitRemotePhoto"
        Me.CheckBoxNoInitRemotePhoto.Size = New System.Drawing.Size(204, 16)
        Me.CheckBoxNoInitRemotePhoto.TabIndex = 1041
        Me.CheckBoxNoInitRemotePhoto.Text = "不预先下载图片。存入时才读取。"
        Me.CheckBoxNoInitRemotePhoto.UseVisualStyleBackColor = True
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PictureBoxRemote
        '
        Me.PictureBoxRemote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxRemote.BackColor = System.Drawing.Color.White
        Me.PictureBoxRemote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxRemote.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PictureBoxRemote.Location = New System.Drawing.Point(277, 165)
        Me.PictureBoxRemote.Name = "PictureBoxRemote"
        Me.PictureBoxRemote.Size = New System.Drawing.Size(280, 237)
        Me.PictureBoxRemote.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRemote.TabIndex = 1042
        Me.PictureBoxRemote.TabStop = False
        Me.PictureBoxRemote.Visible = False
        '
        'TextBoxPID
        '
        Me.TextBoxPID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductID", True))
        Me.TextBoxPID.Enabled = False
        Me.TextBoxPID.Location = New System.Drawing.Point(375, 185)
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxPID.TabIndex = 1043
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CheckBoxNoSyncPhoto
        '
        Me.CheckBoxNoSyncPhoto.AutoSize = True
        Me.CheckBoxNoSyncPhoto.Checked = My.MySettings.Default.RemoteNOSyncPic
        Me.CheckBoxNoSyncPhoto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteNOSyncPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNoSyncPhoto.Location = New System.Drawing.Point(6, 63)
        Me.CheckBoxNoSyncPhoto.Name = "CheckBoxNoSyncPhoto"
        Me.CheckBoxNoSyncPhoto.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxNoSyncPhoto.TabIndex = 1044
        Me.CheckBoxNoSyncPhoto.Text = "不同步图片"
        Me.CheckBoxNoSyncPhoto.UseVisualStyleBackColor = True
        '
        'CheckBoxUpdateCategories
        '
        Me.CheckBoxUpdateCategories.AccessibleDescription = "Categories"
        Me.CheckBoxUpdateCategories.AutoSize = True
        Me.CheckBoxUpdateCategories.Checked = My.MySettings.Default.RemoteSyncCategories
        Me.CheckBoxUpdateCategories.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSyncCategories", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUpdateCategories.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxUpdateCategories.Location = New System.Drawing.Point(234, 31)
        Me.CheckBoxUpdateCategories.Name = "CheckBoxUpdateCategories"
        Me.CheckBoxUpdateCategories.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxUpdateCategories.TabIndex = 1045
        Me.CheckBoxUpdateCategories.Text = "远程同步更新类别"
        Me.CheckBoxUpdateCategories.UseVisualStyleBackColor = True
        '
        'TextBoxQuantityPerUnit2
        '
        Me.TextBoxQuantityPerUnit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxQuantityPerUnit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBoxQuantityPerUnit2.Enabled = False
        Me.TextBoxQuantityPerUnit2.Location = New System.Drawing.Point(730, 272)
        Me.TextBoxQuantityPerUnit2.Name = "TextBoxQuantityPerUnit2"
        Me.TextBoxQuantityPerUnit2.Size = New System.Drawing.Size(63, 21)
        Me.TextBoxQuantityPerUnit2.TabIndex = 1048
        Me.TextBoxQuantityPerUnit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxQuantityPerUnit
        '
        Me.TextBoxQuantityPerUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxQuantityPerUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        Me.TextBoxQuantityPerUnit.Enabled = False
        Me.TextBoxQuantityPerUnit.Location = New System.Drawing.Point(646, 272)
        Me.TextBoxQuantityPerUnit.Name = "TextBoxQuantityPerUnit"
        Me.TextBoxQuantityPerUnit.Size = New System.Drawing.Size(55, 21)
        Me.TextBoxQuantityPerUnit.TabIndex = 1047
        Me.TextBoxQuantityPerUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "MarketingNO", True))
        Me.TextBoxStatus.Enabled = False
        Me.TextBoxStatus.Location = New System.Drawing.Point(413, 263)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxStatus.TabIndex = 1087
        '
        'UnitPrice2TextBox
        '
        Me.UnitPrice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
        Me.UnitPrice2TextBox.Enabled = False
        Me.UnitPrice2TextBox.Location = New System.Drawing.Point(494, 140)
        Me.UnitPrice2TextBox.Name = "UnitPrice2TextBox"
        Me.UnitPrice2TextBox.Size = New System.Drawing.Size(63, 21)
        Me.UnitPrice2TextBox.TabIndex = 1088
        Me.UnitPrice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteStrsTableAdapter
        '
        Me.RemoteStrsTableAdapter.ClearBeforeFill = True
        '
        'TextBoxIVA
        '
        Me.TextBoxIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxIVA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Tax", True))
        Me.TextBoxIVA.Enabled = False
        Me.TextBoxIVA.Location = New System.Drawing.Point(569, 63)
        Me.TextBoxIVA.Name = "TextBoxIVA"
        Me.TextBoxIVA.Size = New System.Drawing.Size(117, 21)
        Me.TextBoxIVA.TabIndex = 1091
        '
        'CheckBoxrRemoteStockFiter
        '
        Me.CheckBoxrRemoteStockFiter.AutoSize = True
        Me.CheckBoxrRemoteStockFiter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxrRemoteStockFiter.Location = New System.Drawing.Point(234, 63)
        Me.CheckBoxrRemoteStockFiter.Name = "CheckBoxrRemoteStockFiter"
        Me.CheckBoxrRemoteStockFiter.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxrRemoteStockFiter.TabIndex = 1092
        Me.CheckBoxrRemoteStockFiter.Text = "库存过滤"
        Me.CheckBoxrRemoteStockFiter.UseVisualStyleBackColor = True
        '
        'DtoTextBox
        '
        Me.DtoTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DtoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Discount", True))
        Me.DtoTextBox.Enabled = False
        Me.DtoTextBox.Location = New System.Drawing.Point(509, 60)
        Me.DtoTextBox.Name = "DtoTextBox"
        Me.DtoTextBox.Size = New System.Drawing.Size(50, 21)
        Me.DtoTextBox.TabIndex = 1093
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleDescription = "Categories"
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = My.MySettings.Default.RemoteSyncDto
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSyncDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(234, 47)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox10.TabIndex = 1094
        Me.CheckBox10.Text = "更新折扣"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBoxOnlySyncCate
        '
        Me.CheckBoxOnlySyncCate.AutoSize = True
        Me.CheckBoxOnlySyncCate.Location = New System.Drawing.Point(566, 497)
        Me.CheckBoxOnlySyncCate.Name = "CheckBoxOnlySyncCate"
        Me.CheckBoxOnlySyncCate.Size = New System.Drawing.Size(108, 16)
        Me.CheckBoxOnlySyncCate.TabIndex = 1095
        Me.CheckBoxOnlySyncCate.Text = "仅同步商品类别"
        Me.CheckBoxOnlySyncCate.UseVisualStyleBackColor = True
        '
        'GroupBoxOptionSync
        '
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxUpdateSuppliy)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxP1toAndBP2toP1)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxNoInitRemotePhoto)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBox10)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxNoSyncPhoto)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxUpdateCategories)
        Me.GroupBoxOptionSync.Controls.Add(Me.CheckBoxrRemoteStockFiter)
        Me.GroupBoxOptionSync.Location = New System.Drawing.Point(563, 408)
        Me.GroupBoxOptionSync.Name = "GroupBoxOptionSync"
        Me.GroupBoxOptionSync.Size = New System.Drawing.Size(354, 83)
        Me.GroupBoxOptionSync.TabIndex = 1096
        Me.GroupBoxOptionSync.TabStop = False
        Me.GroupBoxOptionSync.Text = "选项"
        '
        'TextBoxFjson
        '
        Me.TextBoxFjson.AutoSize = True
        Me.TextBoxFjson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "fjson", True))
        Me.TextBoxFjson.Location = New System.Drawing.Point(282, 171)
        Me.TextBoxFjson.Name = "TextBoxFjson"
        Me.TextBoxFjson.Size = New System.Drawing.Size(41, 12)
        Me.TextBoxFjson.TabIndex = 1097
        Me.TextBoxFjson.Text = "Label3"
        '
        'FormRemoteSync
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 546)
        Me.Controls.Add(Me.TextBoxFjson)
        Me.Controls.Add(Me.GroupBoxOptionSync)
        Me.Controls.Add(Me.CheckBoxOnlySyncCate)
        Me.Controls.Add(Me.DtoTextBox)
        Me.Controls.Add(Me.UnitPrice2TextBox)
        Me.Controls.Add(Me.TextBoxMsg)
        Me.Controls.Add(Me.TextBoxQuantityPerUnit2)
        Me.Controls.Add(Me.TextBoxQuantityPerUnit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.PictureBoxRemote)
        Me.Controls.Add(Me.LabelSupplier)
        Me.Controls.Add(Me.ButtonDownload)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelRemoteIP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RemoteStrsDataGridView)
        Me.Controls.Add(Me.ButtonTestConnect)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.UnitPriceTextBox)
        Me.Controls.Add(Me.PricePurchaseTextBox)
        Me.Controls.Add(Me.ProductNameTextBox)
        Me.Controls.Add(Me.UserCodeTextBox)
        Me.Controls.Add(Me.BarCodeTextBox)
        Me.Controls.Add(Add_Product_Before_CodeLabel)
        Me.Controls.Add(UnitPriceLabel)
        Me.Controls.Add(PricePurchaseLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(ProductNameLabel)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.TextBoxName2)
        Me.Controls.Add(Me.TextBoxPID)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.TextBoxIVA)
        Me.Name = "FormRemoteSync"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "远程同步商品信息"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripRemote.ResumeLayout(False)
        CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRemote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOptionSync.ResumeLayout(False)
        Me.GroupBoxOptionSync.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
