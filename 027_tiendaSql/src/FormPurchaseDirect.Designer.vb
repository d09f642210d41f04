Namespace tienda_Sql
Partial Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SupplierIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPurchaseDirect))
        Dim CategoryIDLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.ExpirationDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Button粘贴 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label公式 = New System.Windows.Forms.Label()
        Me.CheckBoxSale = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button自定义数据处理 = New System.Windows.Forms.Button()
        Me.DataGridViewOrgIMP = New System.Windows.Forms.DataGridView()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.Button自定义数据连接导入 = New System.Windows.Forms.Button()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.ButtonDefecto = New System.Windows.Forms.Button()
        Me.LabelFormat = New System.Windows.Forms.Label()
        Me.TextBoxAlbformat = New System.Windows.Forms.TextBox()
        Me.NUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NUpDown09 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NUpDown07 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NUpDown06 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ButtonIMPLocalPIC = New System.Windows.Forms.Button()
        Me.NUpDown08 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDown05 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDown04 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDown03 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDown02 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDown01 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonCusPaste = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRounding = New System.Windows.Forms.CheckBox()
        Me.ButtonImpOther = New System.Windows.Forms.Button()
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
        Me.CheckBoxR1 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxRemoveXXcode = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CheckBoxSmartUsercode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRemark2P2 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.RadioButtonOuHua = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxASM_p2 = New System.Windows.Forms.CheckBox()
        Me.ButtonImpBriteLix = New System.Windows.Forms.Button()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonBH = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonASMEXP = New System.Windows.Forms.Button()
        Me.CheckBoxASM_REF_Repeat = New System.Windows.Forms.CheckBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.RadioButtonASM3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonASM2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonASM1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEAN13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSQLBeta = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDtoRemark = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUseSelectUpdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxExpirationDate = New System.Windows.Forms.CheckBox()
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
        Me.Button导入图片两层类别II = New System.Windows.Forms.Button()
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
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxFsimplo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFchn = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBoxEND = New System.Windows.Forms.TextBox()
        Me.TextBoxORG = New System.Windows.Forms.TextBox()
        Me.TextBoxRule = New System.Windows.Forms.TextBox()
        Me.CheckBoxFano = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TextBoxPreProcess = New System.Windows.Forms.RichTextBox()
        Me.TextBoxStatusPreProcess = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.清空粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu去除字符下拉选择 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxPreProcessRemove = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu去除字符 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu替换为下拉选择 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxPreProcessReplace = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu执行替换 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu预处理_处理数据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.预配置方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.CheckBoxDirectImportFormatCheck = New System.Windows.Forms.CheckBox()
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
        Me.预处理数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.LabelMsg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDropDownButtonConfig = New System.Windows.Forms.ToolStripDropDownButton()
        Me.名字为空自动复制编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自由编辑模式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用自定义格式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu显示列 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TimerWaitandAutoAdd = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBoxUseORM = New System.Windows.Forms.CheckBox()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        SupplierIDLabel = New System.Windows.Forms.Label()
        CategoryIDLabel = New System.Windows.Forms.Label()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewOrgIMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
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
        'ProductsDataGridView
        '
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.BarCode, Me.ProductName, Me.PricePurchase, Me.UnitPrice, Me.QuantityPerUnit2nd, Me.QuantityPerUnit, Me.Quantity, Me.UnitPrice2, Me.dto, Me.remark, Me.UnitPrice3, Me.UnitPrice4, Me.Iva, Me.Categoria, Me.Suppelier, Me.ProductName2, Me.Categoria2, Me.StorageLocation, Me.PhotoPath, Me.StockName, Me.fjson, Me.Plength, Me.Pwidth, Me.Pheight, Me.Pweight, Me.ExpirationDate})
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowTemplate.Height = 23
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
        'ExpirationDate
        '
        resources.ApplyResources(Me.ExpirationDate, "ExpirationDate")
        Me.ExpirationDate.Name = "ExpirationDate"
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
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label公式)
        Me.TabPage1.Controls.Add(Me.CheckBoxSale)
        Me.TabPage1.Controls.Add(Me.ProductsDataGridView)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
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
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label公式
        '
        resources.ApplyResources(Me.Label公式, "Label公式")
        Me.Label公式.Name = "Label公式"
        '
        'CheckBoxSale
        '
        resources.ApplyResources(Me.CheckBoxSale, "CheckBoxSale")
        Me.CheckBoxSale.Name = "CheckBoxSale"
        Me.CheckBoxSale.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Name = "Label3"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode1, Me.BarCode1, Me.ProductName1, Me.QuantityPerUnit1, Me.QuantityPerUnit2nd1, Me.PricePurchase1, Me.UnitPrice1, Me.UnitPrice222, Me.QuantityTotal, Me.ColumnPuTotal, Me.ProductID})
        Me.DataGridView1.DataSource = Me.ProductsBindingSource
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.NUpDown21)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.NUpDown20)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button自定义数据处理)
        Me.TabPage2.Controls.Add(Me.DataGridViewOrgIMP)
        Me.TabPage2.Controls.Add(Me.LinkLabel12)
        Me.TabPage2.Controls.Add(Me.Button自定义数据连接导入)
        Me.TabPage2.Controls.Add(Me.LinkLabel11)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.ButtonApply)
        Me.TabPage2.Controls.Add(Me.ButtonDefecto)
        Me.TabPage2.Controls.Add(Me.LabelFormat)
        Me.TabPage2.Controls.Add(Me.TextBoxAlbformat)
        Me.TabPage2.Controls.Add(Me.NUpDown19)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.NUpDown18)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.NUpDown15)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.NUpDown16)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.NUpDown11)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.NUpDown10)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.NUpDown17)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.NUpDown13)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.NUpDown12)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.NUpDown09)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.NUpDown14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.NUpDown07)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.NUpDown06)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.ButtonIMPLocalPIC)
        Me.TabPage2.Controls.Add(Me.NUpDown08)
        Me.TabPage2.Controls.Add(Me.NUpDown05)
        Me.TabPage2.Controls.Add(Me.NUpDown04)
        Me.TabPage2.Controls.Add(Me.NUpDown03)
        Me.TabPage2.Controls.Add(Me.NUpDown02)
        Me.TabPage2.Controls.Add(Me.NUpDown01)
        Me.TabPage2.Controls.Add(Me.ButtonCusPaste)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NUpDown21
        '
        resources.ApplyResources(Me.NUpDown21, "NUpDown21")
        Me.NUpDown21.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown21.Name = "NUpDown21"
        Me.NUpDown21.Value = New Decimal(New Integer() {21, 0, 0, 0})
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'NUpDown20
        '
        resources.ApplyResources(Me.NUpDown20, "NUpDown20")
        Me.NUpDown20.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown20.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown20.Name = "NUpDown20"
        Me.NUpDown20.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackColor = System.Drawing.Color.Cornsilk
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button自定义数据处理
        '
        resources.ApplyResources(Me.Button自定义数据处理, "Button自定义数据处理")
        Me.Button自定义数据处理.BackColor = System.Drawing.Color.Cornsilk
        Me.Button自定义数据处理.Name = "Button自定义数据处理"
        Me.Button自定义数据处理.UseVisualStyleBackColor = False
        '
        'DataGridViewOrgIMP
        '
        Me.DataGridViewOrgIMP.AllowUserToAddRows = False
        Me.DataGridViewOrgIMP.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridViewOrgIMP, "DataGridViewOrgIMP")
        Me.DataGridViewOrgIMP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewOrgIMP.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridViewOrgIMP.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridViewOrgIMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOrgIMP.Name = "DataGridViewOrgIMP"
        Me.DataGridViewOrgIMP.ReadOnly = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Gainsboro
        Me.DataGridViewOrgIMP.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewOrgIMP.RowTemplate.Height = 23
        Me.DataGridViewOrgIMP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'LinkLabel12
        '
        resources.ApplyResources(Me.LinkLabel12, "LinkLabel12")
        Me.LinkLabel12.BackColor = System.Drawing.Color.Cornsilk
        Me.LinkLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.TabStop = True
        '
        'Button自定义数据连接导入
        '
        resources.ApplyResources(Me.Button自定义数据连接导入, "Button自定义数据连接导入")
        Me.Button自定义数据连接导入.BackColor = System.Drawing.Color.Cornsilk
        Me.Button自定义数据连接导入.Name = "Button自定义数据连接导入"
        Me.Button自定义数据连接导入.UseVisualStyleBackColor = False
        '
        'LinkLabel11
        '
        resources.ApplyResources(Me.LinkLabel11, "LinkLabel11")
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.TabStop = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonApply
        '
        resources.ApplyResources(Me.ButtonApply, "ButtonApply")
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'ButtonDefecto
        '
        resources.ApplyResources(Me.ButtonDefecto, "ButtonDefecto")
        Me.ButtonDefecto.Name = "ButtonDefecto"
        Me.ButtonDefecto.UseVisualStyleBackColor = True
        '
        'LabelFormat
        '
        resources.ApplyResources(Me.LabelFormat, "LabelFormat")
        Me.LabelFormat.Name = "LabelFormat"
        '
        'TextBoxAlbformat
        '
        resources.ApplyResources(Me.TextBoxAlbformat, "TextBoxAlbformat")
        Me.TextBoxAlbformat.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DirectImportFormat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAlbformat.Name = "TextBoxAlbformat"
        Me.TextBoxAlbformat.Text = My.MySettings.Default.DirectImportFormat
        '
        'NUpDown19
        '
        resources.ApplyResources(Me.NUpDown19, "NUpDown19")
        Me.NUpDown19.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown19.Name = "NUpDown19"
        Me.NUpDown19.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'NUpDown18
        '
        resources.ApplyResources(Me.NUpDown18, "NUpDown18")
        Me.NUpDown18.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown18.Name = "NUpDown18"
        Me.NUpDown18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'NUpDown15
        '
        resources.ApplyResources(Me.NUpDown15, "NUpDown15")
        Me.NUpDown15.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown15.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown15.Name = "NUpDown15"
        Me.NUpDown15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'NUpDown16
        '
        resources.ApplyResources(Me.NUpDown16, "NUpDown16")
        Me.NUpDown16.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown16.Name = "NUpDown16"
        Me.NUpDown16.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'NUpDown11
        '
        resources.ApplyResources(Me.NUpDown11, "NUpDown11")
        Me.NUpDown11.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown11.Name = "NUpDown11"
        Me.NUpDown11.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'NUpDown10
        '
        resources.ApplyResources(Me.NUpDown10, "NUpDown10")
        Me.NUpDown10.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown10.Name = "NUpDown10"
        Me.NUpDown10.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'NUpDown17
        '
        resources.ApplyResources(Me.NUpDown17, "NUpDown17")
        Me.NUpDown17.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown17.Name = "NUpDown17"
        Me.NUpDown17.Value = New Decimal(New Integer() {17, 0, 0, 0})
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'NUpDown13
        '
        resources.ApplyResources(Me.NUpDown13, "NUpDown13")
        Me.NUpDown13.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown13.Name = "NUpDown13"
        Me.NUpDown13.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'NUpDown12
        '
        resources.ApplyResources(Me.NUpDown12, "NUpDown12")
        Me.NUpDown12.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown12.Name = "NUpDown12"
        Me.NUpDown12.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'NUpDown09
        '
        resources.ApplyResources(Me.NUpDown09, "NUpDown09")
        Me.NUpDown09.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown09.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown09.Name = "NUpDown09"
        Me.NUpDown09.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'NUpDown14
        '
        resources.ApplyResources(Me.NUpDown14, "NUpDown14")
        Me.NUpDown14.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown14.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown14.Name = "NUpDown14"
        Me.NUpDown14.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'NUpDown07
        '
        resources.ApplyResources(Me.NUpDown07, "NUpDown07")
        Me.NUpDown07.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown07.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown07.Name = "NUpDown07"
        Me.NUpDown07.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'NUpDown06
        '
        resources.ApplyResources(Me.NUpDown06, "NUpDown06")
        Me.NUpDown06.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown06.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown06.Name = "NUpDown06"
        Me.NUpDown06.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ButtonIMPLocalPIC
        '
        resources.ApplyResources(Me.ButtonIMPLocalPIC, "ButtonIMPLocalPIC")
        Me.ButtonIMPLocalPIC.Name = "ButtonIMPLocalPIC"
        Me.ButtonIMPLocalPIC.UseVisualStyleBackColor = True
        '
        'NUpDown08
        '
        resources.ApplyResources(Me.NUpDown08, "NUpDown08")
        Me.NUpDown08.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown08.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown08.Name = "NUpDown08"
        Me.NUpDown08.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NUpDown05
        '
        resources.ApplyResources(Me.NUpDown05, "NUpDown05")
        Me.NUpDown05.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown05.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown05.Name = "NUpDown05"
        Me.NUpDown05.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUpDown04
        '
        resources.ApplyResources(Me.NUpDown04, "NUpDown04")
        Me.NUpDown04.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown04.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown04.Name = "NUpDown04"
        Me.NUpDown04.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'NUpDown03
        '
        resources.ApplyResources(Me.NUpDown03, "NUpDown03")
        Me.NUpDown03.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown03.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown03.Name = "NUpDown03"
        Me.NUpDown03.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NUpDown02
        '
        resources.ApplyResources(Me.NUpDown02, "NUpDown02")
        Me.NUpDown02.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown02.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown02.Name = "NUpDown02"
        Me.NUpDown02.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUpDown01
        '
        resources.ApplyResources(Me.NUpDown01, "NUpDown01")
        Me.NUpDown01.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUpDown01.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NUpDown01.Name = "NUpDown01"
        Me.NUpDown01.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonCusPaste
        '
        resources.ApplyResources(Me.ButtonCusPaste, "ButtonCusPaste")
        Me.ButtonCusPaste.Name = "ButtonCusPaste"
        Me.ButtonCusPaste.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.CheckBoxRounding)
        Me.TabPage3.Controls.Add(Me.ButtonImpOther)
        Me.TabPage3.Controls.Add(Me.CheckBoxR1)
        Me.TabPage3.Controls.Add(Me.LinkLabel10)
        Me.TabPage3.Controls.Add(Me.CheckBoxRemoveXXcode)
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.NumericUpDown7)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.CheckBoxSmartUsercode)
        Me.TabPage3.Controls.Add(Me.CheckBoxRemark2P2)
        Me.TabPage3.Controls.Add(Me.LinkLabel5)
        Me.TabPage3.Controls.Add(Me.Panel1)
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
        'ButtonImpOther
        '
        Me.ButtonImpOther.ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.ButtonImpOther, "ButtonImpOther")
        Me.ButtonImpOther.Name = "ButtonImpOther"
        Me.ButtonImpOther.UseVisualStyleBackColor = True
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
        'CheckBoxR1
        '
        resources.ApplyResources(Me.CheckBoxR1, "CheckBoxR1")
        Me.CheckBoxR1.Name = "CheckBoxR1"
        Me.CheckBoxR1.Tag = "R 更新嵌套类别"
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel13)
        Me.Panel1.Controls.Add(Me.RadioButtonOuHua)
        Me.Panel1.Controls.Add(Me.NumericUpDown8)
        Me.Panel1.Controls.Add(Me.CheckBoxASM_p2)
        Me.Panel1.Controls.Add(Me.ButtonImpBriteLix)
        Me.Panel1.Controls.Add(Me.LinkLabel9)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.ButtonBH)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ButtonASMEXP)
        Me.Panel1.Controls.Add(Me.CheckBoxASM_REF_Repeat)
        Me.Panel1.Controls.Add(Me.LinkLabel4)
        Me.Panel1.Controls.Add(Me.LinkLabel3)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.RadioButtonASM3)
        Me.Panel1.Controls.Add(Me.RadioButtonASM2)
        Me.Panel1.Controls.Add(Me.RadioButtonASM1)
        Me.Panel1.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'LinkLabel13
        '
        resources.ApplyResources(Me.LinkLabel13, "LinkLabel13")
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.TabStop = True
        '
        'RadioButtonOuHua
        '
        resources.ApplyResources(Me.RadioButtonOuHua, "RadioButtonOuHua")
        Me.RadioButtonOuHua.Name = "RadioButtonOuHua"
        Me.RadioButtonOuHua.TabStop = True
        Me.RadioButtonOuHua.UseVisualStyleBackColor = True
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ASMPvp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Value = My.MySettings.Default.ASMPvp
        '
        'CheckBoxASM_p2
        '
        resources.ApplyResources(Me.CheckBoxASM_p2, "CheckBoxASM_p2")
        Me.CheckBoxASM_p2.Name = "CheckBoxASM_p2"
        Me.CheckBoxASM_p2.UseVisualStyleBackColor = True
        '
        'ButtonImpBriteLix
        '
        resources.ApplyResources(Me.ButtonImpBriteLix, "ButtonImpBriteLix")
        Me.ButtonImpBriteLix.Name = "ButtonImpBriteLix"
        Me.ButtonImpBriteLix.UseVisualStyleBackColor = True
        '
        'LinkLabel9
        '
        resources.ApplyResources(Me.LinkLabel9, "LinkLabel9")
        Me.LinkLabel9.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.TabStop = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ButtonBH
        '
        resources.ApplyResources(Me.ButtonBH, "ButtonBH")
        Me.ButtonBH.Name = "ButtonBH"
        Me.ButtonBH.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonASMEXP
        '
        resources.ApplyResources(Me.ButtonASMEXP, "ButtonASMEXP")
        Me.ButtonASMEXP.Name = "ButtonASMEXP"
        Me.ButtonASMEXP.UseVisualStyleBackColor = True
        '
        'CheckBoxASM_REF_Repeat
        '
        resources.ApplyResources(Me.CheckBoxASM_REF_Repeat, "CheckBoxASM_REF_Repeat")
        Me.CheckBoxASM_REF_Repeat.Name = "CheckBoxASM_REF_Repeat"
        Me.CheckBoxASM_REF_Repeat.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.LinkLabel4.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'LinkLabel3
        '
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'RadioButtonASM3
        '
        resources.ApplyResources(Me.RadioButtonASM3, "RadioButtonASM3")
        Me.RadioButtonASM3.Name = "RadioButtonASM3"
        Me.RadioButtonASM3.UseVisualStyleBackColor = True
        '
        'RadioButtonASM2
        '
        resources.ApplyResources(Me.RadioButtonASM2, "RadioButtonASM2")
        Me.RadioButtonASM2.Name = "RadioButtonASM2"
        Me.RadioButtonASM2.UseVisualStyleBackColor = True
        '
        'RadioButtonASM1
        '
        resources.ApplyResources(Me.RadioButtonASM1, "RadioButtonASM1")
        Me.RadioButtonASM1.Name = "RadioButtonASM1"
        Me.RadioButtonASM1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Name = "Label4"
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
        Me.GroupBox2.Controls.Add(Me.CheckBoxExpirationDate)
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
        'CheckBoxExpirationDate
        '
        resources.ApplyResources(Me.CheckBoxExpirationDate, "CheckBoxExpirationDate")
        Me.CheckBoxExpirationDate.Name = "CheckBoxExpirationDate"
        Me.CheckBoxExpirationDate.Tag = "Z 过期日"
        Me.CheckBoxExpirationDate.UseVisualStyleBackColor = True
        '
        'CheckBoxStorageLocation
        '
        resources.ApplyResources(Me.CheckBoxStorageLocation, "CheckBoxStorageLocation")
        Me.CheckBoxStorageLocation.Name = "CheckBoxStorageLocation"
        Me.CheckBoxStorageLocation.Tag = "S 存放位置"
        Me.CheckBoxStorageLocation.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = My.MySettings.Default.PucharseDirectUpdateStock
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "StockEdit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PucharseDirectUpdateStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Tag = "H 直接更新库存"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = My.MySettings.Default.StockEdit
        '
        'CheckBoxQ2
        '
        resources.ApplyResources(Me.CheckBoxQ2, "CheckBoxQ2")
        Me.CheckBoxQ2.Name = "CheckBoxQ2"
        Me.CheckBoxQ2.Tag = "F 更新件/箱"
        Me.CheckBoxQ2.UseVisualStyleBackColor = True
        '
        'CheckBoxQ1
        '
        resources.ApplyResources(Me.CheckBoxQ1, "CheckBoxQ1")
        Me.CheckBoxQ1.Name = "CheckBoxQ1"
        Me.CheckBoxQ1.Tag = "G 更新件/包"
        Me.CheckBoxQ1.UseVisualStyleBackColor = True
        '
        'CheckBoxName2
        '
        resources.ApplyResources(Me.CheckBoxName2, "CheckBoxName2")
        Me.CheckBoxName2.Name = "CheckBoxName2"
        Me.CheckBoxName2.Tag = "Q 更新名称2"
        Me.CheckBoxName2.UseVisualStyleBackColor = True
        '
        'CheckBoxSupplier
        '
        resources.ApplyResources(Me.CheckBoxSupplier, "CheckBoxSupplier")
        Me.CheckBoxSupplier.Name = "CheckBoxSupplier"
        Me.CheckBoxSupplier.Tag = "P 更新供应商"
        Me.CheckBoxSupplier.UseVisualStyleBackColor = True
        '
        'CheckBoxFamilia
        '
        resources.ApplyResources(Me.CheckBoxFamilia, "CheckBoxFamilia")
        Me.CheckBoxFamilia.Name = "CheckBoxFamilia"
        Me.CheckBoxFamilia.Tag = "O 更新类别"
        Me.CheckBoxFamilia.UseVisualStyleBackColor = True
        '
        'CheckBoxIva
        '
        resources.ApplyResources(Me.CheckBoxIva, "CheckBoxIva")
        Me.CheckBoxIva.Name = "CheckBoxIva"
        Me.CheckBoxIva.Tag = "N 更新IVA"
        Me.CheckBoxIva.UseVisualStyleBackColor = True
        '
        'CheckBoxP4
        '
        resources.ApplyResources(Me.CheckBoxP4, "CheckBoxP4")
        Me.CheckBoxP4.Name = "CheckBoxP4"
        Me.CheckBoxP4.Tag = "M 更新销售价4"
        Me.CheckBoxP4.UseVisualStyleBackColor = True
        '
        'CheckBoxP3
        '
        resources.ApplyResources(Me.CheckBoxP3, "CheckBoxP3")
        Me.CheckBoxP3.Name = "CheckBoxP3"
        Me.CheckBoxP3.Tag = "L 更新销售价3"
        Me.CheckBoxP3.UseVisualStyleBackColor = True
        '
        'CheckBoxP2
        '
        resources.ApplyResources(Me.CheckBoxP2, "CheckBoxP2")
        Me.CheckBoxP2.Name = "CheckBoxP2"
        Me.CheckBoxP2.Tag = "I 更新销售价2"
        Me.CheckBoxP2.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Tag = "K 更新备注"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Tag = "J 更新折扣"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Tag = "A 更新号码"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBoxP1
        '
        resources.ApplyResources(Me.CheckBoxP1, "CheckBoxP1")
        Me.CheckBoxP1.Name = "CheckBoxP1"
        Me.CheckBoxP1.Tag = "E 更新销售价"
        Me.CheckBoxP1.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Tag = "B 更新条码"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Tag = "D 更新进货价"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Tag = "C 更新名称"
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
        Me.GroupBox1.Controls.Add(Me.Button导入图片两层类别II)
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
        'Button导入图片两层类别II
        '
        resources.ApplyResources(Me.Button导入图片两层类别II, "Button导入图片两层类别II")
        Me.Button导入图片两层类别II.Name = "Button导入图片两层类别II"
        Me.Button导入图片两层类别II.UseVisualStyleBackColor = True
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
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.LinkLabel8)
        Me.GroupBox3.Controls.Add(Me.LinkLabel7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxFsimplo)
        Me.GroupBox3.Controls.Add(Me.CheckBoxFchn)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.TextBoxEND)
        Me.GroupBox3.Controls.Add(Me.TextBoxORG)
        Me.GroupBox3.Controls.Add(Me.TextBoxRule)
        Me.GroupBox3.Controls.Add(Me.CheckBoxFano)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LinkLabel8
        '
        resources.ApplyResources(Me.LinkLabel8, "LinkLabel8")
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.TabStop = True
        '
        'LinkLabel7
        '
        resources.ApplyResources(Me.LinkLabel7, "LinkLabel7")
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.TabStop = True
        '
        'CheckBoxFsimplo
        '
        resources.ApplyResources(Me.CheckBoxFsimplo, "CheckBoxFsimplo")
        Me.CheckBoxFsimplo.Name = "CheckBoxFsimplo"
        Me.CheckBoxFsimplo.UseVisualStyleBackColor = True
        '
        'CheckBoxFchn
        '
        resources.ApplyResources(Me.CheckBoxFchn, "CheckBoxFchn")
        Me.CheckBoxFchn.Name = "CheckBoxFchn"
        Me.CheckBoxFchn.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBoxEND
        '
        resources.ApplyResources(Me.TextBoxEND, "TextBoxEND")
        Me.TextBoxEND.Name = "TextBoxEND"
        '
        'TextBoxORG
        '
        resources.ApplyResources(Me.TextBoxORG, "TextBoxORG")
        Me.TextBoxORG.Name = "TextBoxORG"
        '
        'TextBoxRule
        '
        Me.TextBoxRule.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TxtFilterRule", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxRule, "TextBoxRule")
        Me.TextBoxRule.Name = "TextBoxRule"
        Me.TextBoxRule.Text = My.MySettings.Default.TxtFilterRule
        '
        'CheckBoxFano
        '
        resources.ApplyResources(Me.CheckBoxFano, "CheckBoxFano")
        Me.CheckBoxFano.Name = "CheckBoxFano"
        Me.CheckBoxFano.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.PuchaseDirect
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBoxPreProcess)
        Me.TabPage5.Controls.Add(Me.TextBoxStatusPreProcess)
        Me.TabPage5.Controls.Add(Me.MenuStrip1)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TextBoxPreProcess
        '
        Me.TextBoxPreProcess.DetectUrls = False
        resources.ApplyResources(Me.TextBoxPreProcess, "TextBoxPreProcess")
        Me.TextBoxPreProcess.Name = "TextBoxPreProcess"
        '
        'TextBoxStatusPreProcess
        '
        resources.ApplyResources(Me.TextBoxStatusPreProcess, "TextBoxStatusPreProcess")
        Me.TextBoxStatusPreProcess.Name = "TextBoxStatusPreProcess"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.清空粘贴ToolStripMenuItem, Me.Menu去除字符下拉选择, Me.TextBoxPreProcessRemove, Me.Menu去除字符, Me.Menu替换为下拉选择, Me.TextBoxPreProcessReplace, Me.Menu执行替换, Me.Menu预处理_处理数据, Me.预配置方案ToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '清空粘贴ToolStripMenuItem
        '
        Me.清空粘贴ToolStripMenuItem.Name = "清空粘贴ToolStripMenuItem"
        resources.ApplyResources(Me.清空粘贴ToolStripMenuItem, "清空粘贴ToolStripMenuItem")
        '
        'Menu去除字符下拉选择
        '
        Me.Menu去除字符下拉选择.ForeColor = System.Drawing.Color.Green
        Me.Menu去除字符下拉选择.Name = "Menu去除字符下拉选择"
        resources.ApplyResources(Me.Menu去除字符下拉选择, "Menu去除字符下拉选择")
        '
        'TextBoxPreProcessRemove
        '
        Me.TextBoxPreProcessRemove.Name = "TextBoxPreProcessRemove"
        resources.ApplyResources(Me.TextBoxPreProcessRemove, "TextBoxPreProcessRemove")
        '
        'Menu去除字符
        '
        Me.Menu去除字符.Name = "Menu去除字符"
        resources.ApplyResources(Me.Menu去除字符, "Menu去除字符")
        '
        'Menu替换为下拉选择
        '
        Me.Menu替换为下拉选择.ForeColor = System.Drawing.Color.Green
        Me.Menu替换为下拉选择.Name = "Menu替换为下拉选择"
        resources.ApplyResources(Me.Menu替换为下拉选择, "Menu替换为下拉选择")
        '
        'TextBoxPreProcessReplace
        '
        Me.TextBoxPreProcessReplace.Name = "TextBoxPreProcessReplace"
        resources.ApplyResources(Me.TextBoxPreProcessReplace, "TextBoxPreProcessReplace")
        '
        'Menu执行替换
        '
        Me.Menu执行替换.Name = "Menu执行替换"
        resources.ApplyResources(Me.Menu执行替换, "Menu执行替换")
        '
        'Menu预处理_处理数据
        '
        Me.Menu预处理_处理数据.Name = "Menu预处理_处理数据"
        resources.ApplyResources(Me.Menu预处理_处理数据, "Menu预处理_处理数据")
        '
        '预配置方案ToolStripMenuItem
        '
        Me.预配置方案ToolStripMenuItem.Name = "预配置方案ToolStripMenuItem"
        resources.ApplyResources(Me.预配置方案ToolStripMenuItem, "预配置方案ToolStripMenuItem")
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
        'CheckBoxDirectImportFormatCheck
        '
        resources.ApplyResources(Me.CheckBoxDirectImportFormatCheck, "CheckBoxDirectImportFormatCheck")
        Me.CheckBoxDirectImportFormatCheck.Checked = My.MySettings.Default.DirectImportFormatCheck
        Me.CheckBoxDirectImportFormatCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DirectImportFormatCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDirectImportFormatCheck.Name = "CheckBoxDirectImportFormatCheck"
        Me.CheckBoxDirectImportFormatCheck.UseVisualStyleBackColor = True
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
        Me.Button执行添加.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.预处理数据ToolStripMenuItem})
        resources.ApplyResources(Me.Button执行添加, "Button执行添加")
        Me.Button执行添加.Name = "Button执行添加"
        '
        '预处理数据ToolStripMenuItem
        '
        Me.预处理数据ToolStripMenuItem.Name = "预处理数据ToolStripMenuItem"
        resources.ApplyResources(Me.预处理数据ToolStripMenuItem, "预处理数据ToolStripMenuItem")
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
        'CheckBoxUseORM
        '
        resources.ApplyResources(Me.CheckBoxUseORM, "CheckBoxUseORM")
        Me.CheckBoxUseORM.Name = "CheckBoxUseORM"
        Me.CheckBoxUseORM.UseVisualStyleBackColor = True
        '
        'LinkLabel14
        '
        resources.ApplyResources(Me.LinkLabel14, "LinkLabel14")
        Me.LinkLabel14.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.TabStop = True
        '
        'LinkLabel15
        '
        resources.ApplyResources(Me.LinkLabel15, "LinkLabel15")
        Me.LinkLabel15.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.TabStop = True
        '
        'FormPurchaseDirect
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.LinkLabel14)
        Me.Controls.Add(Me.CheckBoxUseORM)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBoxDirectImportFormatCheck)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.UserCodeLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button粘贴)
        Me.Controls.Add(Me.ButtonAdd)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormPurchaseDirect"
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewOrgIMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
