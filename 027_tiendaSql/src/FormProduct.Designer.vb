Namespace tienda_Sql
Partial Class FormProduct
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProduct))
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.SplitContainer总容器 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer类别供应商 = New System.Windows.Forms.SplitContainer()
        Me.LinkLabel供应商排序 = New System.Windows.Forms.LinkLabel()
        Me.SupplierIDComboBox = New System.Windows.Forms.ComboBox()
        Me.LinkLabel类别排序 = New System.Windows.Forms.LinkLabel()
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtoStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtoExipDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HisPuchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Leng2Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Leng3Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarketingNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsOnPurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsOnOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Leng5Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OptionS2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.新添ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.查找单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品经营历程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量设置折扣ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量打印条码ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.联合查询远程库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.存放查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.存放管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.成品条码管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成品条码库ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.筛选ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印单个标签ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Google商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.服装PlusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.倒入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Suppliers1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonCaBack = New System.Windows.Forms.Button()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ProductsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonExport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ButtonExportTxt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItemFillBy = New System.Windows.Forms.ToolStripMenuItem()
        Me.打折商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.滞销商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.畅销商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.无图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.有图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.价格走向分析ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找重复记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找重复记录2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.添加测试数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.原生数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonCategory = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonSupllier = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品名称替换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置折扣 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置库存下限 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量替换名称 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置名称2序号 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量替换价格 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量替换价格2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量替换价格3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量替换价格4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置价格2x价格1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置类别 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量设置供应商 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem设置存放位置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem自定义批量设置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem批量打印条码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量打印条码数量为库存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量打印条码2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量打印条码旧版 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem批量输出序列到销售 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量输出序列到销售数量为库存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量更新商品供应商为最后一张进货单供应商 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量反冲数量新建进货单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem批量改状态 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem批量用序号替换条码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem查找带http序号商品 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem上传到网站 = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品经营历程ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.列表所有价格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.成品条码库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.导出图片betaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣日期查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣日期今天ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去掉过期折扣ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分类图片目录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按供应商自动分类图片目录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按类别名称自动分类图片目录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按类别自动分类图片目录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片文件名改为编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片文件名改为条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中讯商品图片附加程序ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.食品过期查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductList_Name2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDtoStartDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣过期日ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.类别IDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商IDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.税率ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.存放位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductList_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.预定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.服务中锁定ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu显示列 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonConfig = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonIMPBARCODE = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton打印标签 = New System.Windows.Forms.ToolStripButton()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxSqlType = New System.Windows.Forms.ComboBox()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonPrn = New System.Windows.Forms.Button()
        Me.TimerFind = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TimerShowPic = New System.Windows.Forms.Timer(Me.components)
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelStockTotal = New System.Windows.Forms.Label()
        Me.CheckBoxStockFill = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.Button显示隐藏类别供应商选择器 = New System.Windows.Forms.Button()
        Me.ButtonAWSSHOW = New System.Windows.Forms.Button()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.ComboBoxFillDates = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox日期优先 = New System.Windows.Forms.CheckBox()
        Me.ButtonHtml = New System.Windows.Forms.Button()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.TimerShowPic2 = New System.Windows.Forms.Timer(Me.components)
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.Suppliers1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Suppliers1TableAdapter()
        Me.TimerEnableFindBtn = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer后台进度 = New System.Windows.Forms.Timer(Me.components)
        Me.Chkbox组合条件 = New System.Windows.Forms.CheckBox()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer总容器, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer总容器.Panel1.SuspendLayout()
        Me.SplitContainer总容器.Panel2.SuspendLayout()
        Me.SplitContainer总容器.SuspendLayout()
        CType(Me.SplitContainer类别供应商, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer类别供应商.Panel1.SuspendLayout()
        Me.SplitContainer类别供应商.Panel2.SuspendLayout()
        Me.SplitContainer类别供应商.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Suppliers1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        'SplitContainer总容器
        '
        resources.ApplyResources(Me.SplitContainer总容器, "SplitContainer总容器")
        Me.SplitContainer总容器.Name = "SplitContainer总容器"
        '
        'SplitContainer总容器.Panel1
        '
        Me.SplitContainer总容器.Panel1.Controls.Add(Me.SplitContainer类别供应商)
        '
        'SplitContainer总容器.Panel2
        '
        Me.SplitContainer总容器.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer总容器.Panel2.Controls.Add(Me.ProductsDataGridView)
        Me.SplitContainer总容器.Panel2.Controls.Add(Me.ReportViewer1)
        '
        'SplitContainer类别供应商
        '
        resources.ApplyResources(Me.SplitContainer类别供应商, "SplitContainer类别供应商")
        Me.SplitContainer类别供应商.Name = "SplitContainer类别供应商"
        '
        'SplitContainer类别供应商.Panel1
        '
        Me.SplitContainer类别供应商.Panel1.Controls.Add(Me.LinkLabel供应商排序)
        Me.SplitContainer类别供应商.Panel1.Controls.Add(Me.SupplierIDComboBox)
        '
        'SplitContainer类别供应商.Panel2
        '
        Me.SplitContainer类别供应商.Panel2.Controls.Add(Me.LinkLabel类别排序)
        Me.SplitContainer类别供应商.Panel2.Controls.Add(Me.CategoryIDComboBox)
        '
        'LinkLabel供应商排序
        '
        resources.ApplyResources(Me.LinkLabel供应商排序, "LinkLabel供应商排序")
        Me.LinkLabel供应商排序.Name = "LinkLabel供应商排序"
        Me.LinkLabel供应商排序.TabStop = True
        '
        'SupplierIDComboBox
        '
        Me.SupplierIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SupplierIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SupplierIDComboBox.DisplayMember = "CompanyName"
        resources.ApplyResources(Me.SupplierIDComboBox, "SupplierIDComboBox")
        Me.SupplierIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SupplierIDComboBox.FormattingEnabled = True
        Me.SupplierIDComboBox.Name = "SupplierIDComboBox"
        Me.SupplierIDComboBox.ValueMember = "SupplierID"
        '
        'LinkLabel类别排序
        '
        resources.ApplyResources(Me.LinkLabel类别排序, "LinkLabel类别排序")
        Me.LinkLabel类别排序.Name = "LinkLabel类别排序"
        Me.LinkLabel类别排序.TabStop = True
        '
        'CategoryIDComboBox
        '
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
        resources.ApplyResources(Me.CategoryIDComboBox, "CategoryIDComboBox")
        Me.CategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CategoryIDComboBox.FormattingEnabled = True
        Me.CategoryIDComboBox.Name = "CategoryIDComboBox"
        Me.CategoryIDComboBox.ValueMember = "CategoryID"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.AllowUserToOrderColumns = True
        Me.ProductsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProductsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenVertical
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.ReorderLevel, Me.SupplierID, Me.CategoryID, Me.UserCode, Me.BarCode, Me.ProductName, Me.ProductName2, Me.ProductName4, Me.Discount, Me.DtoStartDate, Me.DtoExipDate, Me.Tax, Me.Units3InStock, Me.QuantityPerUnit2nd, Me.Units2InStock, Me.QuantityPerUnit, Me.UnitsInStock, Me.PricePurchase, Me.HisPuchase, Me.UnitPrice, Me.UnitPrice2, Me.UnitPrice3, Me.UnitPrice4, Me.UnitPrice5, Me.UnitPrice6, Me.UnitPrice7, Me.UnitPrice8, Me.ProductName3, Me.Remark, Me.Leng2Remark, Me.Leng3Remark, Me.StorageLocation, Me.MarketingNO, Me.UnitsOnPurchase, Me.UnitsOnOrder, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Leng5Remark, Me.OptionS2})
        Me.ProductsDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ProductsDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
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
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        resources.ApplyResources(Me.ReorderLevel, "ReorderLevel")
        Me.ReorderLevel.Name = "ReorderLevel"
        Me.ReorderLevel.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        resources.ApplyResources(Me.SupplierID, "SupplierID")
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        Me.SupplierID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        resources.ApplyResources(Me.CategoryID, "CategoryID")
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        Me.CategoryID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.FillWeight = 120.0!
        resources.ApplyResources(Me.ProductName2, "ProductName2")
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        '
        'ProductName4
        '
        Me.ProductName4.DataPropertyName = "ProductName4"
        resources.ApplyResources(Me.ProductName4, "ProductName4")
        Me.ProductName4.Name = "ProductName4"
        Me.ProductName4.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.FillWeight = 60.0!
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'DtoStartDate
        '
        Me.DtoStartDate.DataPropertyName = "DtoStartDate"
        resources.ApplyResources(Me.DtoStartDate, "DtoStartDate")
        Me.DtoStartDate.Name = "DtoStartDate"
        Me.DtoStartDate.ReadOnly = True
        '
        'DtoExipDate
        '
        Me.DtoExipDate.DataPropertyName = "DtoExipDate"
        resources.ApplyResources(Me.DtoExipDate, "DtoExipDate")
        Me.DtoExipDate.Name = "DtoExipDate"
        Me.DtoExipDate.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 50.0!
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'Units3InStock
        '
        Me.Units3InStock.DataPropertyName = "Units3InStock"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Units3InStock.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Units3InStock, "Units3InStock")
        Me.Units3InStock.Name = "Units3InStock"
        Me.Units3InStock.ReadOnly = True
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        Me.QuantityPerUnit2nd.DefaultCellStyle = DataGridViewCellStyle3
        Me.QuantityPerUnit2nd.FillWeight = 70.0!
        resources.ApplyResources(Me.QuantityPerUnit2nd, "QuantityPerUnit2nd")
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.ReadOnly = True
        '
        'Units2InStock
        '
        Me.Units2InStock.DataPropertyName = "Units2InStock"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Units2InStock.DefaultCellStyle = DataGridViewCellStyle4
        Me.Units2InStock.FillWeight = 70.0!
        resources.ApplyResources(Me.Units2InStock, "Units2InStock")
        Me.Units2InStock.Name = "Units2InStock"
        Me.Units2InStock.ReadOnly = True
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.QuantityPerUnit.DefaultCellStyle = DataGridViewCellStyle5
        Me.QuantityPerUnit.FillWeight = 70.0!
        resources.ApplyResources(Me.QuantityPerUnit, "QuantityPerUnit")
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle6
        Me.UnitsInStock.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitsInStock, "UnitsInStock")
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.PricePurchase.DefaultCellStyle = DataGridViewCellStyle7
        Me.PricePurchase.FillWeight = 70.0!
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'HisPuchase
        '
        Me.HisPuchase.DataPropertyName = "UnitPrice3"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.HisPuchase.DefaultCellStyle = DataGridViewCellStyle8
        Me.HisPuchase.FillWeight = 70.0!
        resources.ApplyResources(Me.HisPuchase, "HisPuchase")
        Me.HisPuchase.Name = "HisPuchase"
        Me.HisPuchase.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle9
        Me.UnitPrice.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.UnitPrice2.DefaultCellStyle = DataGridViewCellStyle10
        Me.UnitPrice2.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice2, "UnitPrice2")
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.ReadOnly = True
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        DataGridViewCellStyle11.Format = "n2"
        Me.UnitPrice3.DefaultCellStyle = DataGridViewCellStyle11
        Me.UnitPrice3.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice3, "UnitPrice3")
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.ReadOnly = True
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        DataGridViewCellStyle12.Format = "n2"
        Me.UnitPrice4.DefaultCellStyle = DataGridViewCellStyle12
        Me.UnitPrice4.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice4, "UnitPrice4")
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.ReadOnly = True
        '
        'UnitPrice5
        '
        Me.UnitPrice5.DataPropertyName = "UnitPrice5"
        resources.ApplyResources(Me.UnitPrice5, "UnitPrice5")
        Me.UnitPrice5.Name = "UnitPrice5"
        Me.UnitPrice5.ReadOnly = True
        '
        'UnitPrice6
        '
        Me.UnitPrice6.DataPropertyName = "UnitPrice6"
        resources.ApplyResources(Me.UnitPrice6, "UnitPrice6")
        Me.UnitPrice6.Name = "UnitPrice6"
        Me.UnitPrice6.ReadOnly = True
        '
        'UnitPrice7
        '
        Me.UnitPrice7.DataPropertyName = "UnitPrice7"
        resources.ApplyResources(Me.UnitPrice7, "UnitPrice7")
        Me.UnitPrice7.Name = "UnitPrice7"
        Me.UnitPrice7.ReadOnly = True
        '
        'UnitPrice8
        '
        Me.UnitPrice8.DataPropertyName = "UnitPrice8"
        resources.ApplyResources(Me.UnitPrice8, "UnitPrice8")
        Me.UnitPrice8.Name = "UnitPrice8"
        Me.UnitPrice8.ReadOnly = True
        '
        'ProductName3
        '
        Me.ProductName3.DataPropertyName = "ProductName3"
        Me.ProductName3.FillWeight = 70.0!
        resources.ApplyResources(Me.ProductName3, "ProductName3")
        Me.ProductName3.Name = "ProductName3"
        Me.ProductName3.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'Leng2Remark
        '
        Me.Leng2Remark.DataPropertyName = "Leng2Remark"
        resources.ApplyResources(Me.Leng2Remark, "Leng2Remark")
        Me.Leng2Remark.Name = "Leng2Remark"
        Me.Leng2Remark.ReadOnly = True
        '
        'Leng3Remark
        '
        Me.Leng3Remark.DataPropertyName = "Leng3Remark"
        resources.ApplyResources(Me.Leng3Remark, "Leng3Remark")
        Me.Leng3Remark.Name = "Leng3Remark"
        Me.Leng3Remark.ReadOnly = True
        '
        'StorageLocation
        '
        Me.StorageLocation.DataPropertyName = "StorageLocation"
        resources.ApplyResources(Me.StorageLocation, "StorageLocation")
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.ReadOnly = True
        '
        'MarketingNO
        '
        Me.MarketingNO.DataPropertyName = "MarketingNO"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MarketingNO.DefaultCellStyle = DataGridViewCellStyle14
        Me.MarketingNO.FillWeight = 60.0!
        resources.ApplyResources(Me.MarketingNO, "MarketingNO")
        Me.MarketingNO.Name = "MarketingNO"
        Me.MarketingNO.ReadOnly = True
        '
        'UnitsOnPurchase
        '
        Me.UnitsOnPurchase.DataPropertyName = "UnitsOnPurchase"
        Me.UnitsOnPurchase.FillWeight = 80.0!
        resources.ApplyResources(Me.UnitsOnPurchase, "UnitsOnPurchase")
        Me.UnitsOnPurchase.Name = "UnitsOnPurchase"
        Me.UnitsOnPurchase.ReadOnly = True
        '
        'UnitsOnOrder
        '
        Me.UnitsOnOrder.DataPropertyName = "UnitsOnOrder"
        Me.UnitsOnOrder.FillWeight = 80.0!
        resources.ApplyResources(Me.UnitsOnOrder, "UnitsOnOrder")
        Me.UnitsOnOrder.Name = "UnitsOnOrder"
        Me.UnitsOnOrder.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.FillWeight = 70.0!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 70.0!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 70.0!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.FillWeight = 70.0!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Leng5Remark
        '
        Me.Leng5Remark.DataPropertyName = "Leng5Remark"
        resources.ApplyResources(Me.Leng5Remark, "Leng5Remark")
        Me.Leng5Remark.Name = "Leng5Remark"
        Me.Leng5Remark.ReadOnly = True
        '
        'OptionS2
        '
        Me.OptionS2.DataPropertyName = "OptionS2"
        Me.OptionS2.FillWeight = 80.0!
        resources.ApplyResources(Me.OptionS2, "OptionS2")
        Me.OptionS2.Name = "OptionS2"
        Me.OptionS2.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.编辑ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripSeparator3, Me.新添ToolStripMenuItem, Me.使用ToolStripMenuItem, Me.ToolStripSeparator2, Me.查找单据ToolStripMenuItem, Me.商品经营历程ToolStripMenuItem, Me.批量设置折扣ToolStripMenuItem, Me.批量打印条码ToolStripMenuItem1, Me.ToolStripSeparator5, Me.联合查询远程库存ToolStripMenuItem, Me.ToolStripSeparator13, Me.存放查询ToolStripMenuItem, Me.存放管理ToolStripMenuItem, Me.ToolStripSeparator4, Me.成品条码管理ToolStripMenuItem, Me.成品条码库ToolStripMenuItem1, Me.ToolStripSeparator7, Me.筛选ToolStripMenuItem, Me.设置ToolStripMenuItem, Me.打印单个标签ToolStripMenuItem, Me.Google商品ToolStripMenuItem, Me.ToolStripSeparator9, Me.服装PlusToolStripMenuItem, Me.ToolStripSeparator10, Me.导出ToolStripMenuItem, Me.倒入ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        resources.ApplyResources(Me.编辑ToolStripMenuItem, "编辑ToolStripMenuItem")
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        resources.ApplyResources(Me.删除ToolStripMenuItem, "删除ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '新添ToolStripMenuItem
        '
        Me.新添ToolStripMenuItem.Name = "新添ToolStripMenuItem"
        resources.ApplyResources(Me.新添ToolStripMenuItem, "新添ToolStripMenuItem")
        '
        '使用ToolStripMenuItem
        '
        Me.使用ToolStripMenuItem.Name = "使用ToolStripMenuItem"
        resources.ApplyResources(Me.使用ToolStripMenuItem, "使用ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '查找单据ToolStripMenuItem
        '
        Me.查找单据ToolStripMenuItem.Name = "查找单据ToolStripMenuItem"
        resources.ApplyResources(Me.查找单据ToolStripMenuItem, "查找单据ToolStripMenuItem")
        '
        '商品经营历程ToolStripMenuItem
        '
        Me.商品经营历程ToolStripMenuItem.Name = "商品经营历程ToolStripMenuItem"
        resources.ApplyResources(Me.商品经营历程ToolStripMenuItem, "商品经营历程ToolStripMenuItem")
        '
        '批量设置折扣ToolStripMenuItem
        '
        Me.批量设置折扣ToolStripMenuItem.Name = "批量设置折扣ToolStripMenuItem"
        resources.ApplyResources(Me.批量设置折扣ToolStripMenuItem, "批量设置折扣ToolStripMenuItem")
        '
        '批量打印条码ToolStripMenuItem1
        '
        Me.批量打印条码ToolStripMenuItem1.Name = "批量打印条码ToolStripMenuItem1"
        resources.ApplyResources(Me.批量打印条码ToolStripMenuItem1, "批量打印条码ToolStripMenuItem1")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '联合查询远程库存ToolStripMenuItem
        '
        Me.联合查询远程库存ToolStripMenuItem.Name = "联合查询远程库存ToolStripMenuItem"
        resources.ApplyResources(Me.联合查询远程库存ToolStripMenuItem, "联合查询远程库存ToolStripMenuItem")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        '存放查询ToolStripMenuItem
        '
        Me.存放查询ToolStripMenuItem.Name = "存放查询ToolStripMenuItem"
        resources.ApplyResources(Me.存放查询ToolStripMenuItem, "存放查询ToolStripMenuItem")
        '
        '存放管理ToolStripMenuItem
        '
        Me.存放管理ToolStripMenuItem.Name = "存放管理ToolStripMenuItem"
        resources.ApplyResources(Me.存放管理ToolStripMenuItem, "存放管理ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '成品条码管理ToolStripMenuItem
        '
        Me.成品条码管理ToolStripMenuItem.Name = "成品条码管理ToolStripMenuItem"
        resources.ApplyResources(Me.成品条码管理ToolStripMenuItem, "成品条码管理ToolStripMenuItem")
        '
        '成品条码库ToolStripMenuItem1
        '
        Me.成品条码库ToolStripMenuItem1.Name = "成品条码库ToolStripMenuItem1"
        resources.ApplyResources(Me.成品条码库ToolStripMenuItem1, "成品条码库ToolStripMenuItem1")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '筛选ToolStripMenuItem
        '
        Me.筛选ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.类别ToolStripMenuItem, Me.供应商ToolStripMenuItem})
        Me.筛选ToolStripMenuItem.Name = "筛选ToolStripMenuItem"
        resources.ApplyResources(Me.筛选ToolStripMenuItem, "筛选ToolStripMenuItem")
        '
        '类别ToolStripMenuItem
        '
        Me.类别ToolStripMenuItem.Name = "类别ToolStripMenuItem"
        resources.ApplyResources(Me.类别ToolStripMenuItem, "类别ToolStripMenuItem")
        '
        '供应商ToolStripMenuItem
        '
        Me.供应商ToolStripMenuItem.Name = "供应商ToolStripMenuItem"
        resources.ApplyResources(Me.供应商ToolStripMenuItem, "供应商ToolStripMenuItem")
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        resources.ApplyResources(Me.设置ToolStripMenuItem, "设置ToolStripMenuItem")
        '
        '打印单个标签ToolStripMenuItem
        '
        Me.打印单个标签ToolStripMenuItem.Name = "打印单个标签ToolStripMenuItem"
        resources.ApplyResources(Me.打印单个标签ToolStripMenuItem, "打印单个标签ToolStripMenuItem")
        '
        'Google商品ToolStripMenuItem
        '
        Me.Google商品ToolStripMenuItem.Name = "Google商品ToolStripMenuItem"
        resources.ApplyResources(Me.Google商品ToolStripMenuItem, "Google商品ToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '服装PlusToolStripMenuItem
        '
        Me.服装PlusToolStripMenuItem.Name = "服装PlusToolStripMenuItem"
        resources.ApplyResources(Me.服装PlusToolStripMenuItem, "服装PlusToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        '导出ToolStripMenuItem
        '
        Me.导出ToolStripMenuItem.Name = "导出ToolStripMenuItem"
        resources.ApplyResources(Me.导出ToolStripMenuItem, "导出ToolStripMenuItem")
        '
        '倒入ToolStripMenuItem
        '
        Me.倒入ToolStripMenuItem.Name = "倒入ToolStripMenuItem"
        resources.ApplyResources(Me.倒入ToolStripMenuItem, "倒入ToolStripMenuItem")
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ReportViewer1
        '
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        ReportDataSource1.Name = "jalvitiaDataSet_ProductsRemote"
        ReportDataSource1.Value = Me.ProductsRemoteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "tienda_Sql.ReportStock.rdlc"
        Me.ReportViewer1.Name = "ReportViewer1"
        '
        'Suppliers1BindingSource
        '
        Me.Suppliers1BindingSource.DataMember = "Suppliers1"
        Me.Suppliers1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonCaBack
        '
        resources.ApplyResources(Me.ButtonCaBack, "ButtonCaBack")
        Me.ButtonCaBack.Name = "ButtonCaBack"
        Me.ButtonCaBack.UseVisualStyleBackColor = True
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripButtonEdit, Me.BindingNavigatorDeleteItem, Me.ProductsBindingNavigatorSaveItem, Me.ToolStripButton4, Me.ToolStripButtonExport, Me.ToolStripButtonImport, Me.ToolStripSplitButton1, Me.ToolStripDropDownButton1, Me.ToolStripSeparator1, Me.ToolStripButtonConfig, Me.ToolStripButtonIMPBARCODE, Me.ToolStripButton打印标签})
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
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
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.Image = Global.My.Resources.Resources.action_Edit_Lg_N
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        resources.ApplyResources(Me.ToolStripButtonEdit, "ToolStripButtonEdit")
        '
        'BindingNavigatorDeleteItem
        '
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'ProductsBindingNavigatorSaveItem
        '
        resources.ApplyResources(Me.ProductsBindingNavigatorSaveItem, "ProductsBindingNavigatorSaveItem")
        Me.ProductsBindingNavigatorSaveItem.Name = "ProductsBindingNavigatorSaveItem"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        '
        'ToolStripButtonExport
        '
        Me.ToolStripButtonExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonExportTxt})
        Me.ToolStripButtonExport.Image = Global.My.Resources.Resources.action_tblexport
        Me.ToolStripButtonExport.Name = "ToolStripButtonExport"
        resources.ApplyResources(Me.ToolStripButtonExport, "ToolStripButtonExport")
        '
        'ButtonExportTxt
        '
        Me.ButtonExportTxt.Name = "ButtonExportTxt"
        resources.ApplyResources(Me.ButtonExportTxt, "ButtonExportTxt")
        '
        'ToolStripButtonImport
        '
        Me.ToolStripButtonImport.Image = Global.My.Resources.Resources.action_tblimport
        Me.ToolStripButtonImport.Name = "ToolStripButtonImport"
        resources.ApplyResources(Me.ToolStripButtonImport, "ToolStripButtonImport")
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemFillBy, Me.ToolStripButtonCategory, Me.ToolStripButtonSupllier, Me.商品名称替换ToolStripMenuItem, Me.批量设置ToolStripMenuItem, Me.商品经营历程ToolStripMenuItem1, Me.列表所有价格ToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem3, Me.成品条码库ToolStripMenuItem, Me.ToolStripSeparator8, Me.导出图片betaToolStripMenuItem, Me.折扣功能ToolStripMenuItem, Me.分类图片目录ToolStripMenuItem, Me.食品过期查询ToolStripMenuItem, Me.显示列ToolStripMenuItem, Me.menu显示列})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'ToolStripMenuItemFillBy
        '
        Me.ToolStripMenuItemFillBy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打折商品ToolStripMenuItem, Me.滞销商品ToolStripMenuItem, Me.畅销商品ToolStripMenuItem, Me.ToolStripSeparator15, Me.无图片ToolStripMenuItem, Me.有图片ToolStripMenuItem, Me.ToolStripSeparator11, Me.价格走向分析ToolStripMenuItem, Me.查找重复记录ToolStripMenuItem, Me.查找重复记录2ToolStripMenuItem, Me.DToolStripMenuItem, Me.添加测试数据ToolStripMenuItem, Me.原生数据ToolStripMenuItem})
        Me.ToolStripMenuItemFillBy.Name = "ToolStripMenuItemFillBy"
        resources.ApplyResources(Me.ToolStripMenuItemFillBy, "ToolStripMenuItemFillBy")
        '
        '打折商品ToolStripMenuItem
        '
        Me.打折商品ToolStripMenuItem.Name = "打折商品ToolStripMenuItem"
        resources.ApplyResources(Me.打折商品ToolStripMenuItem, "打折商品ToolStripMenuItem")
        '
        '滞销商品ToolStripMenuItem
        '
        Me.滞销商品ToolStripMenuItem.Name = "滞销商品ToolStripMenuItem"
        resources.ApplyResources(Me.滞销商品ToolStripMenuItem, "滞销商品ToolStripMenuItem")
        '
        '畅销商品ToolStripMenuItem
        '
        Me.畅销商品ToolStripMenuItem.Name = "畅销商品ToolStripMenuItem"
        resources.ApplyResources(Me.畅销商品ToolStripMenuItem, "畅销商品ToolStripMenuItem")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        '无图片ToolStripMenuItem
        '
        Me.无图片ToolStripMenuItem.Name = "无图片ToolStripMenuItem"
        resources.ApplyResources(Me.无图片ToolStripMenuItem, "无图片ToolStripMenuItem")
        '
        '有图片ToolStripMenuItem
        '
        Me.有图片ToolStripMenuItem.Name = "有图片ToolStripMenuItem"
        resources.ApplyResources(Me.有图片ToolStripMenuItem, "有图片ToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '价格走向分析ToolStripMenuItem
        '
        Me.价格走向分析ToolStripMenuItem.Name = "价格走向分析ToolStripMenuItem"
        resources.ApplyResources(Me.价格走向分析ToolStripMenuItem, "价格走向分析ToolStripMenuItem")
        '
        '查找重复记录ToolStripMenuItem
        '
        Me.查找重复记录ToolStripMenuItem.Name = "查找重复记录ToolStripMenuItem"
        resources.ApplyResources(Me.查找重复记录ToolStripMenuItem, "查找重复记录ToolStripMenuItem")
        '
        '查找重复记录2ToolStripMenuItem
        '
        Me.查找重复记录2ToolStripMenuItem.Name = "查找重复记录2ToolStripMenuItem"
        resources.ApplyResources(Me.查找重复记录2ToolStripMenuItem, "查找重复记录2ToolStripMenuItem")
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        resources.ApplyResources(Me.DToolStripMenuItem, "DToolStripMenuItem")
        '
        '添加测试数据ToolStripMenuItem
        '
        Me.添加测试数据ToolStripMenuItem.Name = "添加测试数据ToolStripMenuItem"
        resources.ApplyResources(Me.添加测试数据ToolStripMenuItem, "添加测试数据ToolStripMenuItem")
        '
        '原生数据ToolStripMenuItem
        '
        Me.原生数据ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsToolStripMenuItem})
        Me.原生数据ToolStripMenuItem.Name = "原生数据ToolStripMenuItem"
        resources.ApplyResources(Me.原生数据ToolStripMenuItem, "原生数据ToolStripMenuItem")
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        resources.ApplyResources(Me.ProductsToolStripMenuItem, "ProductsToolStripMenuItem")
        '
        'ToolStripButtonCategory
        '
        Me.ToolStripButtonCategory.Name = "ToolStripButtonCategory"
        resources.ApplyResources(Me.ToolStripButtonCategory, "ToolStripButtonCategory")
        '
        'ToolStripButtonSupllier
        '
        Me.ToolStripButtonSupllier.Name = "ToolStripButtonSupllier"
        resources.ApplyResources(Me.ToolStripButtonSupllier, "ToolStripButtonSupllier")
        '
        '商品名称替换ToolStripMenuItem
        '
        Me.商品名称替换ToolStripMenuItem.Name = "商品名称替换ToolStripMenuItem"
        resources.ApplyResources(Me.商品名称替换ToolStripMenuItem, "商品名称替换ToolStripMenuItem")
        '
        '批量设置ToolStripMenuItem
        '
        Me.批量设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem批量设置折扣, Me.MenuItem批量设置库存下限, Me.MenuItem批量替换名称, Me.MenuItem批量设置名称2序号, Me.MenuItem批量替换价格, Me.MenuItem批量替换价格2, Me.MenuItem批量替换价格3, Me.MenuItem批量替换价格4, Me.MenuItem批量设置价格2x价格1, Me.MenuItem批量设置类别, Me.MenuItem批量设置供应商, Me.MenuItem设置存放位置, Me.MenuItem自定义批量设置, Me.ToolStripSeparator14, Me.MenuItem批量打印条码, Me.MenuItem批量打印条码数量为库存, Me.MenuItem批量打印条码2, Me.MenuItem批量打印条码旧版, Me.ToolStripSeparator16, Me.MenuItem批量输出序列到销售, Me.MenuItem批量输出序列到销售数量为库存, Me.MenuItem批量更新商品供应商为最后一张进货单供应商, Me.MenuItem批量反冲数量新建进货单, Me.ToolStripSeparator12, Me.MenuItem批量改状态, Me.MenuItem批量用序号替换条码, Me.ToolStripMenuItem1, Me.MenuItem查找带http序号商品, Me.MenuItem上传到网站})
        Me.批量设置ToolStripMenuItem.Name = "批量设置ToolStripMenuItem"
        resources.ApplyResources(Me.批量设置ToolStripMenuItem, "批量设置ToolStripMenuItem")
        '
        'MenuItem批量设置折扣
        '
        Me.MenuItem批量设置折扣.Name = "MenuItem批量设置折扣"
        resources.ApplyResources(Me.MenuItem批量设置折扣, "MenuItem批量设置折扣")
        '
        'MenuItem批量设置库存下限
        '
        Me.MenuItem批量设置库存下限.Name = "MenuItem批量设置库存下限"
        resources.ApplyResources(Me.MenuItem批量设置库存下限, "MenuItem批量设置库存下限")
        '
        'MenuItem批量替换名称
        '
        Me.MenuItem批量替换名称.Name = "MenuItem批量替换名称"
        resources.ApplyResources(Me.MenuItem批量替换名称, "MenuItem批量替换名称")
        '
        'MenuItem批量设置名称2序号
        '
        Me.MenuItem批量设置名称2序号.Name = "MenuItem批量设置名称2序号"
        resources.ApplyResources(Me.MenuItem批量设置名称2序号, "MenuItem批量设置名称2序号")
        '
        'MenuItem批量替换价格
        '
        Me.MenuItem批量替换价格.Name = "MenuItem批量替换价格"
        resources.ApplyResources(Me.MenuItem批量替换价格, "MenuItem批量替换价格")
        '
        'MenuItem批量替换价格2
        '
        Me.MenuItem批量替换价格2.Name = "MenuItem批量替换价格2"
        resources.ApplyResources(Me.MenuItem批量替换价格2, "MenuItem批量替换价格2")
        '
        'MenuItem批量替换价格3
        '
        Me.MenuItem批量替换价格3.Name = "MenuItem批量替换价格3"
        resources.ApplyResources(Me.MenuItem批量替换价格3, "MenuItem批量替换价格3")
        '
        'MenuItem批量替换价格4
        '
        Me.MenuItem批量替换价格4.Name = "MenuItem批量替换价格4"
        resources.ApplyResources(Me.MenuItem批量替换价格4, "MenuItem批量替换价格4")
        '
        'MenuItem批量设置价格2x价格1
        '
        Me.MenuItem批量设置价格2x价格1.Name = "MenuItem批量设置价格2x价格1"
        resources.ApplyResources(Me.MenuItem批量设置价格2x价格1, "MenuItem批量设置价格2x价格1")
        '
        'MenuItem批量设置类别
        '
        Me.MenuItem批量设置类别.Name = "MenuItem批量设置类别"
        resources.ApplyResources(Me.MenuItem批量设置类别, "MenuItem批量设置类别")
        '
        'MenuItem批量设置供应商
        '
        Me.MenuItem批量设置供应商.Name = "MenuItem批量设置供应商"
        resources.ApplyResources(Me.MenuItem批量设置供应商, "MenuItem批量设置供应商")
        '
        'MenuItem设置存放位置
        '
        Me.MenuItem设置存放位置.Name = "MenuItem设置存放位置"
        resources.ApplyResources(Me.MenuItem设置存放位置, "MenuItem设置存放位置")
        '
        'MenuItem自定义批量设置
        '
        Me.MenuItem自定义批量设置.Name = "MenuItem自定义批量设置"
        resources.ApplyResources(Me.MenuItem自定义批量设置, "MenuItem自定义批量设置")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'MenuItem批量打印条码
        '
        Me.MenuItem批量打印条码.Name = "MenuItem批量打印条码"
        resources.ApplyResources(Me.MenuItem批量打印条码, "MenuItem批量打印条码")
        '
        'MenuItem批量打印条码数量为库存
        '
        Me.MenuItem批量打印条码数量为库存.Name = "MenuItem批量打印条码数量为库存"
        resources.ApplyResources(Me.MenuItem批量打印条码数量为库存, "MenuItem批量打印条码数量为库存")
        '
        'MenuItem批量打印条码2
        '
        Me.MenuItem批量打印条码2.Name = "MenuItem批量打印条码2"
        resources.ApplyResources(Me.MenuItem批量打印条码2, "MenuItem批量打印条码2")
        '
        'MenuItem批量打印条码旧版
        '
        Me.MenuItem批量打印条码旧版.Name = "MenuItem批量打印条码旧版"
        resources.ApplyResources(Me.MenuItem批量打印条码旧版, "MenuItem批量打印条码旧版")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'MenuItem批量输出序列到销售
        '
        Me.MenuItem批量输出序列到销售.Name = "MenuItem批量输出序列到销售"
        resources.ApplyResources(Me.MenuItem批量输出序列到销售, "MenuItem批量输出序列到销售")
        '
        'MenuItem批量输出序列到销售数量为库存
        '
        Me.MenuItem批量输出序列到销售数量为库存.Name = "MenuItem批量输出序列到销售数量为库存"
        resources.ApplyResources(Me.MenuItem批量输出序列到销售数量为库存, "MenuItem批量输出序列到销售数量为库存")
        '
        'MenuItem批量更新商品供应商为最后一张进货单供应商
        '
        Me.MenuItem批量更新商品供应商为最后一张进货单供应商.Name = "MenuItem批量更新商品供应商为最后一张进货单供应商"
        resources.ApplyResources(Me.MenuItem批量更新商品供应商为最后一张进货单供应商, "MenuItem批量更新商品供应商为最后一张进货单供应商")
        '
        'MenuItem批量反冲数量新建进货单
        '
        Me.MenuItem批量反冲数量新建进货单.Name = "MenuItem批量反冲数量新建进货单"
        resources.ApplyResources(Me.MenuItem批量反冲数量新建进货单, "MenuItem批量反冲数量新建进货单")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'MenuItem批量改状态
        '
        Me.MenuItem批量改状态.Name = "MenuItem批量改状态"
        resources.ApplyResources(Me.MenuItem批量改状态, "MenuItem批量改状态")
        '
        'MenuItem批量用序号替换条码
        '
        Me.MenuItem批量用序号替换条码.Name = "MenuItem批量用序号替换条码"
        resources.ApplyResources(Me.MenuItem批量用序号替换条码, "MenuItem批量用序号替换条码")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'MenuItem查找带http序号商品
        '
        Me.MenuItem查找带http序号商品.Name = "MenuItem查找带http序号商品"
        resources.ApplyResources(Me.MenuItem查找带http序号商品, "MenuItem查找带http序号商品")
        '
        'MenuItem上传到网站
        '
        Me.MenuItem上传到网站.Name = "MenuItem上传到网站"
        resources.ApplyResources(Me.MenuItem上传到网站, "MenuItem上传到网站")
        '
        '商品经营历程ToolStripMenuItem1
        '
        Me.商品经营历程ToolStripMenuItem1.Name = "商品经营历程ToolStripMenuItem1"
        resources.ApplyResources(Me.商品经营历程ToolStripMenuItem1, "商品经营历程ToolStripMenuItem1")
        '
        '列表所有价格ToolStripMenuItem
        '
        Me.列表所有价格ToolStripMenuItem.Name = "列表所有价格ToolStripMenuItem"
        resources.ApplyResources(Me.列表所有价格ToolStripMenuItem, "列表所有价格ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        '成品条码库ToolStripMenuItem
        '
        Me.成品条码库ToolStripMenuItem.Name = "成品条码库ToolStripMenuItem"
        resources.ApplyResources(Me.成品条码库ToolStripMenuItem, "成品条码库ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '导出图片betaToolStripMenuItem
        '
        Me.导出图片betaToolStripMenuItem.Name = "导出图片betaToolStripMenuItem"
        resources.ApplyResources(Me.导出图片betaToolStripMenuItem, "导出图片betaToolStripMenuItem")
        '
        '折扣功能ToolStripMenuItem
        '
        Me.折扣功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.折扣日期查询ToolStripMenuItem, Me.折扣日期今天ToolStripMenuItem, Me.去掉过期折扣ToolStripMenuItem})
        Me.折扣功能ToolStripMenuItem.Name = "折扣功能ToolStripMenuItem"
        resources.ApplyResources(Me.折扣功能ToolStripMenuItem, "折扣功能ToolStripMenuItem")
        '
        '折扣日期查询ToolStripMenuItem
        '
        Me.折扣日期查询ToolStripMenuItem.Name = "折扣日期查询ToolStripMenuItem"
        resources.ApplyResources(Me.折扣日期查询ToolStripMenuItem, "折扣日期查询ToolStripMenuItem")
        '
        '折扣日期今天ToolStripMenuItem
        '
        Me.折扣日期今天ToolStripMenuItem.Name = "折扣日期今天ToolStripMenuItem"
        resources.ApplyResources(Me.折扣日期今天ToolStripMenuItem, "折扣日期今天ToolStripMenuItem")
        '
        '去掉过期折扣ToolStripMenuItem
        '
        Me.去掉过期折扣ToolStripMenuItem.Name = "去掉过期折扣ToolStripMenuItem"
        resources.ApplyResources(Me.去掉过期折扣ToolStripMenuItem, "去掉过期折扣ToolStripMenuItem")
        '
        '分类图片目录ToolStripMenuItem
        '
        Me.分类图片目录ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.按供应商自动分类图片目录ToolStripMenuItem, Me.按类别名称自动分类图片目录ToolStripMenuItem, Me.按类别自动分类图片目录ToolStripMenuItem, Me.图片文件名改为编号ToolStripMenuItem, Me.图片文件名改为条码ToolStripMenuItem, Me.中讯商品图片附加程序ToolStripMenuItem})
        Me.分类图片目录ToolStripMenuItem.Name = "分类图片目录ToolStripMenuItem"
        resources.ApplyResources(Me.分类图片目录ToolStripMenuItem, "分类图片目录ToolStripMenuItem")
        '
        '按供应商自动分类图片目录ToolStripMenuItem
        '
        Me.按供应商自动分类图片目录ToolStripMenuItem.Name = "按供应商自动分类图片目录ToolStripMenuItem"
        resources.ApplyResources(Me.按供应商自动分类图片目录ToolStripMenuItem, "按供应商自动分类图片目录ToolStripMenuItem")
        '
        '按类别名称自动分类图片目录ToolStripMenuItem
        '
        Me.按类别名称自动分类图片目录ToolStripMenuItem.Name = "按类别名称自动分类图片目录ToolStripMenuItem"
        resources.ApplyResources(Me.按类别名称自动分类图片目录ToolStripMenuItem, "按类别名称自动分类图片目录ToolStripMenuItem")
        '
        '按类别自动分类图片目录ToolStripMenuItem
        '
        Me.按类别自动分类图片目录ToolStripMenuItem.Name = "按类别自动分类图片目录ToolStripMenuItem"
        resources.ApplyResources(Me.按类别自动分类图片目录ToolStripMenuItem, "按类别自动分类图片目录ToolStripMenuItem")
        '
        '图片文件名改为编号ToolStripMenuItem
        '
        Me.图片文件名改为编号ToolStripMenuItem.Name = "图片文件名改为编号ToolStripMenuItem"
        resources.ApplyResources(Me.图片文件名改为编号ToolStripMenuItem, "图片文件名改为编号ToolStripMenuItem")
        '
        '图片文件名改为条码ToolStripMenuItem
        '
        Me.图片文件名改为条码ToolStripMenuItem.Name = "图片文件名改为条码ToolStripMenuItem"
        resources.ApplyResources(Me.图片文件名改为条码ToolStripMenuItem, "图片文件名改为条码ToolStripMenuItem")
        '
        '中讯商品图片附加程序ToolStripMenuItem
        '
        Me.中讯商品图片附加程序ToolStripMenuItem.Name = "中讯商品图片附加程序ToolStripMenuItem"
        resources.ApplyResources(Me.中讯商品图片附加程序ToolStripMenuItem, "中讯商品图片附加程序ToolStripMenuItem")
        '
        '食品过期查询ToolStripMenuItem
        '
        Me.食品过期查询ToolStripMenuItem.Name = "食品过期查询ToolStripMenuItem"
        resources.ApplyResources(Me.食品过期查询ToolStripMenuItem, "食品过期查询ToolStripMenuItem")
        '
        '显示列ToolStripMenuItem
        '
        Me.显示列ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductList_Name2, Me.ToolStripMenuItemDtoStartDate, Me.折扣ToolStripMenuItem, Me.折扣过期日ToolStripMenuItem, Me.类别IDToolStripMenuItem, Me.供应商IDToolStripMenuItem, Me.税率ToolStripMenuItem, Me.存放位置ToolStripMenuItem, Me.备注ToolStripMenuItem, Me.ProductList_Status, Me.预定ToolStripMenuItem, Me.服务中锁定ToolStripMenuItem2, Me.销售量ToolStripMenuItem})
        Me.显示列ToolStripMenuItem.Name = "显示列ToolStripMenuItem"
        resources.ApplyResources(Me.显示列ToolStripMenuItem, "显示列ToolStripMenuItem")
        '
        'ProductList_Name2
        '
        Me.ProductList_Name2.Name = "ProductList_Name2"
        resources.ApplyResources(Me.ProductList_Name2, "ProductList_Name2")
        '
        'ToolStripMenuItemDtoStartDate
        '
        Me.ToolStripMenuItemDtoStartDate.Name = "ToolStripMenuItemDtoStartDate"
        resources.ApplyResources(Me.ToolStripMenuItemDtoStartDate, "ToolStripMenuItemDtoStartDate")
        '
        '折扣ToolStripMenuItem
        '
        Me.折扣ToolStripMenuItem.Name = "折扣ToolStripMenuItem"
        resources.ApplyResources(Me.折扣ToolStripMenuItem, "折扣ToolStripMenuItem")
        '
        '折扣过期日ToolStripMenuItem
        '
        Me.折扣过期日ToolStripMenuItem.Name = "折扣过期日ToolStripMenuItem"
        resources.ApplyResources(Me.折扣过期日ToolStripMenuItem, "折扣过期日ToolStripMenuItem")
        '
        '类别IDToolStripMenuItem
        '
        Me.类别IDToolStripMenuItem.Name = "类别IDToolStripMenuItem"
        resources.ApplyResources(Me.类别IDToolStripMenuItem, "类别IDToolStripMenuItem")
        '
        '供应商IDToolStripMenuItem
        '
        Me.供应商IDToolStripMenuItem.Name = "供应商IDToolStripMenuItem"
        resources.ApplyResources(Me.供应商IDToolStripMenuItem, "供应商IDToolStripMenuItem")
        '
        '税率ToolStripMenuItem
        '
        Me.税率ToolStripMenuItem.Name = "税率ToolStripMenuItem"
        resources.ApplyResources(Me.税率ToolStripMenuItem, "税率ToolStripMenuItem")
        '
        '存放位置ToolStripMenuItem
        '
        Me.存放位置ToolStripMenuItem.Name = "存放位置ToolStripMenuItem"
        resources.ApplyResources(Me.存放位置ToolStripMenuItem, "存放位置ToolStripMenuItem")
        '
        '备注ToolStripMenuItem
        '
        Me.备注ToolStripMenuItem.Name = "备注ToolStripMenuItem"
        resources.ApplyResources(Me.备注ToolStripMenuItem, "备注ToolStripMenuItem")
        '
        'ProductList_Status
        '
        Me.ProductList_Status.Name = "ProductList_Status"
        resources.ApplyResources(Me.ProductList_Status, "ProductList_Status")
        '
        '预定ToolStripMenuItem
        '
        Me.预定ToolStripMenuItem.Name = "预定ToolStripMenuItem"
        resources.ApplyResources(Me.预定ToolStripMenuItem, "预定ToolStripMenuItem")
        '
        '服务中锁定ToolStripMenuItem2
        '
        Me.服务中锁定ToolStripMenuItem2.Name = "服务中锁定ToolStripMenuItem2"
        resources.ApplyResources(Me.服务中锁定ToolStripMenuItem2, "服务中锁定ToolStripMenuItem2")
        '
        '销售量ToolStripMenuItem
        '
        Me.销售量ToolStripMenuItem.Name = "销售量ToolStripMenuItem"
        resources.ApplyResources(Me.销售量ToolStripMenuItem, "销售量ToolStripMenuItem")
        '
        'menu显示列
        '
        Me.menu显示列.Name = "menu显示列"
        resources.ApplyResources(Me.menu显示列, "menu显示列")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButtonConfig
        '
        resources.ApplyResources(Me.ToolStripButtonConfig, "ToolStripButtonConfig")
        Me.ToolStripButtonConfig.Name = "ToolStripButtonConfig"
        '
        'ToolStripButtonIMPBARCODE
        '
        Me.ToolStripButtonIMPBARCODE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonIMPBARCODE, "ToolStripButtonIMPBARCODE")
        Me.ToolStripButtonIMPBARCODE.Name = "ToolStripButtonIMPBARCODE"
        '
        'ToolStripButton打印标签
        '
        Me.ToolStripButton打印标签.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton打印标签, "ToolStripButton打印标签")
        Me.ToolStripButton打印标签.Name = "ToolStripButton打印标签"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Menu.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        Me.SaveFileDialog.RestoreDirectory = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "Menu.txt"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        Me.OpenFileDialog.InitialDirectory = "Bakup"
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBoxSqlType
        '
        Me.ComboBoxSqlType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxSqlType, "ComboBoxSqlType")
        Me.ComboBoxSqlType.FormattingEnabled = True
        Me.ComboBoxSqlType.Items.AddRange(New Object() {resources.GetString("ComboBoxSqlType.Items"), resources.GetString("ComboBoxSqlType.Items1"), resources.GetString("ComboBoxSqlType.Items2"), resources.GetString("ComboBoxSqlType.Items3"), resources.GetString("ComboBoxSqlType.Items4"), resources.GetString("ComboBoxSqlType.Items5"), resources.GetString("ComboBoxSqlType.Items6")})
        Me.ComboBoxSqlType.Name = "ComboBoxSqlType"
        '
        'LabelMsg
        '
        resources.ApplyResources(Me.LabelMsg, "LabelMsg")
        Me.LabelMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Name = "LabelMsg"
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'CheckBoxPrice
        '
        resources.ApplyResources(Me.CheckBoxPrice, "CheckBoxPrice")
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ButtonPrn
        '
        resources.ApplyResources(Me.ButtonPrn, "ButtonPrn")
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'TimerFind
        '
        Me.TimerFind.Interval = 1000
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TimerShowPic
        '
        Me.TimerShowPic.Interval = 400
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.BackColor = System.Drawing.Color.White
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LabelStockTotal
        '
        resources.ApplyResources(Me.LabelStockTotal, "LabelStockTotal")
        Me.LabelStockTotal.Name = "LabelStockTotal"
        '
        'CheckBoxStockFill
        '
        resources.ApplyResources(Me.CheckBoxStockFill, "CheckBoxStockFill")
        Me.CheckBoxStockFill.Name = "CheckBoxStockFill"
        Me.CheckBoxStockFill.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {276447231, 23283, 0, 0})
        '
        'ComboBoxStatus
        '
        resources.ApplyResources(Me.ComboBoxStatus, "ComboBoxStatus")
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {resources.GetString("ComboBoxStatus.Items"), resources.GetString("ComboBoxStatus.Items1"), resources.GetString("ComboBoxStatus.Items2"), resources.GetString("ComboBoxStatus.Items3"), resources.GetString("ComboBoxStatus.Items4"), resources.GetString("ComboBoxStatus.Items5"), resources.GetString("ComboBoxStatus.Items6"), resources.GetString("ComboBoxStatus.Items7"), resources.GetString("ComboBoxStatus.Items8")})
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = Global.My.MySettings.Default.RopaBusca
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "RopaBusca", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'ButtonExp
        '
        resources.ApplyResources(Me.ButtonExp, "ButtonExp")
        Me.ButtonExp.Image = Global.My.Resources.Resources.action_save
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'Button显示隐藏类别供应商选择器
        '
        resources.ApplyResources(Me.Button显示隐藏类别供应商选择器, "Button显示隐藏类别供应商选择器")
        Me.Button显示隐藏类别供应商选择器.Name = "Button显示隐藏类别供应商选择器"
        Me.Button显示隐藏类别供应商选择器.UseVisualStyleBackColor = True
        '
        'ButtonAWSSHOW
        '
        resources.ApplyResources(Me.ButtonAWSSHOW, "ButtonAWSSHOW")
        Me.ButtonAWSSHOW.Name = "ButtonAWSSHOW"
        Me.ButtonAWSSHOW.UseVisualStyleBackColor = True
        '
        'ButtonRefresh
        '
        resources.ApplyResources(Me.ButtonRefresh, "ButtonRefresh")
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'ComboBoxFillDates
        '
        Me.ComboBoxFillDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFillDates, "ComboBoxFillDates")
        Me.ComboBoxFillDates.FormattingEnabled = True
        Me.ComboBoxFillDates.Items.AddRange(New Object() {resources.GetString("ComboBoxFillDates.Items"), resources.GetString("ComboBoxFillDates.Items1"), resources.GetString("ComboBoxFillDates.Items2"), resources.GetString("ComboBoxFillDates.Items3")})
        Me.ComboBoxFillDates.Name = "ComboBoxFillDates"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox日期优先)
        Me.GroupBox1.Controls.Add(Me.ComboBoxFillDates)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox日期优先
        '
        resources.ApplyResources(Me.CheckBox日期优先, "CheckBox日期优先")
        Me.CheckBox日期优先.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox日期优先.Name = "CheckBox日期优先"
        Me.CheckBox日期优先.UseVisualStyleBackColor = True
        '
        'ButtonHtml
        '
        resources.ApplyResources(Me.ButtonHtml, "ButtonHtml")
        Me.ButtonHtml.Image = Global.My.Resources.Resources.action_earth
        Me.ButtonHtml.Name = "ButtonHtml"
        Me.ButtonHtml.UseVisualStyleBackColor = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'TimerShowPic2
        '
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'Suppliers1TableAdapter
        '
        Me.Suppliers1TableAdapter.ClearBeforeFill = True
        '
        'TimerEnableFindBtn
        '
        Me.TimerEnableFindBtn.Interval = 3000
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'Timer后台进度
        '
        Me.Timer后台进度.Interval = 3000
        '
        'Chkbox组合条件
        '
        resources.ApplyResources(Me.Chkbox组合条件, "Chkbox组合条件")
        Me.Chkbox组合条件.ForeColor = System.Drawing.Color.Blue
        Me.Chkbox组合条件.Name = "Chkbox组合条件"
        Me.Chkbox组合条件.UseVisualStyleBackColor = True
        '
        'FormProduct
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Chkbox组合条件)
        Me.Controls.Add(Me.ButtonHtml)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.ButtonCaBack)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.ButtonAWSSHOW)
        Me.Controls.Add(Me.Button显示隐藏类别供应商选择器)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.SplitContainer总容器)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.CheckBoxStockFill)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.ComboBoxStatus)
        Me.Controls.Add(Me.CheckBoxPrice)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelStockTotal)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonPrn)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxSqlType)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.LabelMsg)
        Me.Controls.Add(Me.WebBrowser1)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.Name = "FormProduct"
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer总容器.Panel1.ResumeLayout(False)
        Me.SplitContainer总容器.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer总容器, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer总容器.ResumeLayout(False)
        Me.SplitContainer类别供应商.Panel1.ResumeLayout(False)
        Me.SplitContainer类别供应商.Panel1.PerformLayout()
        Me.SplitContainer类别供应商.Panel2.ResumeLayout(False)
        Me.SplitContainer类别供应商.Panel2.PerformLayout()
        CType(Me.SplitContainer类别供应商, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer类别供应商.ResumeLayout(False)
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Suppliers1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
