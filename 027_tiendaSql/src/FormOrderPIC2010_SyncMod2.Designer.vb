Namespace tienda_Sql
Partial Class FormOrderPIC2010_SyncMod2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderPIC2010_SyncMod2))
        Me.RemoteStrsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDNS1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SQL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ver = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStripRemote = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.连接ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下载商品列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下载供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.同步ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.强制同步类别ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.强制同步供应山ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteStrsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonDownload = New System.Windows.Forms.Button()
        Me.LabelRemoteIP = New System.Windows.Forms.Label()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Picture = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarketingNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.ListBoxERR = New System.Windows.Forms.ListBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarketingNO1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBoxOnlyView = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.RemoteStrsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.RemoteStrsTableAdapter()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.CheckBoxSyncToLocal = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxProxy = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxSpecial1 = New System.Windows.Forms.CheckBox()
        CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripRemote.SuspendLayout()
        CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RemoteStrsDataGridView
        '
        Me.RemoteStrsDataGridView.AllowUserToAddRows = False
        Me.RemoteStrsDataGridView.AllowUserToDeleteRows = False
        Me.RemoteStrsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RemoteStrsDataGridView.AutoGenerateColumns = False
        Me.RemoteStrsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RemoteStrsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.RemoteStrsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RemoteStrsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DDNS1, Me.SQL1, Me.Name1, Me.Ver, Me.Column3})
        Me.RemoteStrsDataGridView.ContextMenuStrip = Me.ContextMenuStripRemote
        Me.RemoteStrsDataGridView.DataSource = Me.RemoteStrsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RemoteStrsDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.RemoteStrsDataGridView.Location = New System.Drawing.Point(4, 38)
        Me.RemoteStrsDataGridView.Name = "RemoteStrsDataGridView"
        Me.RemoteStrsDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RemoteStrsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.RemoteStrsDataGridView.RowHeadersVisible = False
        Me.RemoteStrsDataGridView.RowTemplate.Height = 23
        Me.RemoteStrsDataGridView.Size = New System.Drawing.Size(382, 430)
        Me.RemoteStrsDataGridView.TabIndex = 1115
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
        Me.Name1.FillWeight = 200.0!
        Me.Name1.HeaderText = "远程名称"
        Me.Name1.Name = "Name1"
        Me.Name1.ReadOnly = True
        '
        'Ver
        '
        DataGridViewCellStyle9.Format = "N2"
        Me.Ver.DefaultCellStyle = DataGridViewCellStyle9
        Me.Ver.HeaderText = "MB"
        Me.Ver.Name = "Ver"
        Me.Ver.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.NullValue = "导入"
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column3.FillWeight = 50.0!
        Me.Column3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column3.HeaderText = "导入"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ContextMenuStripRemote
        '
        Me.ContextMenuStripRemote.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.连接ToolStripMenuItem, Me.下载商品列表ToolStripMenuItem, Me.下载供应商ToolStripMenuItem, Me.同步ToolStripMenuItem, Me.ToolStripSeparator1, Me.强制同步类别ToolStripMenuItem1, Me.强制同步供应山ToolStripMenuItem})
        Me.ContextMenuStripRemote.Name = "ContextMenuStripRemote"
        Me.ContextMenuStripRemote.Size = New System.Drawing.Size(161, 142)
        '
        '连接ToolStripMenuItem
        '
        Me.连接ToolStripMenuItem.Name = "连接ToolStripMenuItem"
        Me.连接ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.连接ToolStripMenuItem.Text = "连接"
        '
        '下载商品列表ToolStripMenuItem
        '
        Me.下载商品列表ToolStripMenuItem.Name = "下载商品列表ToolStripMenuItem"
        Me.下载商品列表ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.下载商品列表ToolStripMenuItem.Text = "下载商品列表"
        '
        '下载供应商ToolStripMenuItem
        '
        Me.下载供应商ToolStripMenuItem.Name = "下载供应商ToolStripMenuItem"
        Me.下载供应商ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.下载供应商ToolStripMenuItem.Text = "下载供应商"
        '
        '同步ToolStripMenuItem
        '
        Me.同步ToolStripMenuItem.Name = "同步ToolStripMenuItem"
        Me.同步ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.同步ToolStripMenuItem.Text = "同步"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        '强制同步类别ToolStripMenuItem1
        '
        Me.强制同步类别ToolStripMenuItem1.Name = "强制同步类别ToolStripMenuItem1"
        Me.强制同步类别ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.强制同步类别ToolStripMenuItem1.Text = "强制同步类别"
        '
        '强制同步供应山ToolStripMenuItem
        '
        Me.强制同步供应山ToolStripMenuItem.Name = "强制同步供应山ToolStripMenuItem"
        Me.强制同步供应山ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.强制同步供应山ToolStripMenuItem.Text = "强制同步供应商"
        '
        'RemoteStrsBindingSource
        '
        Me.RemoteStrsBindingSource.DataMember = "RemoteStrs"
        Me.RemoteStrsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        Me.ProductsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ProductsBindingNavigator.Location = New System.Drawing.Point(7, 5)
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductsBindingNavigator.Size = New System.Drawing.Size(197, 25)
        Me.ProductsBindingNavigator.TabIndex = 1103
        Me.ProductsBindingNavigator.Text = "BindingNavigator1"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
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
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(261, 515)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 1138
        Me.Label11.Text = "%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(727, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 1137
        Me.Label9.Text = "更新日期"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(808, 8)
        Me.DateTimePicker1.MinDate = New Date(1999, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker1.TabIndex = 1136
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(4, 474)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(923, 38)
        Me.ProgressBar1.TabIndex = 1106
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(12, 273)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 1116
        Me.Label5.Text = "远端号码"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ButtonDownload
        '
        Me.ButtonDownload.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDownload.Location = New System.Drawing.Point(172, 245)
        Me.ButtonDownload.Name = "ButtonDownload"
        Me.ButtonDownload.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDownload.TabIndex = 1122
        Me.ButtonDownload.Text = "连接"
        Me.ButtonDownload.UseVisualStyleBackColor = True
        Me.ButtonDownload.Visible = False
        '
        'LabelRemoteIP
        '
        Me.LabelRemoteIP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRemoteIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRemoteIP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRemoteIP.Location = New System.Drawing.Point(71, 270)
        Me.LabelRemoteIP.Name = "LabelRemoteIP"
        Me.LabelRemoteIP.Size = New System.Drawing.Size(197, 21)
        Me.LabelRemoteIP.TabIndex = 1117
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.BarCode, Me.ProductName, Me.ProductName2, Me.PricePurchase, Me.UnitPrice, Me.UnitPrice2, Me.Picture, Me.Discount, Me.Remark, Me.UnitPrice3, Me.UnitPrice4, Me.Tax, Me.UnitsInStock, Me.CategoryID, Me.CategoryName, Me.ProductName3, Me.SupplierID, Me.QuantityPerUnit, Me.QuantityPerUnit2nd, Me.MarketingNO, Me.CompanyName})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(392, 38)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.Size = New System.Drawing.Size(535, 156)
        Me.ProductsDataGridView.TabIndex = 1140
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "编号"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        Me.UserCode.Width = 67
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "条码"
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        Me.BarCode.Width = 66
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "名称"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        Me.ProductName.Width = 67
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.HeaderText = "名称2"
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        Me.ProductName2.Width = 67
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        Me.PricePurchase.HeaderText = "进货价"
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        Me.PricePurchase.Width = 66
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.HeaderText = "售价"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        Me.UnitPrice.Width = 67
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        Me.UnitPrice2.HeaderText = "售价2"
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.ReadOnly = True
        Me.UnitPrice2.Width = 66
        '
        'Picture
        '
        Me.Picture.DataPropertyName = "Picture"
        Me.Picture.HeaderText = "Picture"
        Me.Picture.Name = "Picture"
        Me.Picture.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.HeaderText = "Discount"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.HeaderText = "Remark"
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        Me.UnitPrice3.HeaderText = "UnitPrice3"
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.ReadOnly = True
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        Me.UnitPrice4.HeaderText = "UnitPrice4"
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.HeaderText = "IVA"
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        Me.Tax.Width = 67
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock.HeaderText = "UnitsInStock"
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        Me.CategoryID.HeaderText = "CategoryID"
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        '
        'CategoryName
        '
        Me.CategoryName.DataPropertyName = "ProductName5"
        Me.CategoryName.HeaderText = "CategoryName"
        Me.CategoryName.Name = "CategoryName"
        Me.CategoryName.ReadOnly = True
        '
        'ProductName3
        '
        Me.ProductName3.DataPropertyName = "ProductName3"
        Me.ProductName3.HeaderText = "ProductName3"
        Me.ProductName3.Name = "ProductName3"
        Me.ProductName3.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        Me.SupplierID.HeaderText = "SupplierID"
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        Me.SupplierID.Visible = False
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit.HeaderText = "QuantityPerUnit"
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.ReadOnly = True
        Me.QuantityPerUnit.Visible = False
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.HeaderText = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.ReadOnly = True
        Me.QuantityPerUnit2nd.Visible = False
        '
        'MarketingNO
        '
        Me.MarketingNO.DataPropertyName = "MarketingNO"
        Me.MarketingNO.HeaderText = "MarketingNO"
        Me.MarketingNO.Name = "MarketingNO"
        Me.MarketingNO.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.HeaderText = "CompanyName"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxLog.BackColor = System.Drawing.Color.Black
        Me.ListBoxLog.ForeColor = System.Drawing.Color.Lime
        Me.ListBoxLog.FormattingEnabled = True
        Me.ListBoxLog.HorizontalScrollbar = True
        Me.ListBoxLog.ItemHeight = 12
        Me.ListBoxLog.Location = New System.Drawing.Point(392, 200)
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.Size = New System.Drawing.Size(410, 268)
        Me.ListBoxLog.TabIndex = 1141
        Me.ListBoxLog.UseTabStops = False
        '
        'ListBoxERR
        '
        Me.ListBoxERR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxERR.BackColor = System.Drawing.Color.Black
        Me.ListBoxERR.ForeColor = System.Drawing.Color.Lime
        Me.ListBoxERR.FormattingEnabled = True
        Me.ListBoxERR.HorizontalScrollbar = True
        Me.ListBoxERR.ItemHeight = 12
        Me.ListBoxERR.Location = New System.Drawing.Point(808, 200)
        Me.ListBoxERR.Name = "ListBoxERR"
        Me.ListBoxERR.Size = New System.Drawing.Size(119, 268)
        Me.ListBoxERR.TabIndex = 1142
        Me.ListBoxERR.UseTabStops = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.MarketingNO1})
        Me.DataGridView1.Location = New System.Drawing.Point(392, 38)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(526, 156)
        Me.DataGridView1.TabIndex = 1143
        Me.DataGridView1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "编号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 67
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BarCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "条码"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 66
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 67
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PricePurchase"
        Me.DataGridViewTextBoxColumn6.HeaderText = "进货价"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 66
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UnitPrice"
        Me.DataGridViewTextBoxColumn7.HeaderText = "售价"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 67
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "UnitPrice2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "售价2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 66
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "UnitsInStock"
        Me.DataGridViewTextBoxColumn10.HeaderText = "UnitsInStock"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CategoryID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "CategoryID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SupplierID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "SupplierID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "QuantityPerUnit"
        Me.DataGridViewTextBoxColumn13.HeaderText = "QuantityPerUnit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "QuantityPerUnit2nd"
        Me.DataGridViewTextBoxColumn14.HeaderText = "QuantityPerUnit2nd"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'MarketingNO1
        '
        Me.MarketingNO1.HeaderText = "MarketingNO1"
        Me.MarketingNO1.Name = "MarketingNO1"
        Me.MarketingNO1.ReadOnly = True
        '
        'CheckBoxOnlyView
        '
        Me.CheckBoxOnlyView.AutoSize = True
        Me.CheckBoxOnlyView.Location = New System.Drawing.Point(285, 12)
        Me.CheckBoxOnlyView.Name = "CheckBoxOnlyView"
        Me.CheckBoxOnlyView.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxOnlyView.TabIndex = 1145
        Me.CheckBoxOnlyView.Text = "只查看不下载数据"
        Me.CheckBoxOnlyView.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(697, 521)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(161, 12)
        Me.Label14.TabIndex = 1173
        Me.Label14.Text = "自动下载第一个地点数据(分)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(606, 14)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 12)
        Me.LinkLabel1.TabIndex = 1174
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "更新资料+图片"
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'RemoteStrsTableAdapter
        '
        Me.RemoteStrsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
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
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'CheckBoxSyncToLocal
        '
        Me.CheckBoxSyncToLocal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSyncToLocal.AutoSize = True
        Me.CheckBoxSyncToLocal.Checked = My.MySettings.Default.SyncToLocal
        Me.CheckBoxSyncToLocal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SyncToLocal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSyncToLocal.Location = New System.Drawing.Point(608, 519)
        Me.CheckBoxSyncToLocal.Name = "CheckBoxSyncToLocal"
        Me.CheckBoxSyncToLocal.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxSyncToLocal.TabIndex = 1175
        Me.CheckBoxSyncToLocal.Text = "本地备份"
        Me.CheckBoxSyncToLocal.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SyncProducts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(864, 518)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown3.TabIndex = 1172
        Me.NumericUpDown3.Value = My.MySettings.Default.SyncProducts
        '
        'CheckBoxProxy
        '
        Me.CheckBoxProxy.AutoSize = True
        Me.CheckBoxProxy.Checked = My.MySettings.Default.syncUserProxy
        Me.CheckBoxProxy.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "syncUserProxy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProxy.Location = New System.Drawing.Point(207, 12)
        Me.CheckBoxProxy.Name = "CheckBoxProxy"
        Me.CheckBoxProxy.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxProxy.TabIndex = 1144
        Me.CheckBoxProxy.Text = "使用代理"
        Me.CheckBoxProxy.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrdersDownloadPriceChange", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Location = New System.Drawing.Point(413, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 14)
        Me.Label1.TabIndex = 1176
        Me.Label1.Text = "下载：价格1->进价/价格2->售价"
        Me.Label1.Visible = My.MySettings.Default.OrdersDownloadPriceChange
        '
        'CheckBoxSpecial1
        '
        Me.CheckBoxSpecial1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSpecial1.AutoSize = True
        Me.CheckBoxSpecial1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "remoteEnforceSyncProducts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSpecial1.Location = New System.Drawing.Point(540, 520)
        Me.CheckBoxSpecial1.Name = "CheckBoxSpecial1"
        Me.CheckBoxSpecial1.Size = New System.Drawing.Size(54, 16)
        Me.CheckBoxSpecial1.TabIndex = 1177
        Me.CheckBoxSpecial1.Text = "特殊1"
        Me.CheckBoxSpecial1.UseVisualStyleBackColor = True
        Me.CheckBoxSpecial1.Visible = My.MySettings.Default.remoteEnforceSyncProducts
        '
        'FormOrderPIC2010_SyncMod2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 542)
        Me.Controls.Add(Me.CheckBoxSpecial1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxSyncToLocal)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CheckBoxProxy)
        Me.Controls.Add(Me.CheckBoxOnlyView)
        Me.Controls.Add(Me.ListBoxERR)
        Me.Controls.Add(Me.ListBoxLog)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.RemoteStrsDataGridView)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelRemoteIP)
        Me.Controls.Add(Me.ButtonDownload)
        Me.Name = "FormOrderPIC2010_SyncMod2"
        Me.Text = "更新资料 v2"
        CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripRemote.ResumeLayout(False)
        CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
