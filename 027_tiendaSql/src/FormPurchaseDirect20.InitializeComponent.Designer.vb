Namespace tienda_Sql
Partial Class FormPurchaseDirect20
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SupplierIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPurchaseDirect20))
        Dim CategoryIDLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgv录入 = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suppelier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhotoPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plength = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pheight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Button粘贴 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBoxSale = New System.Windows.Forms.CheckBox()
        Me.dgv商品 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgv商品查找 = New System.Windows.Forms.DataGridView()
        Me.UserCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice222 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPuTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceLabel1 = New System.Windows.Forms.Label()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBoxUpdate1 = New System.Windows.Forms.CheckBox()
        Me.PricePurchaseLabel1 = New System.Windows.Forms.Label()
        Me.ButtonAddSuoolier = New System.Windows.Forms.Button()
        Me.ButtonAddCategory = New System.Windows.Forms.Button()
        Me.ProductNameLabel1 = New System.Windows.Forms.Label()
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierIDComboBox = New System.Windows.Forms.ComboBox()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitPrice2Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelSupJSON = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBoxASM_REF_Repeat = New System.Windows.Forms.CheckBox()
        Me.CheckBoxProductEditor20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRounding = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR1 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxRemoveXXcode = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CheckBoxSmartUsercode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRemark2P2 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEAN13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSQLBeta = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDtoRemark = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUseSelectUpdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxStorageLocation = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQ2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQ1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxName2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSupplier = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFamilia = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNoAddStock = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonImp2LaysPhoto = New System.Windows.Forms.Button()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxUpDateBarcode = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.RadioButtonAsk = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUpdateAll = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownPrice = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.通用SQLSERVER数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GWPOS单文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaihuiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.正大新版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bohao博浩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.意大利欧华商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.意大利BOSONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.意大利云销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.UserCodeLabel1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ButtonImport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ButtonImportFromCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonImportASM1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonImportASM2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonImportASM3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonImportExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.测试版客户导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户信息导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商信息导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button处理 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.buttonClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonRemoveChn = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonStop1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.一万测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试执行添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button执行添加 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.LabelMsg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDropDownButtonConfig = New System.Windows.Forms.ToolStripDropDownButton()
        Me.名字为空自动复制编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自由编辑模式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用自定义格式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu显示列 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TimerWaitandAutoAdd = New System.Windows.Forms.Timer(Me.components)
        SupplierIDLabel = New System.Windows.Forms.Label()
        CategoryIDLabel = New System.Windows.Forms.Label()
        CType(Me.dgv录入, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv商品查找, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SupplierIDLabel
        '
        resources.ApplyResources(SupplierIDLabel, "SupplierIDLabel")
        SupplierIDLabel.Name = "SupplierIDLabel"
        '
        'CategoryIDLabel
        '
        resources.ApplyResources(CategoryIDLabel, "CategoryIDLabel")
        CategoryIDLabel.Name = "CategoryIDLabel"
        '
        'dgv录入
        '
        resources.ApplyResources(Me.dgv录入, "dgv录入")
        Me.dgv录入.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv录入.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.dgv录入.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.BarCode, Me.ProductName, Me.PricePurchase, Me.UnitPrice, Me.QuantityPerUnit2nd, Me.QuantityPerUnit, Me.Quantity, Me.UnitPrice2, Me.dto, Me.remark, Me.UnitPrice3, Me.UnitPrice4, Me.Iva, Me.Categoria, Me.Suppelier, Me.ProductName2, Me.Categoria2, Me.StorageLocation, Me.PhotoPath, Me.StockName, Me.fjson, Me.Plength, Me.Pwidth, Me.Pheight, Me.Pweight})
        Me.dgv录入.Name = "dgv录入"
        Me.dgv录入.RowTemplate.Height = 23
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 150.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        DataGridViewCellStyle1.Format = "N2"
        Me.PricePurchase.DefaultCellStyle = DataGridViewCellStyle1
        Me.PricePurchase.FillWeight = 70.0!
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.UnitPrice.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.FillWeight = 70.0!
        resources.ApplyResources(Me.QuantityPerUnit2nd, "QuantityPerUnit2nd")
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit.FillWeight = 70.0!
        resources.ApplyResources(Me.QuantityPerUnit, "QuantityPerUnit")
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle3
        Me.Quantity.FillWeight = 70.0!
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.Name = "Quantity"
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        Me.UnitPrice2.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice2, "UnitPrice2")
        Me.UnitPrice2.Name = "UnitPrice2"
        '
        'dto
        '
        Me.dto.DataPropertyName = "dto"
        Me.dto.FillWeight = 70.0!
        resources.ApplyResources(Me.dto, "dto")
        Me.dto.Name = "dto"
        '
        'remark
        '
        Me.remark.DataPropertyName = "remark"
        resources.ApplyResources(Me.remark, "remark")
        Me.remark.Name = "remark"
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        Me.UnitPrice3.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice3, "UnitPrice3")
        Me.UnitPrice3.Name = "UnitPrice3"
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        Me.UnitPrice4.FillWeight = 70.0!
        resources.ApplyResources(Me.UnitPrice4, "UnitPrice4")
        Me.UnitPrice4.Name = "UnitPrice4"
        '
        'Iva
        '
        Me.Iva.DataPropertyName = "Iva"
        Me.Iva.FillWeight = 60.0!
        resources.ApplyResources(Me.Iva, "Iva")
        Me.Iva.Name = "Iva"
        '
        'Categoria
        '
        Me.Categoria.DataPropertyName = "Categoria"
        Me.Categoria.FillWeight = 70.0!
        resources.ApplyResources(Me.Categoria, "Categoria")
        Me.Categoria.Name = "Categoria"
        '
        'Suppelier
        '
        Me.Suppelier.DataPropertyName = "Suppelier"
        Me.Suppelier.FillWeight = 70.0!
        resources.ApplyResources(Me.Suppelier, "Suppelier")
        Me.Suppelier.Name = "Suppelier"
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.FillWeight = 70.0!
        resources.ApplyResources(Me.ProductName2, "ProductName2")
        Me.ProductName2.Name = "ProductName2"
        '
        'Categoria2
        '
        Me.Categoria2.FillWeight = 70.0!
        resources.ApplyResources(Me.Categoria2, "Categoria2")
        Me.Categoria2.Name = "Categoria2"
        '
        'StorageLocation
        '
        Me.StorageLocation.FillWeight = 70.0!
        resources.ApplyResources(Me.StorageLocation, "StorageLocation")
        Me.StorageLocation.Name = "StorageLocation"
        '
        'PhotoPath
        '
        resources.ApplyResources(Me.PhotoPath, "PhotoPath")
        Me.PhotoPath.Name = "PhotoPath"
        '
        'StockName
        '
        resources.ApplyResources(Me.StockName, "StockName")
        Me.StockName.Name = "StockName"
        '
        'fjson
        '
        resources.ApplyResources(Me.fjson, "fjson")
        Me.fjson.Name = "fjson"
        '
        'Plength
        '
        resources.ApplyResources(Me.Plength, "Plength")
        Me.Plength.Name = "Plength"
        '
        'Pwidth
        '
        resources.ApplyResources(Me.Pwidth, "Pwidth")
        Me.Pwidth.Name = "Pwidth"
        '
        'Pheight
        '
        resources.ApplyResources(Me.Pheight, "Pheight")
        Me.Pheight.Name = "Pheight"
        '
        'Pweight
        '
        resources.ApplyResources(Me.Pweight, "Pweight")
        Me.Pweight.Name = "Pweight"
        '
        'ButtonAdd
        '
        resources.ApplyResources(Me.ButtonAdd, "ButtonAdd")
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "CompraPlan.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        Me.SaveFileDialog.RestoreDirectory = True
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Button粘贴
        '
        resources.ApplyResources(Me.Button粘贴, "Button粘贴")
        Me.Button粘贴.Name = "Button粘贴"
        Me.Button粘贴.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBoxSale)
        Me.TabPage1.Controls.Add(Me.dgv商品)
        Me.TabPage1.Controls.Add(Me.dgv录入)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.dgv商品查找)
        Me.TabPage1.Controls.Add(Me.UnitPriceLabel1)
        Me.TabPage1.Controls.Add(Me.CheckBoxUpdate1)
        Me.TabPage1.Controls.Add(Me.PricePurchaseLabel1)
        Me.TabPage1.Controls.Add(Me.ButtonAddSuoolier)
        Me.TabPage1.Controls.Add(Me.ButtonAddCategory)
        Me.TabPage1.Controls.Add(Me.ProductNameLabel1)
        Me.TabPage1.Controls.Add(Me.CategoryIDComboBox)
        Me.TabPage1.Controls.Add(Me.SupplierIDComboBox)
        Me.TabPage1.Controls.Add(SupplierIDLabel)
        Me.TabPage1.Controls.Add(CategoryIDLabel)
        Me.TabPage1.Controls.Add(Me.UnitPrice2Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.LabelSupJSON)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBoxSale
        '
        resources.ApplyResources(Me.CheckBoxSale, "CheckBoxSale")
        Me.CheckBoxSale.Name = "CheckBoxSale"
        Me.CheckBoxSale.UseVisualStyleBackColor = True
        '
        'dgv商品
        '
        resources.ApplyResources(Me.dgv商品, "dgv商品")
        Me.dgv商品.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv商品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv商品.Name = "dgv商品"
        Me.dgv商品.RowTemplate.Height = 23
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Name = "Label3"
        '
        'dgv商品查找
        '
        Me.dgv商品查找.AllowUserToAddRows = False
        Me.dgv商品查找.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dgv商品查找, "dgv商品查找")
        Me.dgv商品查找.AutoGenerateColumns = False
        Me.dgv商品查找.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv商品查找.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.dgv商品查找.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode1, Me.BarCode1, Me.ProductName1, Me.QuantityPerUnit1, Me.QuantityPerUnit2nd1, Me.PricePurchase1, Me.UnitPrice1, Me.UnitPrice222, Me.QuantityTotal, Me.ColumnPuTotal, Me.ProductID})
        Me.dgv商品查找.DataSource = Me.ProductsBindingSource
        Me.dgv商品查找.Name = "dgv商品查找"
        Me.dgv商品查找.ReadOnly = True
        Me.dgv商品查找.RowHeadersVisible = False
        Me.dgv商品查找.RowTemplate.Height = 23
        Me.dgv商品查找.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'UserCode1
        '
        Me.UserCode1.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode1, "UserCode1")
        Me.UserCode1.Name = "UserCode1"
        Me.UserCode1.ReadOnly = True
        '
        'BarCode1
        '
        Me.BarCode1.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode1, "BarCode1")
        Me.BarCode1.Name = "BarCode1"
        Me.BarCode1.ReadOnly = True
        '
        'ProductName1
        '
        Me.ProductName1.DataPropertyName = "ProductName"
        resources.ApplyResources(Me.ProductName1, "ProductName1")
        Me.ProductName1.Name = "ProductName1"
        Me.ProductName1.ReadOnly = True
        '
        'QuantityPerUnit1
        '
        Me.QuantityPerUnit1.DataPropertyName = "QuantityPerUnit"
        resources.ApplyResources(Me.QuantityPerUnit1, "QuantityPerUnit1")
        Me.QuantityPerUnit1.Name = "QuantityPerUnit1"
        Me.QuantityPerUnit1.ReadOnly = True
        '
        'QuantityPerUnit2nd1
        '
        Me.QuantityPerUnit2nd1.DataPropertyName = "QuantityPerUnit2nd"
        resources.ApplyResources(Me.QuantityPerUnit2nd1, "QuantityPerUnit2nd1")
        Me.QuantityPerUnit2nd1.Name = "QuantityPerUnit2nd1"
        Me.QuantityPerUnit2nd1.ReadOnly = True
        '
        'PricePurchase1
        '
        Me.PricePurchase1.DataPropertyName = "PricePurchase"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.PricePurchase1.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.PricePurchase1, "PricePurchase1")
        Me.PricePurchase1.Name = "PricePurchase1"
        Me.PricePurchase1.ReadOnly = True
        '
        'UnitPrice1
        '
        Me.UnitPrice1.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPrice1, "UnitPrice1")
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.ReadOnly = True
        '
        'UnitPrice222
        '
        Me.UnitPrice222.DataPropertyName = "UnitPrice2"
        resources.ApplyResources(Me.UnitPrice222, "UnitPrice222")
        Me.UnitPrice222.Name = "UnitPrice222"
        Me.UnitPrice222.ReadOnly = True
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "UnitsInStock"
        resources.ApplyResources(Me.QuantityTotal, "QuantityTotal")
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        '
        'ColumnPuTotal
        '
        resources.ApplyResources(Me.ColumnPuTotal, "ColumnPuTotal")
        Me.ColumnPuTotal.Name = "ColumnPuTotal"
        Me.ColumnPuTotal.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'UnitPriceLabel1
        '
        Me.UnitPriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UnitPrice", True))
        resources.ApplyResources(Me.UnitPriceLabel1, "UnitPriceLabel1")
        Me.UnitPriceLabel1.Name = "UnitPriceLabel1"
        '
        'ProductsRemoteBindingSource
        '
        Me.ProductsRemoteBindingSource.DataMember = "ProductsRemote"
        Me.ProductsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CheckBoxUpdate1
        '
        resources.ApplyResources(Me.CheckBoxUpdate1, "CheckBoxUpdate1")
        Me.CheckBoxUpdate1.Checked = My.MySettings.Default.PurchaseUpdateSupplier
        Me.CheckBoxUpdate1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PurchaseUpdateSupplier", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUpdate1.Name = "CheckBoxUpdate1"
        Me.CheckBoxUpdate1.UseVisualStyleBackColor = True
        '
        'PricePurchaseLabel1
        '
        Me.PricePurchaseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "PricePurchase", True))
        resources.ApplyResources(Me.PricePurchaseLabel1, "PricePurchaseLabel1")
        Me.PricePurchaseLabel1.Name = "PricePurchaseLabel1"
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
        'ProductNameLabel1
        '
        Me.ProductNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "ProductName", True))
        resources.ApplyResources(Me.ProductNameLabel1, "ProductNameLabel1")
        Me.ProductNameLabel1.Name = "ProductNameLabel1"
        '
        'CategoryIDComboBox
        '
        resources.ApplyResources(Me.CategoryIDComboBox, "CategoryIDComboBox")
        Me.CategoryIDComboBox.DataSource = Me.CategoriesBindingSource
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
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
        Me.SupplierIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductsBindingSource, "SupplierID", True))
        Me.SupplierIDComboBox.DataSource = Me.SuppliersBindingSource
        Me.SupplierIDComboBox.DisplayMember = "CompanyName"
        Me.SupplierIDComboBox.FormattingEnabled = True
        Me.SupplierIDComboBox.Name = "SupplierIDComboBox"
        Me.SupplierIDComboBox.ValueMember = "SupplierID"
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'UnitPrice2Label1
        '
        Me.UnitPrice2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UnitPrice2", True))
        resources.ApplyResources(Me.UnitPrice2Label1, "UnitPrice2Label1")
        Me.UnitPrice2Label1.Name = "UnitPrice2Label1"
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "BarCode", True))
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LabelSupJSON
        '
        resources.ApplyResources(Me.LabelSupJSON, "LabelSupJSON")
        Me.LabelSupJSON.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "fjson", True))
        Me.LabelSupJSON.Name = "LabelSupJSON"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBoxASM_REF_Repeat)
        Me.TabPage3.Controls.Add(Me.CheckBoxProductEditor20)
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.CheckBoxRounding)
        Me.TabPage3.Controls.Add(Me.CheckBoxR1)
        Me.TabPage3.Controls.Add(Me.LinkLabel10)
        Me.TabPage3.Controls.Add(Me.CheckBoxRemoveXXcode)
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.NumericUpDown7)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.CheckBoxSmartUsercode)
        Me.TabPage3.Controls.Add(Me.CheckBoxRemark2P2)
        Me.TabPage3.Controls.Add(Me.LinkLabel5)
        Me.TabPage3.Controls.Add(Me.CheckBox8)
        Me.TabPage3.Controls.Add(Me.CheckBoxEAN13)
        Me.TabPage3.Controls.Add(Me.CheckBoxSQLBeta)
        Me.TabPage3.Controls.Add(Me.CheckBoxDtoRemark)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.CheckBoxUseSelectUpdate)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.CheckBoxNoAddStock)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.NumericUpDownPrice)
        Me.TabPage3.Controls.Add(Me.CheckBoxPrice)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBoxASM_REF_Repeat
        '
        resources.ApplyResources(Me.CheckBoxASM_REF_Repeat, "CheckBoxASM_REF_Repeat")
        Me.CheckBoxASM_REF_Repeat.Name = "CheckBoxASM_REF_Repeat"
        Me.CheckBoxASM_REF_Repeat.UseVisualStyleBackColor = True
        '
        'CheckBoxProductEditor20
        '
        resources.ApplyResources(Me.CheckBoxProductEditor20, "CheckBoxProductEditor20")
        Me.CheckBoxProductEditor20.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.CheckBoxProductEditor20.Name = "CheckBoxProductEditor20"
        Me.CheckBoxProductEditor20.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Checked = My.MySettings.Default.PucharseDirectAutoExt
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PucharseDirectAutoExt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBoxRounding
        '
        resources.ApplyResources(Me.CheckBoxRounding, "CheckBoxRounding")
        Me.CheckBoxRounding.Checked = My.MySettings.Default.SQL_Rounding
        Me.CheckBoxRounding.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQL_Rounding", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxRounding.Name = "CheckBoxRounding"
        Me.CheckBoxRounding.UseVisualStyleBackColor = True
        '
        'CheckBoxR1
        '
        resources.ApplyResources(Me.CheckBoxR1, "CheckBoxR1")
        Me.CheckBoxR1.Name = "CheckBoxR1"
        Me.CheckBoxR1.UseVisualStyleBackColor = True
        '
        'LinkLabel10
        '
        resources.ApplyResources(Me.LinkLabel10, "LinkLabel10")
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.TabStop = True
        '
        'CheckBoxRemoveXXcode
        '
        resources.ApplyResources(Me.CheckBoxRemoveXXcode, "CheckBoxRemoveXXcode")
        Me.CheckBoxRemoveXXcode.Name = "CheckBoxRemoveXXcode"
        Me.CheckBoxRemoveXXcode.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = My.MySettings.Default.ProductSAddDt
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductSAddDt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ProgressBarStep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Value = My.MySettings.Default.ProgressBarStep
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'CheckBoxSmartUsercode
        '
        resources.ApplyResources(Me.CheckBoxSmartUsercode, "CheckBoxSmartUsercode")
        Me.CheckBoxSmartUsercode.Checked = My.MySettings.Default.AutoAddUserCode
        Me.CheckBoxSmartUsercode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAddUserCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSmartUsercode.Name = "CheckBoxSmartUsercode"
        Me.CheckBoxSmartUsercode.UseVisualStyleBackColor = True
        '
        'CheckBoxRemark2P2
        '
        resources.ApplyResources(Me.CheckBoxRemark2P2, "CheckBoxRemark2P2")
        Me.CheckBoxRemark2P2.Checked = My.MySettings.Default.ProductSRemarkToPname2
        Me.CheckBoxRemark2P2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductSRemarkToPname2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxRemark2P2.Name = "CheckBoxRemark2P2"
        Me.CheckBoxRemark2P2.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        resources.ApplyResources(Me.LinkLabel5, "LinkLabel5")
        Me.LinkLabel5.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabStop = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBoxEAN13
        '
        resources.ApplyResources(Me.CheckBoxEAN13, "CheckBoxEAN13")
        Me.CheckBoxEAN13.Name = "CheckBoxEAN13"
        Me.CheckBoxEAN13.UseVisualStyleBackColor = True
        '
        'CheckBoxSQLBeta
        '
        resources.ApplyResources(Me.CheckBoxSQLBeta, "CheckBoxSQLBeta")
        Me.CheckBoxSQLBeta.Checked = My.MySettings.Default.SQL_Import
        Me.CheckBoxSQLBeta.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQL_Import", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLBeta.Name = "CheckBoxSQLBeta"
        Me.CheckBoxSQLBeta.UseVisualStyleBackColor = True
        '
        'CheckBoxDtoRemark
        '
        resources.ApplyResources(Me.CheckBoxDtoRemark, "CheckBoxDtoRemark")
        Me.CheckBoxDtoRemark.Name = "CheckBoxDtoRemark"
        Me.CheckBoxDtoRemark.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = My.MySettings.Default.ImpDirectPrice2
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpDirectPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSelectUpdate
        '
        resources.ApplyResources(Me.CheckBoxUseSelectUpdate, "CheckBoxUseSelectUpdate")
        Me.CheckBoxUseSelectUpdate.Name = "CheckBoxUseSelectUpdate"
        Me.CheckBoxUseSelectUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxStorageLocation)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBoxQ2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxQ1)
        Me.GroupBox2.Controls.Add(Me.CheckBoxName2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxSupplier)
        Me.GroupBox2.Controls.Add(Me.CheckBoxFamilia)
        Me.GroupBox2.Controls.Add(Me.CheckBoxIva)
        Me.GroupBox2.Controls.Add(Me.CheckBoxP4)
        Me.GroupBox2.Controls.Add(Me.CheckBoxP3)
        Me.GroupBox2.Controls.Add(Me.CheckBoxP2)
        Me.GroupBox2.Controls.Add(Me.CheckBox36)
        Me.GroupBox2.Controls.Add(Me.CheckBox35)
        Me.GroupBox2.Controls.Add(Me.CheckBox30)
        Me.GroupBox2.Controls.Add(Me.CheckBoxP1)
        Me.GroupBox2.Controls.Add(Me.CheckBox31)
        Me.GroupBox2.Controls.Add(Me.CheckBox33)
        Me.GroupBox2.Controls.Add(Me.CheckBox32)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBoxStorageLocation
        '
        resources.ApplyResources(Me.CheckBoxStorageLocation, "CheckBoxStorageLocation")
        Me.CheckBoxStorageLocation.Name = "CheckBoxStorageLocation"
        Me.CheckBoxStorageLocation.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = My.MySettings.Default.PucharseDirectUpdateStock
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "StockEdit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PucharseDirectUpdateStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = My.MySettings.Default.StockEdit
        '
        'CheckBoxQ2
        '
        resources.ApplyResources(Me.CheckBoxQ2, "CheckBoxQ2")
        Me.CheckBoxQ2.Name = "CheckBoxQ2"
        Me.CheckBoxQ2.UseVisualStyleBackColor = True
        '
        'CheckBoxQ1
        '
        resources.ApplyResources(Me.CheckBoxQ1, "CheckBoxQ1")
        Me.CheckBoxQ1.Name = "CheckBoxQ1"
        Me.CheckBoxQ1.UseVisualStyleBackColor = True
        '
        'CheckBoxName2
        '
        resources.ApplyResources(Me.CheckBoxName2, "CheckBoxName2")
        Me.CheckBoxName2.Name = "CheckBoxName2"
        Me.CheckBoxName2.UseVisualStyleBackColor = True
        '
        'CheckBoxSupplier
        '
        resources.ApplyResources(Me.CheckBoxSupplier, "CheckBoxSupplier")
        Me.CheckBoxSupplier.Name = "CheckBoxSupplier"
        Me.CheckBoxSupplier.UseVisualStyleBackColor = True
        '
        'CheckBoxFamilia
        '
        resources.ApplyResources(Me.CheckBoxFamilia, "CheckBoxFamilia")
        Me.CheckBoxFamilia.Name = "CheckBoxFamilia"
        Me.CheckBoxFamilia.UseVisualStyleBackColor = True
        '
        'CheckBoxIva
        '
        resources.ApplyResources(Me.CheckBoxIva, "CheckBoxIva")
        Me.CheckBoxIva.Name = "CheckBoxIva"
        Me.CheckBoxIva.UseVisualStyleBackColor = True
        '
        'CheckBoxP4
        '
        resources.ApplyResources(Me.CheckBoxP4, "CheckBoxP4")
        Me.CheckBoxP4.Name = "CheckBoxP4"
        Me.CheckBoxP4.UseVisualStyleBackColor = True
        '
        'CheckBoxP3
        '
        resources.ApplyResources(Me.CheckBoxP3, "CheckBoxP3")
        Me.CheckBoxP3.Name = "CheckBoxP3"
        Me.CheckBoxP3.UseVisualStyleBackColor = True
        '
        'CheckBoxP2
        '
        resources.ApplyResources(Me.CheckBoxP2, "CheckBoxP2")
        Me.CheckBoxP2.Name = "CheckBoxP2"
        Me.CheckBoxP2.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBoxP1
        '
        resources.ApplyResources(Me.CheckBoxP1, "CheckBoxP1")
        Me.CheckBoxP1.Name = "CheckBoxP1"
        Me.CheckBoxP1.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBoxNoAddStock
        '
        resources.ApplyResources(Me.CheckBoxNoAddStock, "CheckBoxNoAddStock")
        Me.CheckBoxNoAddStock.Name = "CheckBoxNoAddStock"
        Me.CheckBoxNoAddStock.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ButtonImp2LaysPhoto)
        Me.GroupBox1.Controls.Add(Me.LinkLabel6)
        Me.GroupBox1.Controls.Add(Me.CheckBoxUpDateBarcode)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.RadioButtonAsk)
        Me.GroupBox1.Controls.Add(Me.RadioButtonUpdateAll)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ButtonImp2LaysPhoto
        '
        resources.ApplyResources(Me.ButtonImp2LaysPhoto, "ButtonImp2LaysPhoto")
        Me.ButtonImp2LaysPhoto.Name = "ButtonImp2LaysPhoto"
        Me.ButtonImp2LaysPhoto.UseVisualStyleBackColor = True
        '
        'LinkLabel6
        '
        resources.ApplyResources(Me.LinkLabel6, "LinkLabel6")
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.TabStop = True
        '
        'CheckBoxUpDateBarcode
        '
        resources.ApplyResources(Me.CheckBoxUpDateBarcode, "CheckBoxUpDateBarcode")
        Me.CheckBoxUpDateBarcode.Checked = My.MySettings.Default.UpDateBarcode
        Me.CheckBoxUpDateBarcode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUpDateBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UpDateBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUpDateBarcode.Name = "CheckBoxUpDateBarcode"
        Me.CheckBoxUpDateBarcode.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Checked = My.MySettings.Default.NewImportFuction
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NewImportFuction", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'RadioButtonAsk
        '
        resources.ApplyResources(Me.RadioButtonAsk, "RadioButtonAsk")
        Me.RadioButtonAsk.Name = "RadioButtonAsk"
        Me.RadioButtonAsk.UseVisualStyleBackColor = True
        '
        'RadioButtonUpdateAll
        '
        resources.ApplyResources(Me.RadioButtonUpdateAll, "RadioButtonUpdateAll")
        Me.RadioButtonUpdateAll.Name = "RadioButtonUpdateAll"
        Me.RadioButtonUpdateAll.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'NumericUpDownPrice
        '
        Me.NumericUpDownPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PPPPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPrice.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownPrice, "NumericUpDownPrice")
        Me.NumericUpDownPrice.Name = "NumericUpDownPrice"
        Me.NumericUpDownPrice.Value = My.MySettings.Default.PPPPrice
        '
        'CheckBoxPrice
        '
        resources.ApplyResources(Me.CheckBoxPrice, "CheckBoxPrice")
        Me.CheckBoxPrice.Checked = My.MySettings.Default.PurchaseDirectPriceFormBuy
        Me.CheckBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PurchaseDirectPriceFormBuy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.通用SQLSERVER数据ToolStripMenuItem, Me.ToolStripSeparator2, Me.ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem, Me.GWPOS单文件ToolStripMenuItem, Me.BaihuiToolStripMenuItem, Me.正大新版ToolStripMenuItem, Me.Bohao博浩ToolStripMenuItem, Me.ToolStripSeparator1, Me.意大利欧华商品ToolStripMenuItem, Me.意大利BOSONToolStripMenuItem, Me.意大利云销ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '通用SQLSERVER数据ToolStripMenuItem
        '
        Me.通用SQLSERVER数据ToolStripMenuItem.Name = "通用SQLSERVER数据ToolStripMenuItem"
        resources.ApplyResources(Me.通用SQLSERVER数据ToolStripMenuItem, "通用SQLSERVER数据ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem
        '
        Me.ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem.Name = "ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem"
        resources.ApplyResources(Me.ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem, "ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem")
        '
        'GWPOS单文件ToolStripMenuItem
        '
        Me.GWPOS单文件ToolStripMenuItem.Name = "GWPOS单文件ToolStripMenuItem"
        resources.ApplyResources(Me.GWPOS单文件ToolStripMenuItem, "GWPOS单文件ToolStripMenuItem")
        '
        'BaihuiToolStripMenuItem
        '
        Me.BaihuiToolStripMenuItem.Name = "BaihuiToolStripMenuItem"
        resources.ApplyResources(Me.BaihuiToolStripMenuItem, "BaihuiToolStripMenuItem")
        '
        '正大新版ToolStripMenuItem
        '
        Me.正大新版ToolStripMenuItem.Name = "正大新版ToolStripMenuItem"
        resources.ApplyResources(Me.正大新版ToolStripMenuItem, "正大新版ToolStripMenuItem")
        '
        'Bohao博浩ToolStripMenuItem
        '
        Me.Bohao博浩ToolStripMenuItem.Name = "Bohao博浩ToolStripMenuItem"
        resources.ApplyResources(Me.Bohao博浩ToolStripMenuItem, "Bohao博浩ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '意大利欧华商品ToolStripMenuItem
        '
        Me.意大利欧华商品ToolStripMenuItem.Name = "意大利欧华商品ToolStripMenuItem"
        resources.ApplyResources(Me.意大利欧华商品ToolStripMenuItem, "意大利欧华商品ToolStripMenuItem")
        '
        '意大利BOSONToolStripMenuItem
        '
        Me.意大利BOSONToolStripMenuItem.Name = "意大利BOSONToolStripMenuItem"
        resources.ApplyResources(Me.意大利BOSONToolStripMenuItem, "意大利BOSONToolStripMenuItem")
        '
        '意大利云销ToolStripMenuItem
        '
        Me.意大利云销ToolStripMenuItem.Name = "意大利云销ToolStripMenuItem"
        resources.ApplyResources(Me.意大利云销ToolStripMenuItem, "意大利云销ToolStripMenuItem")
        '
        'ButtonStop
        '
        resources.ApplyResources(Me.ButtonStop, "ButtonStop")
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'UserCodeLabel1
        '
        Me.UserCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UserCode", True))
        resources.ApplyResources(Me.UserCodeLabel1, "UserCodeLabel1")
        Me.UserCodeLabel1.Name = "UserCodeLabel1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "Menu.txt"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        Me.OpenFileDialog.InitialDirectory = "Bakup"
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonImport, Me.Button处理, Me.Button执行添加, Me.ProgressBar1, Me.LabelMsg, Me.ToolStripDropDownButtonConfig, Me.menu显示列})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ButtonImport
        '
        Me.ButtonImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonImportFromCopy, Me.ToolStripSeparator3, Me.ButtonImportASM1, Me.ButtonImportASM2, Me.ButtonImportASM3, Me.ToolStripSeparator4, Me.ButtonImportExcel, Me.ToolStripSeparator5, Me.测试版客户导入ToolStripMenuItem, Me.客户信息导入ToolStripMenuItem, Me.供应商信息导入ToolStripMenuItem})
        resources.ApplyResources(Me.ButtonImport, "ButtonImport")
        Me.ButtonImport.Name = "ButtonImport"
        '
        'ButtonImportFromCopy
        '
        Me.ButtonImportFromCopy.Name = "ButtonImportFromCopy"
        resources.ApplyResources(Me.ButtonImportFromCopy, "ButtonImportFromCopy")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ButtonImportASM1
        '
        Me.ButtonImportASM1.Name = "ButtonImportASM1"
        resources.ApplyResources(Me.ButtonImportASM1, "ButtonImportASM1")
        '
        'ButtonImportASM2
        '
        Me.ButtonImportASM2.Name = "ButtonImportASM2"
        resources.ApplyResources(Me.ButtonImportASM2, "ButtonImportASM2")
        '
        'ButtonImportASM3
        '
        Me.ButtonImportASM3.Name = "ButtonImportASM3"
        resources.ApplyResources(Me.ButtonImportASM3, "ButtonImportASM3")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ButtonImportExcel
        '
        Me.ButtonImportExcel.Name = "ButtonImportExcel"
        resources.ApplyResources(Me.ButtonImportExcel, "ButtonImportExcel")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '测试版客户导入ToolStripMenuItem
        '
        Me.测试版客户导入ToolStripMenuItem.Name = "测试版客户导入ToolStripMenuItem"
        resources.ApplyResources(Me.测试版客户导入ToolStripMenuItem, "测试版客户导入ToolStripMenuItem")
        '
        '客户信息导入ToolStripMenuItem
        '
        Me.客户信息导入ToolStripMenuItem.Name = "客户信息导入ToolStripMenuItem"
        resources.ApplyResources(Me.客户信息导入ToolStripMenuItem, "客户信息导入ToolStripMenuItem")
        '
        '供应商信息导入ToolStripMenuItem
        '
        Me.供应商信息导入ToolStripMenuItem.Name = "供应商信息导入ToolStripMenuItem"
        resources.ApplyResources(Me.供应商信息导入ToolStripMenuItem, "供应商信息导入ToolStripMenuItem")
        '
        'Button处理
        '
        Me.Button处理.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Button处理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.buttonClear, Me.buttonRemoveChn, Me.buttonStop1, Me.一万测试ToolStripMenuItem, Me.测试执行添加ToolStripMenuItem})
        resources.ApplyResources(Me.Button处理, "Button处理")
        Me.Button处理.Name = "Button处理"
        '
        'buttonClear
        '
        Me.buttonClear.Name = "buttonClear"
        resources.ApplyResources(Me.buttonClear, "buttonClear")
        '
        'buttonRemoveChn
        '
        Me.buttonRemoveChn.Name = "buttonRemoveChn"
        resources.ApplyResources(Me.buttonRemoveChn, "buttonRemoveChn")
        '
        'buttonStop1
        '
        resources.ApplyResources(Me.buttonStop1, "buttonStop1")
        Me.buttonStop1.Name = "buttonStop1"
        '
        '一万测试ToolStripMenuItem
        '
        Me.一万测试ToolStripMenuItem.Name = "一万测试ToolStripMenuItem"
        resources.ApplyResources(Me.一万测试ToolStripMenuItem, "一万测试ToolStripMenuItem")
        Me.一万测试ToolStripMenuItem.Tag = "10000"
        '
        '测试执行添加ToolStripMenuItem
        '
        Me.测试执行添加ToolStripMenuItem.Name = "测试执行添加ToolStripMenuItem"
        resources.ApplyResources(Me.测试执行添加ToolStripMenuItem, "测试执行添加ToolStripMenuItem")
        '
        'Button执行添加
        '
        Me.Button执行添加.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.Button执行添加, "Button执行添加")
        Me.Button执行添加.Name = "Button执行添加"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        '
        'LabelMsg
        '
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Name = "LabelMsg"
        resources.ApplyResources(Me.LabelMsg, "LabelMsg")
        '
        'ToolStripDropDownButtonConfig
        '
        Me.ToolStripDropDownButtonConfig.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.名字为空自动复制编号ToolStripMenuItem, Me.自由编辑模式ToolStripMenuItem, Me.使用自定义格式ToolStripMenuItem})
        Me.ToolStripDropDownButtonConfig.Image = My.Resources.Resources.action_config
        resources.ApplyResources(Me.ToolStripDropDownButtonConfig, "ToolStripDropDownButtonConfig")
        Me.ToolStripDropDownButtonConfig.Name = "ToolStripDropDownButtonConfig"
        '
        '名字为空自动复制编号ToolStripMenuItem
        '
        Me.名字为空自动复制编号ToolStripMenuItem.Checked = My.MySettings.Default.DirectImportAutoCopyNameFromUserCode
        Me.名字为空自动复制编号ToolStripMenuItem.Name = "名字为空自动复制编号ToolStripMenuItem"
        resources.ApplyResources(Me.名字为空自动复制编号ToolStripMenuItem, "名字为空自动复制编号ToolStripMenuItem")
        '
        '自由编辑模式ToolStripMenuItem
        '
        Me.自由编辑模式ToolStripMenuItem.Checked = My.MySettings.Default.DirectImportFreeStyleEdit
        Me.自由编辑模式ToolStripMenuItem.Name = "自由编辑模式ToolStripMenuItem"
        resources.ApplyResources(Me.自由编辑模式ToolStripMenuItem, "自由编辑模式ToolStripMenuItem")
        '
        '使用自定义格式ToolStripMenuItem
        '
        Me.使用自定义格式ToolStripMenuItem.Checked = My.MySettings.Default.DirectImportFormatCheck
        Me.使用自定义格式ToolStripMenuItem.Name = "使用自定义格式ToolStripMenuItem"
        resources.ApplyResources(Me.使用自定义格式ToolStripMenuItem, "使用自定义格式ToolStripMenuItem")
        '
        'menu显示列
        '
        Me.menu显示列.Name = "menu显示列"
        resources.ApplyResources(Me.menu显示列, "menu显示列")
        '
        'TimerWaitandAutoAdd
        '
        Me.TimerWaitandAutoAdd.Interval = 1000
        '
        'FormPurchaseDirect20
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.UserCodeLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button粘贴)
        Me.Controls.Add(Me.ButtonAdd)
        Me.KeyPreview = True
        Me.Name = "FormPurchaseDirect20"
        CType(Me.dgv录入, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv商品查找, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
