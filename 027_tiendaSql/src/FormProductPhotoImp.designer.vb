Namespace tienda_Sql
Partial Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductPhotoImp))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsRemoteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonScanLocalFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonScanLocalFileAndDB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.升级图片时间戳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询同步图片表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.上传FTP文件夹数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出数据文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上传数据文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MD5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.压缩数据文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试DBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.点货数据时间戳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.服务器图像MD5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下载服务器图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FTP设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.批量缩小图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsRemoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QUserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QBarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QUnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDBPic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPIC = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnSync = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.察看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarCodeLabel1 = New System.Windows.Forms.Label()
        Me.UserCodeLabel1 = New System.Windows.Forms.Label()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Products11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.UnitPriceLabel1 = New System.Windows.Forms.Label()
        Me.ButtonIMP = New System.Windows.Forms.Button()
        Me.CheckBoxDoEvent = New System.Windows.Forms.CheckBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSplit = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDebug = New System.Windows.Forms.CheckBox()
        Me.CheckBoxrRemoteStockFiter = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFiterBarcode = New System.Windows.Forms.CheckBox()
        Me.ButtonSync = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSkipDbexitpic = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerRefreshUpload = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStartUpload = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimerRepeat = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelPsize = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.临时文件夹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxDianHuoPublicShow = New System.Windows.Forms.CheckBox()
        Me.RadioButtonDianHuoPublicShowFamily = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDianHuoPublicShowStatus = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.TextBoxAbout = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxYunS01 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunS0 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunS = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxYunA2 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA11 = New System.Windows.Forms.TextBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.TextBoxYunA21 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA31 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA1 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA3 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA01 = New System.Windows.Forms.TextBox()
        Me.TextBoxYunA0 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSyncClientLastOrder = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStock2StatusNormal = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOutOfStock2Status = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZIP = New System.Windows.Forms.CheckBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox()
        Me.CheckBoxSyncStatus = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSyncPrice0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSyncOutOfStock = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSyncPrice2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxsyncNoPhoto = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownSyncPollInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxIndexNewCount = New System.Windows.Forms.TextBox()
        Me.CheckBoxVerticalIndustry = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DianHuoJxEmpSetPW = New System.Windows.Forms.TextBox()
        Me.ButtonPic2DB = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ButtonUploadIPadBG = New System.Windows.Forms.Button()
        Me.ButtonSetIPadBG = New System.Windows.Forms.Button()
        Me.PictureBoxBGiPad = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtonUploadIPhoneBG = New System.Windows.Forms.Button()
        Me.ButtonSetIPhoneBG = New System.Windows.Forms.Button()
        Me.PictureBoxBG = New System.Windows.Forms.PictureBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ButtonLoadFromLocalPIC = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.LinkAD = New System.Windows.Forms.LinkLabel()
        Me.Link11 = New System.Windows.Forms.LinkLabel()
        Me.Link12 = New System.Windows.Forms.LinkLabel()
        Me.Link36 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs6 = New System.Windows.Forms.PictureBox()
        Me.Link13 = New System.Windows.Forms.LinkLabel()
        Me.Link35 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs5 = New System.Windows.Forms.PictureBox()
        Me.Link14 = New System.Windows.Forms.LinkLabel()
        Me.Link30 = New System.Windows.Forms.LinkLabel()
        Me.Link10 = New System.Windows.Forms.LinkLabel()
        Me.Link34 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs4 = New System.Windows.Forms.PictureBox()
        Me.Link21 = New System.Windows.Forms.LinkLabel()
        Me.Link33 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs3 = New System.Windows.Forms.PictureBox()
        Me.Link22 = New System.Windows.Forms.LinkLabel()
        Me.Link32 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs2 = New System.Windows.Forms.PictureBox()
        Me.Link23 = New System.Windows.Forms.LinkLabel()
        Me.Link31 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxs1 = New System.Windows.Forms.PictureBox()
        Me.Link24 = New System.Windows.Forms.LinkLabel()
        Me.Link28 = New System.Windows.Forms.LinkLabel()
        Me.Link20 = New System.Windows.Forms.LinkLabel()
        Me.Link27 = New System.Windows.Forms.LinkLabel()
        Me.Link25 = New System.Windows.Forms.LinkLabel()
        Me.Link26 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxAD = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOf1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOf2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOf3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOf4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh8 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxh6 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.HomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.ButtonUploadwithDBPic = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.Products11TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products11TableAdapter()
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.HomeTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.homeTableAdapter()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.ProductsRemoteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsRemoteBindingNavigator.SuspendLayout()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSyncPollInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBoxBGiPad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOf3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOf4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxh6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductsRemoteBindingNavigator
        '
        Me.ProductsRemoteBindingNavigator.AddNewItem = Nothing
        Me.ProductsRemoteBindingNavigator.BindingSource = Me.ProductsRemoteBindingSource
        Me.ProductsRemoteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsRemoteBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsRemoteBindingNavigator.DeleteItem = Nothing
        Me.ProductsRemoteBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ProductsRemoteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButtonScanLocalFile, Me.ToolStripButtonScanLocalFileAndDB, Me.ToolStripButton1, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator1, Me.ToolStripButton8, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripButton7})
        Me.ProductsRemoteBindingNavigator.Location = New System.Drawing.Point(1, 4)
        Me.ProductsRemoteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsRemoteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsRemoteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsRemoteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsRemoteBindingNavigator.Name = "ProductsRemoteBindingNavigator"
        Me.ProductsRemoteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductsRemoteBindingNavigator.Size = New System.Drawing.Size(808, 25)
        Me.ProductsRemoteBindingNavigator.TabIndex = 0
        Me.ProductsRemoteBindingNavigator.Text = "BindingNavigator1"
        '
        'ProductsRemoteBindingSource
        '
        Me.ProductsRemoteBindingSource.DataMember = "ProductsRemote"
        Me.ProductsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripButtonScanLocalFile
        '
        Me.ToolStripButtonScanLocalFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonScanLocalFile.Image = CType(resources.GetObject("ToolStripButtonScanLocalFile.Image"), System.Drawing.Image)
        Me.ToolStripButtonScanLocalFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonScanLocalFile.Name = "ToolStripButtonScanLocalFile"
        Me.ToolStripButtonScanLocalFile.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripButtonScanLocalFile.Text = "扫描本地文件"
        '
        'ToolStripButtonScanLocalFileAndDB
        '
        Me.ToolStripButtonScanLocalFileAndDB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonScanLocalFileAndDB.Image = CType(resources.GetObject("ToolStripButtonScanLocalFileAndDB.Image"), System.Drawing.Image)
        Me.ToolStripButtonScanLocalFileAndDB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonScanLocalFileAndDB.Name = "ToolStripButtonScanLocalFileAndDB"
        Me.ToolStripButtonScanLocalFileAndDB.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButtonScanLocalFileAndDB.Text = "扫描本地/数据库"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton1.Text = "旧版"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton5.Text = "商品资料"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripButton6.Text = "使用本地图片导入商品资料"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton8.Text = "全部"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton3.Text = "有图片"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton4.Text = "无图片"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.升级图片时间戳ToolStripMenuItem, Me.查询同步图片表ToolStripMenuItem, Me.ToolStripSeparator2, Me.上传FTP文件夹数据ToolStripMenuItem, Me.导出数据文件ToolStripMenuItem, Me.上传数据文件ToolStripMenuItem, Me.MD5ToolStripMenuItem, Me.压缩数据文件ToolStripMenuItem, Me.测试DBToolStripMenuItem, Me.点货数据时间戳ToolStripMenuItem, Me.ToolStripSeparator3, Me.服务器图像MD5ToolStripMenuItem, Me.下载服务器图片ToolStripMenuItem, Me.FTP设置ToolStripMenuItem, Me.ToolStripSeparator4, Me.批量缩小图片ToolStripMenuItem})
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripButton7.Text = "..."
        '
        '升级图片时间戳ToolStripMenuItem
        '
        Me.升级图片时间戳ToolStripMenuItem.Name = "升级图片时间戳ToolStripMenuItem"
        Me.升级图片时间戳ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.升级图片时间戳ToolStripMenuItem.Text = "升级图片时间戳"
        '
        '查询同步图片表ToolStripMenuItem
        '
        Me.查询同步图片表ToolStripMenuItem.Name = "查询同步图片表ToolStripMenuItem"
        Me.查询同步图片表ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.查询同步图片表ToolStripMenuItem.Text = "查询同步图片表"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(196, 6)
        '
        '上传FTP文件夹数据ToolStripMenuItem
        '
        Me.上传FTP文件夹数据ToolStripMenuItem.Name = "上传FTP文件夹数据ToolStripMenuItem"
        Me.上传FTP文件夹数据ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.上传FTP文件夹数据ToolStripMenuItem.Text = "上传FTP文件夹jpg数据"
        '
        '导出数据文件ToolStripMenuItem
        '
        Me.导出数据文件ToolStripMenuItem.Name = "导出数据文件ToolStripMenuItem"
        Me.导出数据文件ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.导出数据文件ToolStripMenuItem.Text = "导出数据文件"
        '
        '上传数据文件ToolStripMenuItem
        '
        Me.上传数据文件ToolStripMenuItem.Name = "上传数据文件ToolStripMenuItem"
        Me.上传数据文件ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.上传数据文件ToolStripMenuItem.Text = "上传数据文件"
        '
        'MD5ToolStripMenuItem
        '
        Me.MD5ToolStripMenuItem.Name = "MD5ToolStripMenuItem"
        Me.MD5ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MD5ToolStripMenuItem.Text = "MD5"
        '
        '压缩数据文件ToolStripMenuItem
        '
        Me.压缩数据文件ToolStripMenuItem.Name = "压缩数据文件ToolStripMenuItem"
        Me.压缩数据文件ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.压缩数据文件ToolStripMenuItem.Text = "压缩数据文件"
        '
        '测试DBToolStripMenuItem
        '
        Me.测试DBToolStripMenuItem.Name = "测试DBToolStripMenuItem"
        Me.测试DBToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.测试DBToolStripMenuItem.Text = "测试DB"
        Me.测试DBToolStripMenuItem.Visible = False
        '
        '点货数据时间戳ToolStripMenuItem
        '
        Me.点货数据时间戳ToolStripMenuItem.Name = "点货数据时间戳ToolStripMenuItem"
        Me.点货数据时间戳ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.点货数据时间戳ToolStripMenuItem.Text = "点货数据时间戳"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        '服务器图像MD5ToolStripMenuItem
        '
        Me.服务器图像MD5ToolStripMenuItem.Name = "服务器图像MD5ToolStripMenuItem"
        Me.服务器图像MD5ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.服务器图像MD5ToolStripMenuItem.Text = "服务器图像MD5"
        '
        '下载服务器图片ToolStripMenuItem
        '
        Me.下载服务器图片ToolStripMenuItem.Name = "下载服务器图片ToolStripMenuItem"
        Me.下载服务器图片ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.下载服务器图片ToolStripMenuItem.Text = "下载服务器图片"
        '
        'FTP设置ToolStripMenuItem
        '
        Me.FTP设置ToolStripMenuItem.Name = "FTP设置ToolStripMenuItem"
        Me.FTP设置ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FTP设置ToolStripMenuItem.Text = "FTP设置"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(196, 6)
        '
        '批量缩小图片ToolStripMenuItem
        '
        Me.批量缩小图片ToolStripMenuItem.Name = "批量缩小图片ToolStripMenuItem"
        Me.批量缩小图片ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.批量缩小图片ToolStripMenuItem.Text = "批量缩小图片"
        '
        'ProductsRemoteDataGridView
        '
        Me.ProductsRemoteDataGridView.AllowUserToAddRows = False
        Me.ProductsRemoteDataGridView.AllowUserToDeleteRows = False
        Me.ProductsRemoteDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsRemoteDataGridView.AutoGenerateColumns = False
        Me.ProductsRemoteDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsRemoteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsRemoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID1, Me.QUserCode, Me.QBarCode, Me.QProductName, Me.QUnitPrice, Me.Column1, Me.ColumnDBPic, Me.ColumnPIC, Me.ColumnSync})
        Me.ProductsRemoteDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ProductsRemoteDataGridView.DataSource = Me.ProductsRemoteBindingSource
        Me.ProductsRemoteDataGridView.Location = New System.Drawing.Point(15, 38)
        Me.ProductsRemoteDataGridView.Name = "ProductsRemoteDataGridView"
        Me.ProductsRemoteDataGridView.ReadOnly = True
        Me.ProductsRemoteDataGridView.RowHeadersWidth = 10
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.ProductsRemoteDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ProductsRemoteDataGridView.RowTemplate.Height = 23
        Me.ProductsRemoteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsRemoteDataGridView.Size = New System.Drawing.Size(834, 541)
        Me.ProductsRemoteDataGridView.TabIndex = 1
        '
        'ProductID1
        '
        Me.ProductID1.DataPropertyName = "ProductID"
        Me.ProductID1.HeaderText = "ProductID"
        Me.ProductID1.Name = "ProductID1"
        Me.ProductID1.ReadOnly = True
        Me.ProductID1.Visible = False
        '
        'QUserCode
        '
        Me.QUserCode.DataPropertyName = "UserCode"
        Me.QUserCode.HeaderText = "用户编号"
        Me.QUserCode.Name = "QUserCode"
        Me.QUserCode.ReadOnly = True
        '
        'QBarCode
        '
        Me.QBarCode.DataPropertyName = "BarCode"
        Me.QBarCode.HeaderText = "条码"
        Me.QBarCode.Name = "QBarCode"
        Me.QBarCode.ReadOnly = True
        '
        'QProductName
        '
        Me.QProductName.DataPropertyName = "ProductName"
        Me.QProductName.FillWeight = 180.0!
        Me.QProductName.HeaderText = "商品名"
        Me.QProductName.Name = "QProductName"
        Me.QProductName.ReadOnly = True
        '
        'QUnitPrice
        '
        Me.QUnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle6.Format = "N2"
        Me.QUnitPrice.DefaultCellStyle = DataGridViewCellStyle6
        Me.QUnitPrice.FillWeight = 60.0!
        Me.QUnitPrice.HeaderText = "售价"
        Me.QUnitPrice.Name = "QUnitPrice"
        Me.QUnitPrice.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.FillWeight = 150.0!
        Me.Column1.HeaderText = "本地图像"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'ColumnDBPic
        '
        Me.ColumnDBPic.FillWeight = 60.0!
        Me.ColumnDBPic.HeaderText = "数据库"
        Me.ColumnDBPic.Name = "ColumnDBPic"
        Me.ColumnDBPic.ReadOnly = True
        '
        'ColumnPIC
        '
        Me.ColumnPIC.FillWeight = 150.0!
        Me.ColumnPIC.HeaderText = "数据库图像"
        Me.ColumnPIC.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnPIC.Name = "ColumnPIC"
        Me.ColumnPIC.ReadOnly = True
        Me.ColumnPIC.Visible = False
        '
        'ColumnSync
        '
        Me.ColumnSync.HeaderText = "同步"
        Me.ColumnSync.Name = "ColumnSync"
        Me.ColumnSync.ReadOnly = True
        Me.ColumnSync.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.察看详细资料ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 26)
        '
        '察看详细资料ToolStripMenuItem
        '
        Me.察看详细资料ToolStripMenuItem.Name = "察看详细资料ToolStripMenuItem"
        Me.察看详细资料ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.察看详细资料ToolStripMenuItem.Text = "编辑商品"
        '
        'BarCodeLabel1
        '
        Me.BarCodeLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "BarCode", True))
        Me.BarCodeLabel1.Location = New System.Drawing.Point(12, 40)
        Me.BarCodeLabel1.Name = "BarCodeLabel1"
        Me.BarCodeLabel1.Size = New System.Drawing.Size(100, 23)
        Me.BarCodeLabel1.TabIndex = 3
        Me.BarCodeLabel1.Text = "Label1"
        '
        'UserCodeLabel1
        '
        Me.UserCodeLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UserCode", True))
        Me.UserCodeLabel1.Location = New System.Drawing.Point(22, 63)
        Me.UserCodeLabel1.Name = "UserCodeLabel1"
        Me.UserCodeLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UserCodeLabel1.TabIndex = 5
        Me.UserCodeLabel1.Text = "Label1"
        '
        'PicturePictureBox
        '
        Me.PicturePictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicturePictureBox.Location = New System.Drawing.Point(6, 17)
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.Size = New System.Drawing.Size(188, 177)
        Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePictureBox.TabIndex = 9
        Me.PicturePictureBox.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(22, 239)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox2.TabIndex = 1087
        Me.CheckBox2.Text = "skip"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products11BindingSource, "Image", True))
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 170)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1090
        Me.PictureBox1.TabStop = False
        '
        'Products11BindingSource
        '
        Me.Products11BindingSource.DataMember = "Products11"
        Me.Products11BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonExp
        '
        Me.ButtonExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExp.Location = New System.Drawing.Point(31, 151)
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.Size = New System.Drawing.Size(131, 33)
        Me.ButtonExp.TabIndex = 1091
        Me.ButtonExp.Text = "导出"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(17, 38)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(137, 16)
        Me.RadioButton4.TabIndex = 1095
        Me.RadioButton4.Text = "文件名为[条码 价格]"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(17, 70)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(137, 16)
        Me.RadioButton3.TabIndex = 1094
        Me.RadioButton3.Text = "文件名为[编号 价格]"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(17, 54)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton2.TabIndex = 1093
        Me.RadioButton2.Text = "文件名为编号"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(17, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton1.TabIndex = 1092
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "文件名为条码"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'UnitPriceLabel1
        '
        Me.UnitPriceLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitPriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UnitPrice", True))
        Me.UnitPriceLabel1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UnitPriceLabel1.ForeColor = System.Drawing.Color.Orange
        Me.UnitPriceLabel1.Location = New System.Drawing.Point(94, 172)
        Me.UnitPriceLabel1.Name = "UnitPriceLabel1"
        Me.UnitPriceLabel1.Size = New System.Drawing.Size(100, 13)
        Me.UnitPriceLabel1.TabIndex = 1098
        Me.UnitPriceLabel1.Text = "Label1"
        Me.UnitPriceLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonIMP
        '
        Me.ButtonIMP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIMP.Location = New System.Drawing.Point(28, 200)
        Me.ButtonIMP.Name = "ButtonIMP"
        Me.ButtonIMP.Size = New System.Drawing.Size(131, 33)
        Me.ButtonIMP.TabIndex = 1099
        Me.ButtonIMP.Text = "导入"
        Me.ButtonIMP.UseVisualStyleBackColor = True
        '
        'CheckBoxDoEvent
        '
        Me.CheckBoxDoEvent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDoEvent.AutoSize = True
        Me.CheckBoxDoEvent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDoEvent.Location = New System.Drawing.Point(69, 239)
        Me.CheckBoxDoEvent.Name = "CheckBoxDoEvent"
        Me.CheckBoxDoEvent.Size = New System.Drawing.Size(66, 16)
        Me.CheckBoxDoEvent.TabIndex = 1100
        Me.CheckBoxDoEvent.Text = "DoEvent"
        Me.CheckBoxDoEvent.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(1035, 9)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel2.TabIndex = 1101
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "路径"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel10)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSplit)
        Me.GroupBox1.Controls.Add(Me.CheckBoxDebug)
        Me.GroupBox1.Controls.Add(Me.ButtonExp)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxrRemoteStockFiter)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBoxFiterBarcode)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(862, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 190)
        Me.GroupBox1.TabIndex = 1102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "导出"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(120, 92)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 19)
        Me.Button2.TabIndex = 1114
        Me.Button2.Text = "自定义路径"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel10.Location = New System.Drawing.Point(164, 114)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel10.TabIndex = 1113
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "路径"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(17, 133)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox4.TabIndex = 1103
        Me.CheckBox4.Text = "JSON"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBoxSplit
        '
        Me.CheckBoxSplit.AutoSize = True
        Me.CheckBoxSplit.Location = New System.Drawing.Point(71, 133)
        Me.CheckBoxSplit.Name = "CheckBoxSplit"
        Me.CheckBoxSplit.Size = New System.Drawing.Size(90, 16)
        Me.CheckBoxSplit.TabIndex = 1107
        Me.CheckBoxSplit.Text = "1万数据分开"
        Me.CheckBoxSplit.UseVisualStyleBackColor = True
        '
        'CheckBoxDebug
        '
        Me.CheckBoxDebug.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDebug.AutoSize = True
        Me.CheckBoxDebug.Checked = My.MySettings.Default.syncDebugMode
        Me.CheckBoxDebug.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "syncDebugMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDebug.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDebug.Location = New System.Drawing.Point(17, 118)
        Me.CheckBoxDebug.Name = "CheckBoxDebug"
        Me.CheckBoxDebug.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxDebug.TabIndex = 1101
        Me.CheckBoxDebug.Text = "调试"
        Me.CheckBoxDebug.UseVisualStyleBackColor = True
        '
        'CheckBoxrRemoteStockFiter
        '
        Me.CheckBoxrRemoteStockFiter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxrRemoteStockFiter.AutoSize = True
        Me.CheckBoxrRemoteStockFiter.Checked = My.MySettings.Default.remoteStockFiter
        Me.CheckBoxrRemoteStockFiter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "remoteStockFiter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxrRemoteStockFiter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxrRemoteStockFiter.Location = New System.Drawing.Point(17, 102)
        Me.CheckBoxrRemoteStockFiter.Name = "CheckBoxrRemoteStockFiter"
        Me.CheckBoxrRemoteStockFiter.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxrRemoteStockFiter.TabIndex = 1096
        Me.CheckBoxrRemoteStockFiter.Text = "库存过滤"
        Me.CheckBoxrRemoteStockFiter.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox1.Location = New System.Drawing.Point(71, 118)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 1105
        Me.CheckBox1.Text = "图片"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxFiterBarcode
        '
        Me.CheckBoxFiterBarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFiterBarcode.AutoSize = True
        Me.CheckBoxFiterBarcode.Checked = My.MySettings.Default.FiterBarcode
        Me.CheckBoxFiterBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FiterBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxFiterBarcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFiterBarcode.Location = New System.Drawing.Point(17, 86)
        Me.CheckBoxFiterBarcode.Name = "CheckBoxFiterBarcode"
        Me.CheckBoxFiterBarcode.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxFiterBarcode.TabIndex = 1097
        Me.CheckBoxFiterBarcode.Text = "按条码排列"
        Me.CheckBoxFiterBarcode.UseVisualStyleBackColor = True
        '
        'ButtonSync
        '
        Me.ButtonSync.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSync.Enabled = False
        Me.ButtonSync.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonSync.Location = New System.Drawing.Point(1009, 509)
        Me.ButtonSync.Name = "ButtonSync"
        Me.ButtonSync.Size = New System.Drawing.Size(53, 70)
        Me.ButtonSync.TabIndex = 1102
        Me.ButtonSync.Text = "发送数据"
        Me.ButtonSync.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.CheckBoxSkipDbexitpic)
        Me.GroupBox2.Controls.Add(Me.BarCodeLabel1)
        Me.GroupBox2.Controls.Add(Me.ButtonIMP)
        Me.GroupBox2.Controls.Add(Me.UnitPriceLabel1)
        Me.GroupBox2.Controls.Add(Me.CheckBoxDoEvent)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.PicturePictureBox)
        Me.GroupBox2.Controls.Add(Me.UserCodeLabel1)
        Me.GroupBox2.Location = New System.Drawing.Point(865, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 259)
        Me.GroupBox2.TabIndex = 1103
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "导入"
        '
        'CheckBoxSkipDbexitpic
        '
        Me.CheckBoxSkipDbexitpic.AutoSize = True
        Me.CheckBoxSkipDbexitpic.Location = New System.Drawing.Point(10, 22)
        Me.CheckBoxSkipDbexitpic.Name = "CheckBoxSkipDbexitpic"
        Me.CheckBoxSkipDbexitpic.Size = New System.Drawing.Size(180, 16)
        Me.CheckBoxSkipDbexitpic.TabIndex = 1101
        Me.CheckBoxSkipDbexitpic.Text = "跳过数据库已存在图片的商品"
        Me.CheckBoxSkipDbexitpic.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(570, 180)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1104
        Me.PictureBox2.TabStop = False
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(862, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 19)
        Me.Button1.TabIndex = 1106
        Me.Button1.Text = "自定义路径"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(868, 516)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 1107
        Me.Label1.Text = "点货"
        '
        'TimerRefreshUpload
        '
        Me.TimerRefreshUpload.Interval = 1000
        '
        'TimerStartUpload
        '
        Me.TimerStartUpload.Interval = 1000
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(863, 567)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1110
        Me.Label2.Text = "自动(分钟)"
        '
        'TimerRepeat
        '
        Me.TimerRepeat.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel7, Me.ProgressBar1, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelPsize, Me.ToolStripStatusLabel6, Me.ToolStripSplitButton1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 617)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1085, 26)
        Me.StatusStrip1.TabIndex = 1111
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(80, 21)
        Me.ToolStripStatusLabel7.Text = "网站文件数量"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 20)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(68, 21)
        Me.ToolStripStatusLabel4.Text = "服务器版本"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(15, 21)
        Me.ToolStripStatusLabel3.Text = "0"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(44, 21)
        Me.ToolStripStatusLabel5.Text = "时间戳"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 21)
        Me.ToolStripStatusLabel2.Text = "-"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(36, 21)
        Me.ToolStripStatusLabel1.Text = "状态"
        '
        'ToolStripStatusLabelPsize
        '
        Me.ToolStripStatusLabelPsize.Image = My.Resources.Resources.list
        Me.ToolStripStatusLabelPsize.Name = "ToolStripStatusLabelPsize"
        Me.ToolStripStatusLabelPsize.Size = New System.Drawing.Size(72, 21)
        Me.ToolStripStatusLabelPsize.Text = "图片大小"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(17, 21)
        Me.ToolStripStatusLabel6.Text = "*"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.临时文件夹ToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(48, 24)
        Me.ToolStripSplitButton1.Text = "路径"
        '
        '临时文件夹ToolStripMenuItem
        '
        Me.临时文件夹ToolStripMenuItem.Name = "临时文件夹ToolStripMenuItem"
        Me.临时文件夹ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.临时文件夹ToolStripMenuItem.Text = "临时文件夹"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1085, 617)
        Me.TabControl1.TabIndex = 1112
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ProductsRemoteBindingNavigator)
        Me.TabPage1.Controls.Add(Me.ProductsRemoteDataGridView)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ButtonSync)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1077, 591)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "图片"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DianHuopw", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(897, 535)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(106, 21)
        Me.TextBox2.TabIndex = 1112
        Me.TextBox2.Text = My.MySettings.Default.DianHuopw
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(868, 539)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 1111
        Me.Label7.Text = "密码"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SyncTimes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(946, 558)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown1.TabIndex = 1109
        Me.NumericUpDown1.Value = My.MySettings.Default.SyncTimes
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DianHuoFTP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(897, 512)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 21)
        Me.TextBox1.TabIndex = 1108
        Me.TextBox1.Text = My.MySettings.Default.DianHuoFTP
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBox10)
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.NumericUpDown3)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.ButtonPic2DB)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1077, 591)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "点货系统设置项"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = My.MySettings.Default.SyncSkipDBphoto
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SyncSkipDBphoto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(963, 324)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox10.TabIndex = 1191
        Me.CheckBox10.Text = "不检查db照片"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = My.MySettings.Default.loadSyncSimple
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "loadSyncSimple", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(963, 297)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox6.TabIndex = 1190
        Me.CheckBox6.Text = "简化收单界面"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SyncOrders", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(963, 241)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown3.TabIndex = 1170
        Me.NumericUpDown3.Value = My.MySettings.Default.SyncOrders
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(961, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 12)
        Me.Label14.TabIndex = 1171
        Me.Label14.Text = "自动收订单(秒)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(Me.CheckBoxDianHuoPublicShow)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDianHuoPublicShowFamily)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDianHuoPublicShowStatus)
        Me.GroupBox5.Location = New System.Drawing.Point(35, 216)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(909, 58)
        Me.GroupBox5.TabIndex = 1169
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "公共客户展示"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(198, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 1163
        '
        'CheckBoxDianHuoPublicShow
        '
        Me.CheckBoxDianHuoPublicShow.AutoSize = True
        Me.CheckBoxDianHuoPublicShow.Checked = My.MySettings.Default.DianHuoPublicShow
        Me.CheckBoxDianHuoPublicShow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoPublicShow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDianHuoPublicShow.Location = New System.Drawing.Point(27, 25)
        Me.CheckBoxDianHuoPublicShow.Name = "CheckBoxDianHuoPublicShow"
        Me.CheckBoxDianHuoPublicShow.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxDianHuoPublicShow.TabIndex = 1162
        Me.CheckBoxDianHuoPublicShow.Text = "启用"
        Me.CheckBoxDianHuoPublicShow.UseVisualStyleBackColor = True
        '
        'RadioButtonDianHuoPublicShowFamily
        '
        Me.RadioButtonDianHuoPublicShowFamily.AutoSize = True
        Me.RadioButtonDianHuoPublicShowFamily.Checked = My.MySettings.Default.DianHuoPublicShowFamily
        Me.RadioButtonDianHuoPublicShowFamily.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoPublicShowFamily", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonDianHuoPublicShowFamily.Location = New System.Drawing.Point(111, 25)
        Me.RadioButtonDianHuoPublicShowFamily.Name = "RadioButtonDianHuoPublicShowFamily"
        Me.RadioButtonDianHuoPublicShowFamily.Size = New System.Drawing.Size(71, 16)
        Me.RadioButtonDianHuoPublicShowFamily.TabIndex = 1161
        Me.RadioButtonDianHuoPublicShowFamily.TabStop = True
        Me.RadioButtonDianHuoPublicShowFamily.Text = "显示类别"
        Me.RadioButtonDianHuoPublicShowFamily.UseVisualStyleBackColor = True
        '
        'RadioButtonDianHuoPublicShowStatus
        '
        Me.RadioButtonDianHuoPublicShowStatus.AutoSize = True
        Me.RadioButtonDianHuoPublicShowStatus.Checked = My.MySettings.Default.DianHuoPublicShowStatus
        Me.RadioButtonDianHuoPublicShowStatus.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoPublicShowStatus", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonDianHuoPublicShowStatus.Location = New System.Drawing.Point(338, 25)
        Me.RadioButtonDianHuoPublicShowStatus.Name = "RadioButtonDianHuoPublicShowStatus"
        Me.RadioButtonDianHuoPublicShowStatus.Size = New System.Drawing.Size(71, 16)
        Me.RadioButtonDianHuoPublicShowStatus.TabIndex = 1160
        Me.RadioButtonDianHuoPublicShowStatus.Text = "显示状态"
        Me.RadioButtonDianHuoPublicShowStatus.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel7)
        Me.GroupBox4.Controls.Add(Me.TextBoxAbout)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunS01)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunS0)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunS)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA2)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA11)
        Me.GroupBox4.Controls.Add(Me.LinkLabel5)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA21)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA31)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA1)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA3)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA01)
        Me.GroupBox4.Controls.Add(Me.TextBoxYunA0)
        Me.GroupBox4.Location = New System.Drawing.Point(35, 283)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(909, 298)
        Me.GroupBox4.TabIndex = 1168
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "运费"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(336, 142)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel7.TabIndex = 1173
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "示例"
        '
        'TextBoxAbout
        '
        Me.TextBoxAbout.Location = New System.Drawing.Point(27, 164)
        Me.TextBoxAbout.Multiline = True
        Me.TextBoxAbout.Name = "TextBoxAbout"
        Me.TextBoxAbout.Size = New System.Drawing.Size(853, 120)
        Me.TextBoxAbout.TabIndex = 1172
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(311, 12)
        Me.Label6.TabIndex = 1171
        Me.Label6.Text = "关于我们（冒号【：】分割解释。$符号分割，回车分行）"
        '
        'TextBoxYunS01
        '
        Me.TextBoxYunS01.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunS01.Location = New System.Drawing.Point(511, 69)
        Me.TextBoxYunS01.Name = "TextBoxYunS01"
        Me.TextBoxYunS01.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunS01.TabIndex = 1170
        Me.TextBoxYunS01.Text = "0.05"
        Me.TextBoxYunS01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunS0
        '
        Me.TextBoxYunS0.BackColor = System.Drawing.Color.Orange
        Me.TextBoxYunS0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunS0.Location = New System.Drawing.Point(469, 69)
        Me.TextBoxYunS0.Name = "TextBoxYunS0"
        Me.TextBoxYunS0.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunS0.TabIndex = 1169
        Me.TextBoxYunS0.Text = "100"
        Me.TextBoxYunS0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunS
        '
        Me.TextBoxYunS.Location = New System.Drawing.Point(27, 99)
        Me.TextBoxYunS.Multiline = True
        Me.TextBoxYunS.Name = "TextBoxYunS"
        Me.TextBoxYunS.Size = New System.Drawing.Size(853, 31)
        Me.TextBoxYunS.TabIndex = 1168
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(437, 12)
        Me.Label5.TabIndex = 1167
        Me.Label5.Text = "特价运费区域(针对客户设置城市过滤，使用逗号[,]分隔城市名称)。   运费阈值"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 12)
        Me.Label4.TabIndex = 1158
        Me.Label4.Text = "运费=单据金额<定额运费 "
        '
        'TextBoxYunA2
        '
        Me.TextBoxYunA2.BackColor = System.Drawing.Color.Orange
        Me.TextBoxYunA2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA2.Location = New System.Drawing.Point(341, 36)
        Me.TextBoxYunA2.Name = "TextBoxYunA2"
        Me.TextBoxYunA2.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA2.TabIndex = 1162
        Me.TextBoxYunA2.Text = "300"
        Me.TextBoxYunA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA11
        '
        Me.TextBoxYunA11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA11.Location = New System.Drawing.Point(299, 36)
        Me.TextBoxYunA11.Name = "TextBoxYunA11"
        Me.TextBoxYunA11.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA11.TabIndex = 1161
        Me.TextBoxYunA11.Text = "4.00"
        Me.TextBoxYunA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel5.Location = New System.Drawing.Point(518, 39)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel5.TabIndex = 1166
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "测试"
        '
        'TextBoxYunA21
        '
        Me.TextBoxYunA21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA21.Location = New System.Drawing.Point(383, 36)
        Me.TextBoxYunA21.Name = "TextBoxYunA21"
        Me.TextBoxYunA21.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA21.TabIndex = 1163
        Me.TextBoxYunA21.Text = "2.00"
        Me.TextBoxYunA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA31
        '
        Me.TextBoxYunA31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA31.Location = New System.Drawing.Point(467, 36)
        Me.TextBoxYunA31.Name = "TextBoxYunA31"
        Me.TextBoxYunA31.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA31.TabIndex = 1165
        Me.TextBoxYunA31.Text = "0.00"
        Me.TextBoxYunA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA1
        '
        Me.TextBoxYunA1.BackColor = System.Drawing.Color.Orange
        Me.TextBoxYunA1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA1.Location = New System.Drawing.Point(257, 36)
        Me.TextBoxYunA1.Name = "TextBoxYunA1"
        Me.TextBoxYunA1.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA1.TabIndex = 1160
        Me.TextBoxYunA1.Text = "200"
        Me.TextBoxYunA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA3
        '
        Me.TextBoxYunA3.BackColor = System.Drawing.Color.Orange
        Me.TextBoxYunA3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA3.Location = New System.Drawing.Point(425, 36)
        Me.TextBoxYunA3.Name = "TextBoxYunA3"
        Me.TextBoxYunA3.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA3.TabIndex = 1164
        Me.TextBoxYunA3.Text = "400"
        Me.TextBoxYunA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA01
        '
        Me.TextBoxYunA01.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA01.Location = New System.Drawing.Point(215, 36)
        Me.TextBoxYunA01.Name = "TextBoxYunA01"
        Me.TextBoxYunA01.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA01.TabIndex = 1159
        Me.TextBoxYunA01.Text = "6.00"
        Me.TextBoxYunA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxYunA0
        '
        Me.TextBoxYunA0.BackColor = System.Drawing.Color.Orange
        Me.TextBoxYunA0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxYunA0.Location = New System.Drawing.Point(173, 36)
        Me.TextBoxYunA0.Name = "TextBoxYunA0"
        Me.TextBoxYunA0.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxYunA0.TabIndex = 1157
        Me.TextBoxYunA0.Text = "100"
        Me.TextBoxYunA0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSyncClientLastOrder)
        Me.GroupBox3.Controls.Add(Me.CheckBoxStock2StatusNormal)
        Me.GroupBox3.Controls.Add(Me.CheckBoxOutOfStock2Status)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.CheckBoxZIP)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.LinkLabel11)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.ComboBoxStatus)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSyncStatus)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSyncPrice0)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSyncOutOfStock)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSyncPrice2)
        Me.GroupBox3.Controls.Add(Me.CheckBoxsyncNoPhoto)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownSyncPollInterval)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBoxIndexNewCount)
        Me.GroupBox3.Controls.Add(Me.CheckBoxVerticalIndustry)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.DianHuoJxEmpSetPW)
        Me.GroupBox3.Location = New System.Drawing.Point(35, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(909, 188)
        Me.GroupBox3.TabIndex = 1167
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "设置项"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(546, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 1191
        Me.Label13.Text = "附加代码"
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DianHuoFTP2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(603, 110)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(78, 21)
        Me.TextBox4.TabIndex = 1190
        Me.TextBox4.Text = My.MySettings.Default.DianHuoFTP2
        '
        'CheckBoxSyncClientLastOrder
        '
        Me.CheckBoxSyncClientLastOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSyncClientLastOrder.AutoSize = True
        Me.CheckBoxSyncClientLastOrder.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSyncClientLastOrder.Location = New System.Drawing.Point(728, 157)
        Me.CheckBoxSyncClientLastOrder.Name = "CheckBoxSyncClientLastOrder"
        Me.CheckBoxSyncClientLastOrder.Size = New System.Drawing.Size(168, 16)
        Me.CheckBoxSyncClientLastOrder.TabIndex = 1189
        Me.CheckBoxSyncClientLastOrder.Text = "上传客户最后一次订单记录"
        Me.CheckBoxSyncClientLastOrder.UseVisualStyleBackColor = True
        '
        'CheckBoxStock2StatusNormal
        '
        Me.CheckBoxStock2StatusNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxStock2StatusNormal.AutoSize = True
        Me.CheckBoxStock2StatusNormal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxStock2StatusNormal.Location = New System.Drawing.Point(728, 135)
        Me.CheckBoxStock2StatusNormal.Name = "CheckBoxStock2StatusNormal"
        Me.CheckBoxStock2StatusNormal.Size = New System.Drawing.Size(168, 16)
        Me.CheckBoxStock2StatusNormal.TabIndex = 1188
        Me.CheckBoxStock2StatusNormal.Text = "库存>0的商品状态转为正常"
        Me.CheckBoxStock2StatusNormal.UseVisualStyleBackColor = True
        '
        'CheckBoxOutOfStock2Status
        '
        Me.CheckBoxOutOfStock2Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxOutOfStock2Status.AutoSize = True
        Me.CheckBoxOutOfStock2Status.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOutOfStock2Status.Location = New System.Drawing.Point(728, 113)
        Me.CheckBoxOutOfStock2Status.Name = "CheckBoxOutOfStock2Status"
        Me.CheckBoxOutOfStock2Status.Size = New System.Drawing.Size(174, 16)
        Me.CheckBoxOutOfStock2Status.TabIndex = 1187
        Me.CheckBoxOutOfStock2Status.Text = "库存<=0的商品状态转为断货"
        Me.CheckBoxOutOfStock2Status.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = My.MySettings.Default.dhTempPathC
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "dhTempPathC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox9.Location = New System.Drawing.Point(280, 157)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox9.TabIndex = 1186
        Me.CheckBox9.Text = "临时目录设定到C:\"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBoxZIP
        '
        Me.CheckBoxZIP.AutoSize = True
        Me.CheckBoxZIP.Checked = My.MySettings.Default.dhZIP
        Me.CheckBoxZIP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxZIP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "dhZIP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxZIP.Location = New System.Drawing.Point(280, 135)
        Me.CheckBoxZIP.Name = "CheckBoxZIP"
        Me.CheckBoxZIP.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxZIP.TabIndex = 1185
        Me.CheckBoxZIP.Text = "压缩后上传"
        Me.CheckBoxZIP.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox4.DataSource = Me.SuppliersBindingSource
        Me.ComboBox4.DisplayMember = "CompanyName"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(430, 111)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox4.TabIndex = 1184
        Me.ComboBox4.ValueMember = "SupplierID"
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CheckBox8
        '
        Me.CheckBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = My.MySettings.Default.DianHuoOnlyDownloadOneSup
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoOnlyDownloadOneSup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(280, 113)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox8.TabIndex = 1183
        Me.CheckBox8.Text = "只接收指定供应商订单"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel11.Location = New System.Drawing.Point(505, 70)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel11.TabIndex = 1181
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "路径"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(294, 88)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(73, 19)
        Me.Button7.TabIndex = 1182
        Me.Button7.Text = "自定义路径"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = My.MySettings.Default.DianHuoExpCSV
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoExpCSV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Location = New System.Drawing.Point(280, 69)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(216, 16)
        Me.CheckBox7.TabIndex = 1172
        Me.CheckBox7.Text = "自动输出CSV->在桌面\pedido文件夹"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {"正常", "预定", "停产", "断货", "全部", "特价", "促销", "热卖", "新品"})
        Me.ComboBoxStatus.Location = New System.Drawing.Point(121, 155)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(73, 20)
        Me.ComboBoxStatus.TabIndex = 1179
        Me.ComboBoxStatus.Text = "全部"
        '
        'CheckBoxSyncStatus
        '
        Me.CheckBoxSyncStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSyncStatus.AutoSize = True
        Me.CheckBoxSyncStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSyncStatus.Location = New System.Drawing.Point(43, 157)
        Me.CheckBoxSyncStatus.Name = "CheckBoxSyncStatus"
        Me.CheckBoxSyncStatus.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxSyncStatus.TabIndex = 1178
        Me.CheckBoxSyncStatus.Text = "过滤状态"
        Me.CheckBoxSyncStatus.UseVisualStyleBackColor = True
        '
        'CheckBoxSyncPrice0
        '
        Me.CheckBoxSyncPrice0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSyncPrice0.AutoSize = True
        Me.CheckBoxSyncPrice0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSyncPrice0.Location = New System.Drawing.Point(43, 135)
        Me.CheckBoxSyncPrice0.Name = "CheckBoxSyncPrice0"
        Me.CheckBoxSyncPrice0.Size = New System.Drawing.Size(114, 16)
        Me.CheckBoxSyncPrice0.TabIndex = 1177
        Me.CheckBoxSyncPrice0.Text = "过滤售价0的商品"
        Me.CheckBoxSyncPrice0.UseVisualStyleBackColor = True
        '
        'CheckBoxSyncOutOfStock
        '
        Me.CheckBoxSyncOutOfStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSyncOutOfStock.AutoSize = True
        Me.CheckBoxSyncOutOfStock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSyncOutOfStock.Location = New System.Drawing.Point(43, 113)
        Me.CheckBoxSyncOutOfStock.Name = "CheckBoxSyncOutOfStock"
        Me.CheckBoxSyncOutOfStock.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxSyncOutOfStock.TabIndex = 1176
        Me.CheckBoxSyncOutOfStock.Text = "过滤无库存的商品"
        Me.CheckBoxSyncOutOfStock.UseVisualStyleBackColor = True
        '
        'CheckBoxSyncPrice2
        '
        Me.CheckBoxSyncPrice2.AutoSize = True
        Me.CheckBoxSyncPrice2.Location = New System.Drawing.Point(43, 69)
        Me.CheckBoxSyncPrice2.Name = "CheckBoxSyncPrice2"
        Me.CheckBoxSyncPrice2.Size = New System.Drawing.Size(78, 16)
        Me.CheckBoxSyncPrice2.TabIndex = 1175
        Me.CheckBoxSyncPrice2.Text = "上传价格2"
        Me.CheckBoxSyncPrice2.UseVisualStyleBackColor = True
        '
        'CheckBoxsyncNoPhoto
        '
        Me.CheckBoxsyncNoPhoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxsyncNoPhoto.AutoSize = True
        Me.CheckBoxsyncNoPhoto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxsyncNoPhoto.Location = New System.Drawing.Point(43, 91)
        Me.CheckBoxsyncNoPhoto.Name = "CheckBoxsyncNoPhoto"
        Me.CheckBoxsyncNoPhoto.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxsyncNoPhoto.TabIndex = 1174
        Me.CheckBoxsyncNoPhoto.Text = "过滤无图片的商品"
        Me.CheckBoxsyncNoPhoto.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DianHuotextWebEmailAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(803, 29)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox3.TabIndex = 1169
        Me.TextBox3.Text = My.MySettings.Default.DianHuotextWebEmailAddress
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = My.MySettings.Default.DianHuoFtpOrder
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DianHuoFtpOrder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Location = New System.Drawing.Point(728, 69)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox5.TabIndex = 1168
        Me.CheckBox5.Text = "FTP订单"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(732, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 1167
        Me.Label12.Text = "收订单邮箱"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(375, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 12)
        Me.Label10.TabIndex = 1161
        Me.Label10.Text = "更新间隔(分钟)"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DianHuoEmpID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(605, 32)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox2.TabIndex = 1165
        Me.ComboBox2.Text = My.MySettings.Default.DianHuoEmpID
        '
        'NumericUpDownSyncPollInterval
        '
        Me.NumericUpDownSyncPollInterval.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "dhSyncPollInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownSyncPollInterval.Location = New System.Drawing.Point(469, 30)
        Me.NumericUpDownSyncPollInterval.Name = "NumericUpDownSyncPollInterval"
        Me.NumericUpDownSyncPollInterval.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDownSyncPollInterval.TabIndex = 1160
        Me.NumericUpDownSyncPollInterval.Value = My.MySettings.Default.dhSyncPollInterval
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(546, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 1164
        Me.Label11.Text = "默认客户"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(210, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 12)
        Me.Label8.TabIndex = 1159
        Me.Label8.Text = "首页新品展示个数"
        '
        'TextBoxIndexNewCount
        '
        Me.TextBoxIndexNewCount.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxIndexNewCount.Location = New System.Drawing.Point(321, 30)
        Me.TextBoxIndexNewCount.Name = "TextBoxIndexNewCount"
        Me.TextBoxIndexNewCount.Size = New System.Drawing.Size(44, 21)
        Me.TextBoxIndexNewCount.TabIndex = 1158
        Me.TextBoxIndexNewCount.Text = "100"
        '
        'CheckBoxVerticalIndustry
        '
        Me.CheckBoxVerticalIndustry.AutoSize = True
        Me.CheckBoxVerticalIndustry.Location = New System.Drawing.Point(728, 91)
        Me.CheckBoxVerticalIndustry.Name = "CheckBoxVerticalIndustry"
        Me.CheckBoxVerticalIndustry.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxVerticalIndustry.TabIndex = 1157
        Me.CheckBoxVerticalIndustry.Text = "启用垂直门户首页"
        Me.CheckBoxVerticalIndustry.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 1156
        Me.Label3.Text = "推销员解锁码"
        '
        'DianHuoJxEmpSetPW
        '
        Me.DianHuoJxEmpSetPW.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DianHuoJxEmpSetPW.Location = New System.Drawing.Point(138, 31)
        Me.DianHuoJxEmpSetPW.Name = "DianHuoJxEmpSetPW"
        Me.DianHuoJxEmpSetPW.Size = New System.Drawing.Size(44, 21)
        Me.DianHuoJxEmpSetPW.TabIndex = 1155
        Me.DianHuoJxEmpSetPW.Text = "2688"
        '
        'ButtonPic2DB
        '
        Me.ButtonPic2DB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPic2DB.Location = New System.Drawing.Point(950, 26)
        Me.ButtonPic2DB.Name = "ButtonPic2DB"
        Me.ButtonPic2DB.Size = New System.Drawing.Size(103, 64)
        Me.ButtonPic2DB.TabIndex = 1152
        Me.ButtonPic2DB.Text = "上传设置项"
        Me.ButtonPic2DB.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ButtonUploadIPadBG)
        Me.TabPage4.Controls.Add(Me.ButtonSetIPadBG)
        Me.TabPage4.Controls.Add(Me.PictureBoxBGiPad)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.ButtonUploadIPhoneBG)
        Me.TabPage4.Controls.Add(Me.ButtonSetIPhoneBG)
        Me.TabPage4.Controls.Add(Me.PictureBoxBG)
        Me.TabPage4.Controls.Add(Me.LinkLabel9)
        Me.TabPage4.Controls.Add(Me.LinkLabel8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1077, 591)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "类别管理"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ButtonUploadIPadBG
        '
        Me.ButtonUploadIPadBG.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUploadIPadBG.Location = New System.Drawing.Point(346, 543)
        Me.ButtonUploadIPadBG.Name = "ButtonUploadIPadBG"
        Me.ButtonUploadIPadBG.Size = New System.Drawing.Size(89, 30)
        Me.ButtonUploadIPadBG.TabIndex = 1157
        Me.ButtonUploadIPadBG.Text = "上传"
        Me.ButtonUploadIPadBG.UseVisualStyleBackColor = True
        '
        'ButtonSetIPadBG
        '
        Me.ButtonSetIPadBG.Location = New System.Drawing.Point(758, 543)
        Me.ButtonSetIPadBG.Name = "ButtonSetIPadBG"
        Me.ButtonSetIPadBG.Size = New System.Drawing.Size(89, 30)
        Me.ButtonSetIPadBG.TabIndex = 1156
        Me.ButtonSetIPadBG.Text = "设置图片"
        Me.ButtonSetIPadBG.UseVisualStyleBackColor = True
        '
        'PictureBoxBGiPad
        '
        Me.PictureBoxBGiPad.BackColor = System.Drawing.Color.White
        Me.PictureBoxBGiPad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxBGiPad.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxBGiPad.Location = New System.Drawing.Point(346, 145)
        Me.PictureBoxBGiPad.Name = "PictureBoxBGiPad"
        Me.PictureBoxBGiPad.Size = New System.Drawing.Size(501, 382)
        Me.PictureBoxBGiPad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBGiPad.TabIndex = 1155
        Me.PictureBoxBGiPad.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label9.Location = New System.Drawing.Point(56, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 12)
        Me.Label9.TabIndex = 1152
        Me.Label9.Text = "iOS点货-等待载入图片设定"
        '
        'ButtonUploadIPhoneBG
        '
        Me.ButtonUploadIPhoneBG.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUploadIPhoneBG.Location = New System.Drawing.Point(58, 543)
        Me.ButtonUploadIPhoneBG.Name = "ButtonUploadIPhoneBG"
        Me.ButtonUploadIPhoneBG.Size = New System.Drawing.Size(89, 30)
        Me.ButtonUploadIPhoneBG.TabIndex = 1151
        Me.ButtonUploadIPhoneBG.Text = "上传"
        Me.ButtonUploadIPhoneBG.UseVisualStyleBackColor = True
        '
        'ButtonSetIPhoneBG
        '
        Me.ButtonSetIPhoneBG.Location = New System.Drawing.Point(203, 543)
        Me.ButtonSetIPhoneBG.Name = "ButtonSetIPhoneBG"
        Me.ButtonSetIPhoneBG.Size = New System.Drawing.Size(89, 30)
        Me.ButtonSetIPhoneBG.TabIndex = 1150
        Me.ButtonSetIPhoneBG.Text = "设置图片"
        Me.ButtonSetIPhoneBG.UseVisualStyleBackColor = True
        '
        'PictureBoxBG
        '
        Me.PictureBoxBG.BackColor = System.Drawing.Color.White
        Me.PictureBoxBG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxBG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxBG.Location = New System.Drawing.Point(58, 145)
        Me.PictureBoxBG.Name = "PictureBoxBG"
        Me.PictureBoxBG.Size = New System.Drawing.Size(234, 382)
        Me.PictureBoxBG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBG.TabIndex = 1149
        Me.PictureBoxBG.TabStop = False
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel9.Location = New System.Drawing.Point(56, 29)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel9.TabIndex = 260
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "嵌套类别管理"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel8.Location = New System.Drawing.Point(56, 68)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(101, 12)
        Me.LinkLabel8.TabIndex = 259
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "嵌套类别图片管理"
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.LinkLabel4)
        Me.TabPage2.Controls.Add(Me.ButtonLoadFromLocalPIC)
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Controls.Add(Me.LinkLabel3)
        Me.TabPage2.Controls.Add(Me.ButtonUploadwithDBPic)
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1077, 591)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "点货系统首页[弃用]"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel4.Location = New System.Drawing.Point(12, 573)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel4.TabIndex = 1154
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "打开订单网站"
        '
        'ButtonLoadFromLocalPIC
        '
        Me.ButtonLoadFromLocalPIC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoadFromLocalPIC.Location = New System.Drawing.Point(878, 555)
        Me.ButtonLoadFromLocalPIC.Name = "ButtonLoadFromLocalPIC"
        Me.ButtonLoadFromLocalPIC.Size = New System.Drawing.Size(89, 30)
        Me.ButtonLoadFromLocalPIC.TabIndex = 1153
        Me.ButtonLoadFromLocalPIC.Text = "读取本地图片"
        Me.ButtonLoadFromLocalPIC.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(1, 1)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LinkLabel6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LinkAD)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link36)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link35)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link30)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link34)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link33)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link32)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link23)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link31)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxs1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link24)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link28)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link20)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link25)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Link26)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxAD)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxOf1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxOf2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxOf3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxOf4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBoxh6)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1063, 548)
        Me.SplitContainer1.SplitterDistance = 684
        Me.SplitContainer1.TabIndex = 1151
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(3, 332)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel6.TabIndex = 1151
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Tag = "21"
        Me.LinkLabel6.Text = "新到商品"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.NumericUpDown2.Location = New System.Drawing.Point(627, 75)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown2.TabIndex = 1150
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LinkAD
        '
        Me.LinkAD.AutoSize = True
        Me.LinkAD.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.LinkAD.Location = New System.Drawing.Point(532, 79)
        Me.LinkAD.Name = "LinkAD"
        Me.LinkAD.Size = New System.Drawing.Size(88, 16)
        Me.LinkAD.TabIndex = 1104
        Me.LinkAD.TabStop = True
        Me.LinkAD.Tag = "-1"
        Me.LinkAD.Text = "更改广告条"
        '
        'Link11
        '
        Me.Link11.Location = New System.Drawing.Point(11, 194)
        Me.Link11.Name = "Link11"
        Me.Link11.Size = New System.Drawing.Size(100, 15)
        Me.Link11.TabIndex = 1106
        Me.Link11.TabStop = True
        Me.Link11.Tag = "1"
        Me.Link11.Text = "更改"
        Me.Link11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link12
        '
        Me.Link12.Location = New System.Drawing.Point(185, 194)
        Me.Link12.Name = "Link12"
        Me.Link12.Size = New System.Drawing.Size(100, 15)
        Me.Link12.TabIndex = 1108
        Me.Link12.TabStop = True
        Me.Link12.Tag = "2"
        Me.Link12.Text = "更改"
        Me.Link12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link36
        '
        Me.Link36.Location = New System.Drawing.Point(584, 513)
        Me.Link36.Name = "Link36"
        Me.Link36.Size = New System.Drawing.Size(100, 15)
        Me.Link36.TabIndex = 1144
        Me.Link36.TabStop = True
        Me.Link36.Tag = "20"
        Me.Link36.Text = "更改"
        Me.Link36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs6
        '
        Me.PictureBoxs6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs6.Location = New System.Drawing.Point(612, 477)
        Me.PictureBoxs6.Name = "PictureBoxs6"
        Me.PictureBoxs6.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs6.TabIndex = 1143
        Me.PictureBoxs6.TabStop = False
        Me.PictureBoxs6.Tag = "30"
        '
        'Link13
        '
        Me.Link13.Location = New System.Drawing.Point(359, 194)
        Me.Link13.Name = "Link13"
        Me.Link13.Size = New System.Drawing.Size(100, 15)
        Me.Link13.TabIndex = 1110
        Me.Link13.TabStop = True
        Me.Link13.Tag = "3"
        Me.Link13.Text = "更改"
        Me.Link13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link35
        '
        Me.Link35.Location = New System.Drawing.Point(460, 516)
        Me.Link35.Name = "Link35"
        Me.Link35.Size = New System.Drawing.Size(100, 15)
        Me.Link35.TabIndex = 1142
        Me.Link35.TabStop = True
        Me.Link35.Tag = "19"
        Me.Link35.Text = "更改"
        Me.Link35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs5
        '
        Me.PictureBoxs5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs5.Location = New System.Drawing.Point(489, 477)
        Me.PictureBoxs5.Name = "PictureBoxs5"
        Me.PictureBoxs5.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs5.TabIndex = 1141
        Me.PictureBoxs5.TabStop = False
        Me.PictureBoxs5.Tag = "29"
        '
        'Link14
        '
        Me.Link14.Location = New System.Drawing.Point(551, 194)
        Me.Link14.Name = "Link14"
        Me.Link14.Size = New System.Drawing.Size(100, 15)
        Me.Link14.TabIndex = 1112
        Me.Link14.TabStop = True
        Me.Link14.Tag = "4"
        Me.Link14.Text = "更改"
        Me.Link14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link30
        '
        Me.Link30.AutoSize = True
        Me.Link30.Location = New System.Drawing.Point(5, 452)
        Me.Link30.Name = "Link30"
        Me.Link30.Size = New System.Drawing.Size(53, 12)
        Me.Link30.TabIndex = 1140
        Me.Link30.TabStop = True
        Me.Link30.Tag = "18"
        Me.Link30.Text = "代理品牌"
        '
        'Link10
        '
        Me.Link10.AutoSize = True
        Me.Link10.Location = New System.Drawing.Point(1, 100)
        Me.Link10.Name = "Link10"
        Me.Link10.Size = New System.Drawing.Size(53, 12)
        Me.Link10.TabIndex = 1113
        Me.Link10.TabStop = True
        Me.Link10.Tag = "0"
        Me.Link10.Text = "特价推荐"
        '
        'Link34
        '
        Me.Link34.Location = New System.Drawing.Point(346, 513)
        Me.Link34.Name = "Link34"
        Me.Link34.Size = New System.Drawing.Size(100, 15)
        Me.Link34.TabIndex = 1139
        Me.Link34.TabStop = True
        Me.Link34.Tag = "18"
        Me.Link34.Text = "更改"
        Me.Link34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs4
        '
        Me.PictureBoxs4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs4.Location = New System.Drawing.Point(374, 477)
        Me.PictureBoxs4.Name = "PictureBoxs4"
        Me.PictureBoxs4.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs4.TabIndex = 1138
        Me.PictureBoxs4.TabStop = False
        Me.PictureBoxs4.Tag = "28"
        '
        'Link21
        '
        Me.Link21.Location = New System.Drawing.Point(11, 314)
        Me.Link21.Name = "Link21"
        Me.Link21.Size = New System.Drawing.Size(100, 15)
        Me.Link21.TabIndex = 1115
        Me.Link21.TabStop = True
        Me.Link21.Tag = "6"
        Me.Link21.Text = "更改"
        Me.Link21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link33
        '
        Me.Link33.Location = New System.Drawing.Point(221, 516)
        Me.Link33.Name = "Link33"
        Me.Link33.Size = New System.Drawing.Size(100, 15)
        Me.Link33.TabIndex = 1137
        Me.Link33.TabStop = True
        Me.Link33.Tag = "17"
        Me.Link33.Text = "更改"
        Me.Link33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs3
        '
        Me.PictureBoxs3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs3.Location = New System.Drawing.Point(251, 477)
        Me.PictureBoxs3.Name = "PictureBoxs3"
        Me.PictureBoxs3.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs3.TabIndex = 1136
        Me.PictureBoxs3.TabStop = False
        Me.PictureBoxs3.Tag = "27"
        '
        'Link22
        '
        Me.Link22.Location = New System.Drawing.Point(185, 314)
        Me.Link22.Name = "Link22"
        Me.Link22.Size = New System.Drawing.Size(100, 15)
        Me.Link22.TabIndex = 1117
        Me.Link22.TabStop = True
        Me.Link22.Tag = "7"
        Me.Link22.Text = "更改"
        Me.Link22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link32
        '
        Me.Link32.Location = New System.Drawing.Point(102, 513)
        Me.Link32.Name = "Link32"
        Me.Link32.Size = New System.Drawing.Size(100, 15)
        Me.Link32.TabIndex = 1135
        Me.Link32.TabStop = True
        Me.Link32.Tag = "16"
        Me.Link32.Text = "更改"
        Me.Link32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs2
        '
        Me.PictureBoxs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs2.Location = New System.Drawing.Point(130, 477)
        Me.PictureBoxs2.Name = "PictureBoxs2"
        Me.PictureBoxs2.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs2.TabIndex = 1134
        Me.PictureBoxs2.TabStop = False
        Me.PictureBoxs2.Tag = "26"
        '
        'Link23
        '
        Me.Link23.Location = New System.Drawing.Point(359, 314)
        Me.Link23.Name = "Link23"
        Me.Link23.Size = New System.Drawing.Size(100, 15)
        Me.Link23.TabIndex = 1119
        Me.Link23.TabStop = True
        Me.Link23.Tag = "8"
        Me.Link23.Text = "更改"
        Me.Link23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link31
        '
        Me.Link31.Location = New System.Drawing.Point(-23, 516)
        Me.Link31.Name = "Link31"
        Me.Link31.Size = New System.Drawing.Size(100, 15)
        Me.Link31.TabIndex = 1133
        Me.Link31.TabStop = True
        Me.Link31.Tag = "15"
        Me.Link31.Text = "更改"
        Me.Link31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxs1
        '
        Me.PictureBoxs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxs1.Location = New System.Drawing.Point(3, 477)
        Me.PictureBoxs1.Name = "PictureBoxs1"
        Me.PictureBoxs1.Size = New System.Drawing.Size(55, 46)
        Me.PictureBoxs1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxs1.TabIndex = 1132
        Me.PictureBoxs1.TabStop = False
        Me.PictureBoxs1.Tag = "25"
        '
        'Link24
        '
        Me.Link24.Location = New System.Drawing.Point(551, 314)
        Me.Link24.Name = "Link24"
        Me.Link24.Size = New System.Drawing.Size(100, 15)
        Me.Link24.TabIndex = 1121
        Me.Link24.TabStop = True
        Me.Link24.Tag = "9"
        Me.Link24.Text = "更改"
        Me.Link24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link28
        '
        Me.Link28.Location = New System.Drawing.Point(551, 425)
        Me.Link28.Name = "Link28"
        Me.Link28.Size = New System.Drawing.Size(100, 15)
        Me.Link28.TabIndex = 1130
        Me.Link28.TabStop = True
        Me.Link28.Tag = "13"
        Me.Link28.Text = "更改"
        Me.Link28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link20
        '
        Me.Link20.AutoSize = True
        Me.Link20.Location = New System.Drawing.Point(-1, 220)
        Me.Link20.Name = "Link20"
        Me.Link20.Size = New System.Drawing.Size(53, 12)
        Me.Link20.TabIndex = 1122
        Me.Link20.TabStop = True
        Me.Link20.Tag = "5"
        Me.Link20.Text = "热卖商品"
        '
        'Link27
        '
        Me.Link27.Location = New System.Drawing.Point(359, 425)
        Me.Link27.Name = "Link27"
        Me.Link27.Size = New System.Drawing.Size(100, 15)
        Me.Link27.TabIndex = 1128
        Me.Link27.TabStop = True
        Me.Link27.Tag = "12"
        Me.Link27.Text = "更改"
        Me.Link27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link25
        '
        Me.Link25.Location = New System.Drawing.Point(11, 425)
        Me.Link25.Name = "Link25"
        Me.Link25.Size = New System.Drawing.Size(100, 15)
        Me.Link25.TabIndex = 1124
        Me.Link25.TabStop = True
        Me.Link25.Tag = "10"
        Me.Link25.Text = "更改"
        Me.Link25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Link26
        '
        Me.Link26.Location = New System.Drawing.Point(185, 423)
        Me.Link26.Name = "Link26"
        Me.Link26.Size = New System.Drawing.Size(100, 15)
        Me.Link26.TabIndex = 1126
        Me.Link26.TabStop = True
        Me.Link26.Tag = "11"
        Me.Link26.Text = "更改"
        Me.Link26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxAD
        '
        Me.PictureBoxAD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAD.Location = New System.Drawing.Point(3, 3)
        Me.PictureBoxAD.Name = "PictureBoxAD"
        Me.PictureBoxAD.Size = New System.Drawing.Size(670, 78)
        Me.PictureBoxAD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAD.TabIndex = 1103
        Me.PictureBoxAD.TabStop = False
        Me.PictureBoxAD.Tag = "2"
        '
        'PictureBoxOf1
        '
        Me.PictureBoxOf1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxOf1.Location = New System.Drawing.Point(3, 115)
        Me.PictureBoxOf1.Name = "PictureBoxOf1"
        Me.PictureBoxOf1.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxOf1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxOf1.TabIndex = 1105
        Me.PictureBoxOf1.TabStop = False
        Me.PictureBoxOf1.Tag = "11"
        '
        'PictureBoxOf2
        '
        Me.PictureBoxOf2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxOf2.Location = New System.Drawing.Point(173, 115)
        Me.PictureBoxOf2.Name = "PictureBoxOf2"
        Me.PictureBoxOf2.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxOf2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxOf2.TabIndex = 1107
        Me.PictureBoxOf2.TabStop = False
        Me.PictureBoxOf2.Tag = "12"
        '
        'PictureBoxOf3
        '
        Me.PictureBoxOf3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxOf3.Location = New System.Drawing.Point(356, 115)
        Me.PictureBoxOf3.Name = "PictureBoxOf3"
        Me.PictureBoxOf3.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxOf3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxOf3.TabIndex = 1109
        Me.PictureBoxOf3.TabStop = False
        Me.PictureBoxOf3.Tag = "13"
        '
        'PictureBoxOf4
        '
        Me.PictureBoxOf4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxOf4.Location = New System.Drawing.Point(538, 115)
        Me.PictureBoxOf4.Name = "PictureBoxOf4"
        Me.PictureBoxOf4.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxOf4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxOf4.TabIndex = 1111
        Me.PictureBoxOf4.TabStop = False
        Me.PictureBoxOf4.Tag = "14"
        '
        'PictureBoxh1
        '
        Me.PictureBoxh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh1.Location = New System.Drawing.Point(1, 235)
        Me.PictureBoxh1.Name = "PictureBoxh1"
        Me.PictureBoxh1.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh1.TabIndex = 1114
        Me.PictureBoxh1.TabStop = False
        Me.PictureBoxh1.Tag = "16"
        '
        'PictureBoxh2
        '
        Me.PictureBoxh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh2.Location = New System.Drawing.Point(171, 235)
        Me.PictureBoxh2.Name = "PictureBoxh2"
        Me.PictureBoxh2.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh2.TabIndex = 1116
        Me.PictureBoxh2.TabStop = False
        Me.PictureBoxh2.Tag = "17"
        '
        'PictureBoxh3
        '
        Me.PictureBoxh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh3.Location = New System.Drawing.Point(354, 235)
        Me.PictureBoxh3.Name = "PictureBoxh3"
        Me.PictureBoxh3.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh3.TabIndex = 1118
        Me.PictureBoxh3.TabStop = False
        Me.PictureBoxh3.Tag = "18"
        '
        'PictureBoxh4
        '
        Me.PictureBoxh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh4.Location = New System.Drawing.Point(536, 235)
        Me.PictureBoxh4.Name = "PictureBoxh4"
        Me.PictureBoxh4.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh4.TabIndex = 1120
        Me.PictureBoxh4.TabStop = False
        Me.PictureBoxh4.Tag = "19"
        '
        'PictureBoxh8
        '
        Me.PictureBoxh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh8.Location = New System.Drawing.Point(538, 346)
        Me.PictureBoxh8.Name = "PictureBoxh8"
        Me.PictureBoxh8.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh8.TabIndex = 1129
        Me.PictureBoxh8.TabStop = False
        Me.PictureBoxh8.Tag = "23"
        '
        'PictureBoxh5
        '
        Me.PictureBoxh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh5.Location = New System.Drawing.Point(3, 346)
        Me.PictureBoxh5.Name = "PictureBoxh5"
        Me.PictureBoxh5.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh5.TabIndex = 1123
        Me.PictureBoxh5.TabStop = False
        Me.PictureBoxh5.Tag = "20"
        '
        'PictureBoxh7
        '
        Me.PictureBoxh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh7.Location = New System.Drawing.Point(356, 346)
        Me.PictureBoxh7.Name = "PictureBoxh7"
        Me.PictureBoxh7.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh7.TabIndex = 1127
        Me.PictureBoxh7.TabStop = False
        Me.PictureBoxh7.Tag = "22"
        '
        'PictureBoxh6
        '
        Me.PictureBoxh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxh6.Location = New System.Drawing.Point(173, 346)
        Me.PictureBoxh6.Name = "PictureBoxh6"
        Me.PictureBoxh6.Size = New System.Drawing.Size(135, 94)
        Me.PictureBoxh6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxh6.TabIndex = 1125
        Me.PictureBoxh6.TabStop = False
        Me.PictureBoxh6.Tag = "21"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnID, Me.Name1, Me.PictureDataGridViewImageColumn, Me.ProductIDDataGridViewTextBoxColumn, Me.Description, Me.Column3})
        Me.DataGridView1.DataSource = Me.HomeBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.RowTemplate.Height = 50
        Me.DataGridView1.Size = New System.Drawing.Size(375, 548)
        Me.DataGridView1.TabIndex = 1146
        '
        'ColumnID
        '
        Me.ColumnID.DataPropertyName = "ID"
        Me.ColumnID.HeaderText = "Column2"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.ReadOnly = True
        Me.ColumnID.Visible = False
        '
        'Name1
        '
        Me.Name1.DataPropertyName = "Name"
        Me.Name1.FillWeight = 70.0!
        Me.Name1.HeaderText = "名称"
        Me.Name1.Name = "Name1"
        '
        'PictureDataGridViewImageColumn
        '
        Me.PictureDataGridViewImageColumn.DataPropertyName = "Picture"
        Me.PictureDataGridViewImageColumn.FillWeight = 60.0!
        Me.PictureDataGridViewImageColumn.HeaderText = "图片"
        Me.PictureDataGridViewImageColumn.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.PictureDataGridViewImageColumn.Name = "PictureDataGridViewImageColumn"
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.FillWeight = 40.0!
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "关联ID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Description.DataPropertyName = "Description"
        Me.Description.FillWeight = 10.0!
        Me.Description.HeaderText = "文件名"
        Me.Description.Name = "Description"
        Me.Description.Visible = False
        Me.Description.Width = 10
        '
        'Column3
        '
        Me.Column3.FillWeight = 20.0!
        Me.Column3.HeaderText = "关联"
        Me.Column3.Name = "Column3"
        Me.Column3.Text = "..."
        '
        'HomeBindingSource
        '
        Me.HomeBindingSource.DataMember = "home"
        Me.HomeBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(-118, 439)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel3.TabIndex = 1149
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "刷新"
        '
        'ButtonUploadwithDBPic
        '
        Me.ButtonUploadwithDBPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUploadwithDBPic.Location = New System.Drawing.Point(975, 555)
        Me.ButtonUploadwithDBPic.Name = "ButtonUploadwithDBPic"
        Me.ButtonUploadwithDBPic.Size = New System.Drawing.Size(89, 30)
        Me.ButtonUploadwithDBPic.TabIndex = 1147
        Me.ButtonUploadwithDBPic.Text = "上传"
        Me.ButtonUploadwithDBPic.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(-63, 439)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel1.TabIndex = 1102
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "路径"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox11)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1077, 591)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "上传设置"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = My.MySettings.Default.syncInitNoLoad
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "syncInitNoLoad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox11.Location = New System.Drawing.Point(48, 85)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox11.TabIndex = 1102
        Me.CheckBox11.Text = "打开时不调入商品列表"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(46, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(137, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "发送数据后统计过期图片"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "图像文件|*.bmp;*.jpg;*.gif;*.png|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'Products11TableAdapter
        '
        Me.Products11TableAdapter.ClearBeforeFill = True
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'HomeTableAdapter
        '
        Me.HomeTableAdapter.ClearBeforeFill = True
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(430, 154)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(141, 19)
        Me.Button3.TabIndex = 1192
        Me.Button3.Text = "将新品设置为热销"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormProductPhotoImp
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 643)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormProductPhotoImp"
        Me.Text = "图片导入导出"
        CType(Me.ProductsRemoteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsRemoteBindingNavigator.ResumeLayout(False)
        Me.ProductsRemoteBindingNavigator.PerformLayout()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSyncPollInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBoxBGiPad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOf3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOf4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
