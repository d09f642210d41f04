Namespace tienda_Sql
Partial Class FormOrderPic2013
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LabelPrice2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderPic2013))
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim LabelQuantityPerUnit As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Dim LabelQuantityPerUnit2nd As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim LabelStock As System.Windows.Forms.Label
        Dim BarCodeLabel As System.Windows.Forms.Label
        Dim LabelADD As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.LabelP1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.LabelP3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.LabelP2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.LabelP4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ProductsRemoteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.ProductsRemoteDataGridViewInit = New System.Windows.Forms.DataGridView()
        Me.ProductID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchaseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2ndDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtoExipDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonFirst = New System.Windows.Forms.ToolStripButton()
        Me.ButtonPrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonNext = New System.Windows.Forms.ToolStripButton()
        Me.ButtonLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示全部ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PicturePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Products11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.Products11TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products11TableAdapter()
        Me.PanelUP = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelP2 = New System.Windows.Forms.Panel()
        Me.UnitPriceTextBox2 = New System.Windows.Forms.TextBox()
        Me.QuantityPerUnitTextBox = New System.Windows.Forms.TextBox()
        Me.ProductName2TextBox = New System.Windows.Forms.TextBox()
        Me.LabelQuantityPerUnit2nd_2 = New System.Windows.Forms.Label()
        Me.LabelSize = New System.Windows.Forms.Label()
        Me.PanelBulto2 = New System.Windows.Forms.Panel()
        Me.TextBoxQuantityPerUnit = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxPID = New System.Windows.Forms.TextBox()
        Me.TextBoxQuantityPerUnit2nd = New System.Windows.Forms.TextBox()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxUnitsInStock = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonHide = New System.Windows.Forms.Button()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrice2 = New System.Windows.Forms.CheckBox()
        Me.LinkLabelUpdate = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxOrder2010PIC_showPrice2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderPIC2010_Bulto2 = New System.Windows.Forms.CheckBox()
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxCantidad = New System.Windows.Forms.TextBox()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ButtonADD = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonADDPerdido = New System.Windows.Forms.Button()
        Me.ProductsRemoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPIC = New System.Windows.Forms.DataGridViewImageColumn()
        Me.LabelTOTAL = New System.Windows.Forms.Label()
        Me.LinkLabelConfig = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        LabelPrice2 = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        LabelQuantityPerUnit = New System.Windows.Forms.Label()
        UserCodeLabel = New System.Windows.Forms.Label()
        LabelQuantityPerUnit2nd = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        LabelStock = New System.Windows.Forms.Label()
        BarCodeLabel = New System.Windows.Forms.Label()
        LabelADD = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsRemoteBindingNavigator.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteDataGridViewInit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.PicturePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUP.SuspendLayout()
        Me.PanelP2.SuspendLayout()
        Me.PanelBulto2.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelPrice2
        '
        resources.ApplyResources(LabelPrice2, "LabelPrice2")
        LabelPrice2.Name = "LabelPrice2"
        '
        'UnitPriceLabel
        '
        resources.ApplyResources(UnitPriceLabel, "UnitPriceLabel")
        UnitPriceLabel.Name = "UnitPriceLabel"
        '
        'LabelQuantityPerUnit
        '
        resources.ApplyResources(LabelQuantityPerUnit, "LabelQuantityPerUnit")
        LabelQuantityPerUnit.Name = "LabelQuantityPerUnit"
        '
        'UserCodeLabel
        '
        resources.ApplyResources(UserCodeLabel, "UserCodeLabel")
        UserCodeLabel.Name = "UserCodeLabel"
        '
        'LabelQuantityPerUnit2nd
        '
        resources.ApplyResources(LabelQuantityPerUnit2nd, "LabelQuantityPerUnit2nd")
        LabelQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        LabelQuantityPerUnit2nd.Name = "LabelQuantityPerUnit2nd"
        LabelQuantityPerUnit2nd.Visible = My.MySettings.Default.OrderPIC2010_Bulto2
        '
        'ProductNameLabel
        '
        resources.ApplyResources(ProductNameLabel, "ProductNameLabel")
        ProductNameLabel.Name = "ProductNameLabel"
        '
        'LabelStock
        '
        resources.ApplyResources(LabelStock, "LabelStock")
        LabelStock.Name = "LabelStock"
        '
        'BarCodeLabel
        '
        resources.ApplyResources(BarCodeLabel, "BarCodeLabel")
        BarCodeLabel.Name = "BarCodeLabel"
        '
        'LabelADD
        '
        resources.ApplyResources(LabelADD, "LabelADD")
        LabelADD.Name = "LabelADD"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.CheckBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelP1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ShapeContainer1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.CheckBox4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LabelP3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox3)
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.White
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Red
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'LabelP1
        '
        resources.ApplyResources(Me.LabelP1, "LabelP1")
        Me.LabelP1.BackColor = System.Drawing.Color.White
        Me.LabelP1.Name = "LabelP1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        resources.ApplyResources(Me.RectangleShape1, "RectangleShape1")
        Me.RectangleShape1.Name = "RectangleShape1"
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.White
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Red
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'LabelP3
        '
        resources.ApplyResources(Me.LabelP3, "LabelP3")
        Me.LabelP3.BackColor = System.Drawing.Color.White
        Me.LabelP3.Name = "LabelP3"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Name = "Label3"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.CheckBox3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.LabelP2)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer3.Panel1.Controls.Add(Me.PictureBox2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox5)
        Me.SplitContainer3.Panel2.Controls.Add(Me.LabelP4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.PictureBox4)
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.Color.White
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Red
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'LabelP2
        '
        resources.ApplyResources(Me.LabelP2, "LabelP2")
        Me.LabelP2.BackColor = System.Drawing.Color.White
        Me.LabelP2.Name = "LabelP2"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Name = "Label2"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.Color.White
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Red
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'LabelP4
        '
        resources.ApplyResources(Me.LabelP4, "LabelP4")
        Me.LabelP4.BackColor = System.Drawing.Color.White
        Me.LabelP4.Name = "LabelP4"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'ProductsRemoteBindingNavigator
        '
        Me.ProductsRemoteBindingNavigator.AddNewItem = Nothing
        resources.ApplyResources(Me.ProductsRemoteBindingNavigator, "ProductsRemoteBindingNavigator")
        Me.ProductsRemoteBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsRemoteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsRemoteBindingNavigator.CountItemFormat = "{0}"
        Me.ProductsRemoteBindingNavigator.DeleteItem = Nothing
        Me.ProductsRemoteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ProductsRemoteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsRemoteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsRemoteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsRemoteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsRemoteBindingNavigator.Name = "ProductsRemoteBindingNavigator"
        Me.ProductsRemoteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "ProductsRemote"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ProductsRemoteBindingSource
        '
        Me.ProductsRemoteBindingSource.DataMember = "ProductsRemote"
        Me.ProductsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'ProductsRemoteDataGridViewInit
        '
        Me.ProductsRemoteDataGridViewInit.AllowUserToAddRows = False
        Me.ProductsRemoteDataGridViewInit.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ProductsRemoteDataGridViewInit, "ProductsRemoteDataGridViewInit")
        Me.ProductsRemoteDataGridViewInit.AutoGenerateColumns = False
        Me.ProductsRemoteDataGridViewInit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsRemoteDataGridViewInit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsRemoteDataGridViewInit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID1, Me.BarCode1, Me.UnitPrice1, Me.ProductIDDataGridViewTextBoxColumn, Me.BarCodeDataGridViewTextBoxColumn, Me.UserCodeDataGridViewTextBoxColumn, Me.ProductNameDataGridViewTextBoxColumn, Me.PricePurchaseDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.DiscountDataGridViewTextBoxColumn, Me.QuantityPerUnit2ndDataGridViewTextBoxColumn, Me.QuantityPerUnitDataGridViewTextBoxColumn, Me.UnitsInStockDataGridViewTextBoxColumn, Me.UnitPrice2DataGridViewTextBoxColumn, Me.ProductName3DataGridViewTextBoxColumn, Me.UnitPrice3DataGridViewTextBoxColumn, Me.UnitPrice4DataGridViewTextBoxColumn, Me.SupplierIDDataGridViewTextBoxColumn, Me.Units2InStockDataGridViewTextBoxColumn, Me.Units3InStockDataGridViewTextBoxColumn, Me.DtoExipDateDataGridViewTextBoxColumn, Me.ProductName4DataGridViewTextBoxColumn, Me.ProductName2DataGridViewTextBoxColumn, Me.CategoryIDDataGridViewTextBoxColumn})
        Me.ProductsRemoteDataGridViewInit.DataSource = Me.ProductsBindingSource
        Me.ProductsRemoteDataGridViewInit.Name = "ProductsRemoteDataGridViewInit"
        Me.ProductsRemoteDataGridViewInit.ReadOnly = True
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.ProductsRemoteDataGridViewInit.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ProductsRemoteDataGridViewInit.RowTemplate.Height = 23
        Me.ProductsRemoteDataGridViewInit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID1
        '
        Me.ProductID1.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID1, "ProductID1")
        Me.ProductID1.Name = "ProductID1"
        Me.ProductID1.ReadOnly = True
        '
        'BarCode1
        '
        Me.BarCode1.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode1, "BarCode1")
        Me.BarCode1.Name = "BarCode1"
        Me.BarCode1.ReadOnly = True
        '
        'UnitPrice1
        '
        Me.UnitPrice1.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle2.Format = "N2"
        Me.UnitPrice1.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.UnitPrice1, "UnitPrice1")
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.ReadOnly = True
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductIDDataGridViewTextBoxColumn, "ProductIDDataGridViewTextBoxColumn")
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BarCodeDataGridViewTextBoxColumn
        '
        Me.BarCodeDataGridViewTextBoxColumn.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCodeDataGridViewTextBoxColumn, "BarCodeDataGridViewTextBoxColumn")
        Me.BarCodeDataGridViewTextBoxColumn.Name = "BarCodeDataGridViewTextBoxColumn"
        Me.BarCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserCodeDataGridViewTextBoxColumn
        '
        Me.UserCodeDataGridViewTextBoxColumn.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCodeDataGridViewTextBoxColumn, "UserCodeDataGridViewTextBoxColumn")
        Me.UserCodeDataGridViewTextBoxColumn.Name = "UserCodeDataGridViewTextBoxColumn"
        Me.UserCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        resources.ApplyResources(Me.ProductNameDataGridViewTextBoxColumn, "ProductNameDataGridViewTextBoxColumn")
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        Me.ProductNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PricePurchaseDataGridViewTextBoxColumn
        '
        Me.PricePurchaseDataGridViewTextBoxColumn.DataPropertyName = "PricePurchase"
        resources.ApplyResources(Me.PricePurchaseDataGridViewTextBoxColumn, "PricePurchaseDataGridViewTextBoxColumn")
        Me.PricePurchaseDataGridViewTextBoxColumn.Name = "PricePurchaseDataGridViewTextBoxColumn"
        Me.PricePurchaseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiscountDataGridViewTextBoxColumn
        '
        Me.DiscountDataGridViewTextBoxColumn.DataPropertyName = "Discount"
        resources.ApplyResources(Me.DiscountDataGridViewTextBoxColumn, "DiscountDataGridViewTextBoxColumn")
        Me.DiscountDataGridViewTextBoxColumn.Name = "DiscountDataGridViewTextBoxColumn"
        Me.DiscountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityPerUnit2ndDataGridViewTextBoxColumn
        '
        Me.QuantityPerUnit2ndDataGridViewTextBoxColumn.DataPropertyName = "QuantityPerUnit2nd"
        resources.ApplyResources(Me.QuantityPerUnit2ndDataGridViewTextBoxColumn, "QuantityPerUnit2ndDataGridViewTextBoxColumn")
        Me.QuantityPerUnit2ndDataGridViewTextBoxColumn.Name = "QuantityPerUnit2ndDataGridViewTextBoxColumn"
        Me.QuantityPerUnit2ndDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityPerUnitDataGridViewTextBoxColumn
        '
        Me.QuantityPerUnitDataGridViewTextBoxColumn.DataPropertyName = "QuantityPerUnit"
        resources.ApplyResources(Me.QuantityPerUnitDataGridViewTextBoxColumn, "QuantityPerUnitDataGridViewTextBoxColumn")
        Me.QuantityPerUnitDataGridViewTextBoxColumn.Name = "QuantityPerUnitDataGridViewTextBoxColumn"
        Me.QuantityPerUnitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitsInStockDataGridViewTextBoxColumn
        '
        Me.UnitsInStockDataGridViewTextBoxColumn.DataPropertyName = "UnitsInStock"
        resources.ApplyResources(Me.UnitsInStockDataGridViewTextBoxColumn, "UnitsInStockDataGridViewTextBoxColumn")
        Me.UnitsInStockDataGridViewTextBoxColumn.Name = "UnitsInStockDataGridViewTextBoxColumn"
        Me.UnitsInStockDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPrice2DataGridViewTextBoxColumn
        '
        Me.UnitPrice2DataGridViewTextBoxColumn.DataPropertyName = "UnitPrice2"
        resources.ApplyResources(Me.UnitPrice2DataGridViewTextBoxColumn, "UnitPrice2DataGridViewTextBoxColumn")
        Me.UnitPrice2DataGridViewTextBoxColumn.Name = "UnitPrice2DataGridViewTextBoxColumn"
        Me.UnitPrice2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductName3DataGridViewTextBoxColumn
        '
        Me.ProductName3DataGridViewTextBoxColumn.DataPropertyName = "ProductName3"
        resources.ApplyResources(Me.ProductName3DataGridViewTextBoxColumn, "ProductName3DataGridViewTextBoxColumn")
        Me.ProductName3DataGridViewTextBoxColumn.Name = "ProductName3DataGridViewTextBoxColumn"
        Me.ProductName3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPrice3DataGridViewTextBoxColumn
        '
        Me.UnitPrice3DataGridViewTextBoxColumn.DataPropertyName = "UnitPrice3"
        resources.ApplyResources(Me.UnitPrice3DataGridViewTextBoxColumn, "UnitPrice3DataGridViewTextBoxColumn")
        Me.UnitPrice3DataGridViewTextBoxColumn.Name = "UnitPrice3DataGridViewTextBoxColumn"
        Me.UnitPrice3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPrice4DataGridViewTextBoxColumn
        '
        Me.UnitPrice4DataGridViewTextBoxColumn.DataPropertyName = "UnitPrice4"
        resources.ApplyResources(Me.UnitPrice4DataGridViewTextBoxColumn, "UnitPrice4DataGridViewTextBoxColumn")
        Me.UnitPrice4DataGridViewTextBoxColumn.Name = "UnitPrice4DataGridViewTextBoxColumn"
        Me.UnitPrice4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SupplierIDDataGridViewTextBoxColumn
        '
        Me.SupplierIDDataGridViewTextBoxColumn.DataPropertyName = "SupplierID"
        resources.ApplyResources(Me.SupplierIDDataGridViewTextBoxColumn, "SupplierIDDataGridViewTextBoxColumn")
        Me.SupplierIDDataGridViewTextBoxColumn.Name = "SupplierIDDataGridViewTextBoxColumn"
        Me.SupplierIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Units2InStockDataGridViewTextBoxColumn
        '
        Me.Units2InStockDataGridViewTextBoxColumn.DataPropertyName = "Units2InStock"
        resources.ApplyResources(Me.Units2InStockDataGridViewTextBoxColumn, "Units2InStockDataGridViewTextBoxColumn")
        Me.Units2InStockDataGridViewTextBoxColumn.Name = "Units2InStockDataGridViewTextBoxColumn"
        Me.Units2InStockDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Units3InStockDataGridViewTextBoxColumn
        '
        Me.Units3InStockDataGridViewTextBoxColumn.DataPropertyName = "Units3InStock"
        resources.ApplyResources(Me.Units3InStockDataGridViewTextBoxColumn, "Units3InStockDataGridViewTextBoxColumn")
        Me.Units3InStockDataGridViewTextBoxColumn.Name = "Units3InStockDataGridViewTextBoxColumn"
        Me.Units3InStockDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DtoExipDateDataGridViewTextBoxColumn
        '
        Me.DtoExipDateDataGridViewTextBoxColumn.DataPropertyName = "DtoExipDate"
        resources.ApplyResources(Me.DtoExipDateDataGridViewTextBoxColumn, "DtoExipDateDataGridViewTextBoxColumn")
        Me.DtoExipDateDataGridViewTextBoxColumn.Name = "DtoExipDateDataGridViewTextBoxColumn"
        Me.DtoExipDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductName4DataGridViewTextBoxColumn
        '
        Me.ProductName4DataGridViewTextBoxColumn.DataPropertyName = "ProductName4"
        resources.ApplyResources(Me.ProductName4DataGridViewTextBoxColumn, "ProductName4DataGridViewTextBoxColumn")
        Me.ProductName4DataGridViewTextBoxColumn.Name = "ProductName4DataGridViewTextBoxColumn"
        Me.ProductName4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductName2DataGridViewTextBoxColumn
        '
        Me.ProductName2DataGridViewTextBoxColumn.DataPropertyName = "ProductName2"
        resources.ApplyResources(Me.ProductName2DataGridViewTextBoxColumn, "ProductName2DataGridViewTextBoxColumn")
        Me.ProductName2DataGridViewTextBoxColumn.Name = "ProductName2DataGridViewTextBoxColumn"
        Me.ProductName2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CategoryIDDataGridViewTextBoxColumn
        '
        Me.CategoryIDDataGridViewTextBoxColumn.DataPropertyName = "CategoryID"
        resources.ApplyResources(Me.CategoryIDDataGridViewTextBoxColumn, "CategoryIDDataGridViewTextBoxColumn")
        Me.CategoryIDDataGridViewTextBoxColumn.Name = "CategoryIDDataGridViewTextBoxColumn"
        Me.CategoryIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ButtonFirst
        '
        Me.ButtonFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonFirst.Image = My.Resources.Resources.NavigatorMoveFirstItem
        Me.ButtonFirst.Name = "ButtonFirst"
        resources.ApplyResources(Me.ButtonFirst, "ButtonFirst")
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonPrevious.Image = My.Resources.Resources.NavigatorMovePreviousItem
        Me.ButtonPrevious.Name = "ButtonPrevious"
        resources.ApplyResources(Me.ButtonPrevious, "ButtonPrevious")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripLabel1
        '
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ButtonNext
        '
        Me.ButtonNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonNext.Image = My.Resources.Resources.NavigatorMoveNextItem
        Me.ButtonNext.Name = "ButtonNext"
        resources.ApplyResources(Me.ButtonNext, "ButtonNext")
        '
        'ButtonLast
        '
        Me.ButtonLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonLast.Image = My.Resources.Resources.NavigatorMoveLastItem
        Me.ButtonLast.Name = "ButtonLast"
        resources.ApplyResources(Me.ButtonLast, "ButtonLast")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.类别ToolStripMenuItem, Me.供应商ToolStripMenuItem, Me.显示全部ToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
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
        '显示全部ToolStripMenuItem
        '
        Me.显示全部ToolStripMenuItem.Name = "显示全部ToolStripMenuItem"
        resources.ApplyResources(Me.显示全部ToolStripMenuItem, "显示全部ToolStripMenuItem")
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.ImageScalingSize = New System.Drawing.Size(100, 100)
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonFirst, Me.ButtonPrevious, Me.ToolStripSeparator2, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator3, Me.ButtonNext, Me.ButtonLast, Me.ToolStripSeparator4, Me.ToolStripDropDownButton1})
        Me.ProductsBindingNavigator.MoveFirstItem = Nothing
        Me.ProductsBindingNavigator.MoveLastItem = Nothing
        Me.ProductsBindingNavigator.MoveNextItem = Nothing
        Me.ProductsBindingNavigator.MovePreviousItem = Nothing
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.ToolStripTextBox1
        '
        'PicturePictureBox2
        '
        resources.ApplyResources(Me.PicturePictureBox2, "PicturePictureBox2")
        Me.PicturePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PicturePictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PicturePictureBox2.Name = "PicturePictureBox2"
        Me.PicturePictureBox2.TabStop = False
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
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
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Products11BindingSource
        '
        Me.Products11BindingSource.DataMember = "Products11"
        Me.Products11BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'Products11TableAdapter
        '
        Me.Products11TableAdapter.ClearBeforeFill = True
        '
        'PanelUP
        '
        resources.ApplyResources(Me.PanelUP, "PanelUP")
        Me.PanelUP.Controls.Add(Me.TextBox1)
        Me.PanelUP.Controls.Add(Me.Label5)
        Me.PanelUP.Controls.Add(Me.PanelP2)
        Me.PanelUP.Controls.Add(Me.QuantityPerUnitTextBox)
        Me.PanelUP.Controls.Add(UnitPriceLabel)
        Me.PanelUP.Controls.Add(Me.ProductName2TextBox)
        Me.PanelUP.Controls.Add(Me.LabelQuantityPerUnit2nd_2)
        Me.PanelUP.Controls.Add(Me.LabelSize)
        Me.PanelUP.Controls.Add(Me.PanelBulto2)
        Me.PanelUP.Controls.Add(Me.BarCodeTextBox)
        Me.PanelUP.Controls.Add(Me.TextBoxPID)
        Me.PanelUP.Controls.Add(Me.TextBoxQuantityPerUnit2nd)
        Me.PanelUP.Controls.Add(UserCodeLabel)
        Me.PanelUP.Controls.Add(LabelQuantityPerUnit2nd)
        Me.PanelUP.Controls.Add(Me.UserCodeTextBox)
        Me.PanelUP.Controls.Add(ProductNameLabel)
        Me.PanelUP.Controls.Add(Me.ProductNameTextBox)
        Me.PanelUP.Controls.Add(Me.TextBoxUnitsInStock)
        Me.PanelUP.Controls.Add(LabelStock)
        Me.PanelUP.Controls.Add(Me.UnitPriceTextBox)
        Me.PanelUP.Controls.Add(BarCodeLabel)
        Me.PanelUP.Name = "PanelUP"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Visible = My.MySettings.Default.Use3Units
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label5.Name = "Label5"
        Me.Label5.Visible = My.MySettings.Default.Use3Units
        '
        'PanelP2
        '
        Me.PanelP2.Controls.Add(Me.UnitPriceTextBox2)
        Me.PanelP2.Controls.Add(LabelPrice2)
        resources.ApplyResources(Me.PanelP2, "PanelP2")
        Me.PanelP2.Name = "PanelP2"
        '
        'UnitPriceTextBox2
        '
        Me.UnitPriceTextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UnitPriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
        resources.ApplyResources(Me.UnitPriceTextBox2, "UnitPriceTextBox2")
        Me.UnitPriceTextBox2.ForeColor = System.Drawing.Color.Red
        Me.UnitPriceTextBox2.Name = "UnitPriceTextBox2"
        Me.UnitPriceTextBox2.ReadOnly = True
        '
        'QuantityPerUnitTextBox
        '
        Me.QuantityPerUnitTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.QuantityPerUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        resources.ApplyResources(Me.QuantityPerUnitTextBox, "QuantityPerUnitTextBox")
        Me.QuantityPerUnitTextBox.Name = "QuantityPerUnitTextBox"
        Me.QuantityPerUnitTextBox.ReadOnly = True
        '
        'ProductName2TextBox
        '
        Me.ProductName2TextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProductName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName2", True))
        Me.ProductName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Order2010PIC_showPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ProductName2TextBox, "ProductName2TextBox")
        Me.ProductName2TextBox.Name = "ProductName2TextBox"
        Me.ProductName2TextBox.ReadOnly = True
        Me.ProductName2TextBox.Visible = My.MySettings.Default.Order2010PIC_showPrice2
        '
        'LabelQuantityPerUnit2nd_2
        '
        resources.ApplyResources(Me.LabelQuantityPerUnit2nd_2, "LabelQuantityPerUnit2nd_2")
        Me.LabelQuantityPerUnit2nd_2.Name = "LabelQuantityPerUnit2nd_2"
        '
        'LabelSize
        '
        resources.ApplyResources(Me.LabelSize, "LabelSize")
        Me.LabelSize.Name = "LabelSize"
        '
        'PanelBulto2
        '
        Me.PanelBulto2.Controls.Add(Me.TextBoxQuantityPerUnit)
        Me.PanelBulto2.Controls.Add(LabelQuantityPerUnit)
        resources.ApplyResources(Me.PanelBulto2, "PanelBulto2")
        Me.PanelBulto2.Name = "PanelBulto2"
        '
        'TextBoxQuantityPerUnit
        '
        Me.TextBoxQuantityPerUnit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxQuantityPerUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        resources.ApplyResources(Me.TextBoxQuantityPerUnit, "TextBoxQuantityPerUnit")
        Me.TextBoxQuantityPerUnit.Name = "TextBoxQuantityPerUnit"
        Me.TextBoxQuantityPerUnit.ReadOnly = True
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        resources.ApplyResources(Me.BarCodeTextBox, "BarCodeTextBox")
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.ReadOnly = True
        '
        'TextBoxPID
        '
        Me.TextBoxPID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxPID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductID", True))
        resources.ApplyResources(Me.TextBoxPID, "TextBoxPID")
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.ReadOnly = True
        '
        'TextBoxQuantityPerUnit2nd
        '
        Me.TextBoxQuantityPerUnit2nd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBoxQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxQuantityPerUnit2nd, "TextBoxQuantityPerUnit2nd")
        Me.TextBoxQuantityPerUnit2nd.Name = "TextBoxQuantityPerUnit2nd"
        Me.TextBoxQuantityPerUnit2nd.ReadOnly = True
        Me.TextBoxQuantityPerUnit2nd.Visible = My.MySettings.Default.OrderPIC2010_Bulto2
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        resources.ApplyResources(Me.UserCodeTextBox, "UserCodeTextBox")
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.ReadOnly = True
        '
        'ProductNameTextBox
        '
        resources.ApplyResources(Me.ProductNameTextBox, "ProductNameTextBox")
        Me.ProductNameTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.ReadOnly = True
        '
        'TextBoxUnitsInStock
        '
        Me.TextBoxUnitsInStock.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxUnitsInStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        resources.ApplyResources(Me.TextBoxUnitsInStock, "TextBoxUnitsInStock")
        Me.TextBoxUnitsInStock.Name = "TextBoxUnitsInStock"
        Me.TextBoxUnitsInStock.ReadOnly = True
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        resources.ApplyResources(Me.UnitPriceTextBox, "UnitPriceTextBox")
        Me.UnitPriceTextBox.ForeColor = System.Drawing.Color.Red
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.ReadOnly = True
        '
        'ButtonHide
        '
        resources.ApplyResources(Me.ButtonHide, "ButtonHide")
        Me.ButtonHide.Name = "ButtonHide"
        Me.ButtonHide.UseVisualStyleBackColor = True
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
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.OrdersShowPrice2
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersShowPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxPrice2
        '
        resources.ApplyResources(Me.CheckBoxPrice2, "CheckBoxPrice2")
        Me.CheckBoxPrice2.Checked = My.MySettings.Default.OrdersUsePrice2
        Me.CheckBoxPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersUsePrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice2.Name = "CheckBoxPrice2"
        Me.CheckBoxPrice2.UseVisualStyleBackColor = True
        '
        'LinkLabelUpdate
        '
        resources.ApplyResources(Me.LinkLabelUpdate, "LinkLabelUpdate")
        Me.LinkLabelUpdate.Name = "LinkLabelUpdate"
        Me.LinkLabelUpdate.TabStop = True
        '
        'CheckBoxOrder2010PIC_showPrice2
        '
        resources.ApplyResources(Me.CheckBoxOrder2010PIC_showPrice2, "CheckBoxOrder2010PIC_showPrice2")
        Me.CheckBoxOrder2010PIC_showPrice2.Checked = My.MySettings.Default.Order2010PIC_showPrice2
        Me.CheckBoxOrder2010PIC_showPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_showPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrder2010PIC_showPrice2.Name = "CheckBoxOrder2010PIC_showPrice2"
        Me.CheckBoxOrder2010PIC_showPrice2.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderPIC2010_Bulto2
        '
        resources.ApplyResources(Me.CheckBoxOrderPIC2010_Bulto2, "CheckBoxOrderPIC2010_Bulto2")
        Me.CheckBoxOrderPIC2010_Bulto2.Checked = My.MySettings.Default.OrderPIC2010_Bulto2
        Me.CheckBoxOrderPIC2010_Bulto2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderPIC2010_Bulto2.Name = "CheckBoxOrderPIC2010_Bulto2"
        Me.CheckBoxOrderPIC2010_Bulto2.UseVisualStyleBackColor = True
        '
        'CategoryIDComboBox
        '
        resources.ApplyResources(Me.CategoryIDComboBox, "CategoryIDComboBox")
        Me.CategoryIDComboBox.DataSource = Me.CategoriesBindingSource
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
        Me.CategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryIDComboBox.FormattingEnabled = True
        Me.CategoryIDComboBox.Name = "CategoryIDComboBox"
        Me.CategoryIDComboBox.ValueMember = "CategoryID"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'TextBoxCantidad
        '
        resources.ApplyResources(Me.TextBoxCantidad, "TextBoxCantidad")
        Me.TextBoxCantidad.Name = "TextBoxCantidad"
        '
        'TextBoxFind
        '
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ButtonADD
        '
        resources.ApplyResources(Me.ButtonADD, "ButtonADD")
        Me.ButtonADD.Name = "ButtonADD"
        Me.ButtonADD.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonADDPerdido
        '
        resources.ApplyResources(Me.ButtonADDPerdido, "ButtonADDPerdido")
        Me.ButtonADDPerdido.Name = "ButtonADDPerdido"
        Me.ButtonADDPerdido.UseVisualStyleBackColor = True
        '
        'ProductsRemoteDataGridView
        '
        Me.ProductsRemoteDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.ProductsRemoteDataGridView, "ProductsRemoteDataGridView")
        Me.ProductsRemoteDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsRemoteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProductsRemoteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsRemoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.BarCode, Me.Cantidad, Me.ColumnDel, Me.price, Me.ColumnPIC})
        Me.ProductsRemoteDataGridView.Name = "ProductsRemoteDataGridView"
        Me.ProductsRemoteDataGridView.RowHeadersVisible = False
        Me.ProductsRemoteDataGridView.RowTemplate.Height = 35
        Me.ProductsRemoteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID
        '
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'Cantidad
        '
        Me.Cantidad.FillWeight = 50.0!
        resources.ApplyResources(Me.Cantidad, "Cantidad")
        Me.Cantidad.Name = "Cantidad"
        '
        'ColumnDel
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = "Borra"
        Me.ColumnDel.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnDel.FillWeight = 50.0!
        resources.ApplyResources(Me.ColumnDel, "ColumnDel")
        Me.ColumnDel.Name = "ColumnDel"
        '
        'price
        '
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.price.DefaultCellStyle = DataGridViewCellStyle4
        Me.price.FillWeight = 50.0!
        resources.ApplyResources(Me.price, "price")
        Me.price.Name = "price"
        '
        'ColumnPIC
        '
        Me.ColumnPIC.FillWeight = 50.0!
        resources.ApplyResources(Me.ColumnPIC, "ColumnPIC")
        Me.ColumnPIC.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnPIC.Name = "ColumnPIC"
        Me.ColumnPIC.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnPIC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'LabelTOTAL
        '
        resources.ApplyResources(Me.LabelTOTAL, "LabelTOTAL")
        Me.LabelTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.LabelTOTAL.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelTOTAL.Name = "LabelTOTAL"
        '
        'LinkLabelConfig
        '
        resources.ApplyResources(Me.LinkLabelConfig, "LinkLabelConfig")
        Me.LinkLabelConfig.Name = "LinkLabelConfig"
        Me.LinkLabelConfig.TabStop = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormOrderPic2013
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabelConfig)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.PicturePictureBox2)
        Me.Controls.Add(Me.LabelTOTAL)
        Me.Controls.Add(Me.TextBoxCantidad)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(LabelADD)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.ButtonADD)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonADDPerdido)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBoxPrice2)
        Me.Controls.Add(Me.LinkLabelUpdate)
        Me.Controls.Add(Me.CheckBoxOrder2010PIC_showPrice2)
        Me.Controls.Add(Me.CheckBoxOrderPIC2010_Bulto2)
        Me.Controls.Add(Me.CategoryIDComboBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ButtonHide)
        Me.Controls.Add(Me.PanelUP)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.ProductsRemoteDataGridView)
        Me.Controls.Add(Me.ProductsRemoteDataGridViewInit)
        Me.Controls.Add(Me.ProductsRemoteBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "FormOrderPic2013"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsRemoteBindingNavigator.ResumeLayout(False)
        Me.ProductsRemoteBindingNavigator.PerformLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteDataGridViewInit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.PicturePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUP.ResumeLayout(False)
        Me.PanelUP.PerformLayout()
        Me.PanelP2.ResumeLayout(False)
        Me.PanelP2.PerformLayout()
        Me.PanelBulto2.ResumeLayout(False)
        Me.PanelBulto2.PerformLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
