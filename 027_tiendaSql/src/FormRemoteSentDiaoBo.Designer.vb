Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRemoteSentDiaoBo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Label14 As System.Windows.Forms.Label
    Dim QuantityTotalLabel As System.Windows.Forms.Label
    Dim SubtotalLabel As System.Windows.Forms.Label
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRemoteSentDiaoBo))
    Me.ButtonTestConnect = New System.Windows.Forms.Button()
    Me.TextBoxMsg = New System.Windows.Forms.TextBox()
    Me.TimerPaste = New System.Windows.Forms.Timer(Me.components)
    Me.SubtotalLabel1 = New System.Windows.Forms.Label()
    Me.LabelDTO = New System.Windows.Forms.Label()
    Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
    Me.OrderIDTextBox = New System.Windows.Forms.Label()
    Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
    Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.连接ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.获取数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.生成远程订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.清空列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.同步商品表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
    Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.复制测试数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RemoteStrsDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DDNS1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SQL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RemoteStrsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
    Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.CheckBox4 = New System.Windows.Forms.CheckBox()
    Me.CheckBox3 = New System.Windows.Forms.CheckBox()
    Me.CheckBox2 = New System.Windows.Forms.CheckBox()
    Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
    Me.RemoteStrsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.RemoteStrsTableAdapter()
    Label14 = New System.Windows.Forms.Label()
    QuantityTotalLabel = New System.Windows.Forms.Label()
    SubtotalLabel = New System.Windows.Forms.Label()
    CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MenuStrip1.SuspendLayout()
    CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label14
    '
    Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Label14.AutoSize = True
    Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
    Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Label14.Location = New System.Drawing.Point(170, 574)
    Label14.Name = "Label14"
    Label14.Size = New System.Drawing.Size(53, 24)
    Label14.TabIndex = 197
    Label14.Text = "折扣:"
    '
    'QuantityTotalLabel
    '
    QuantityTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    QuantityTotalLabel.AutoSize = True
    QuantityTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
    QuantityTotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
    QuantityTotalLabel.Location = New System.Drawing.Point(170, 544)
    QuantityTotalLabel.Name = "QuantityTotalLabel"
    QuantityTotalLabel.Size = New System.Drawing.Size(91, 24)
    QuantityTotalLabel.TabIndex = 195
    QuantityTotalLabel.Text = "数量总计:"
    '
    'SubtotalLabel
    '
    SubtotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    SubtotalLabel.AutoSize = True
    SubtotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!)
    SubtotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
    SubtotalLabel.Location = New System.Drawing.Point(376, 543)
    SubtotalLabel.Name = "SubtotalLabel"
    SubtotalLabel.Size = New System.Drawing.Size(139, 66)
    SubtotalLabel.TabIndex = 194
    SubtotalLabel.Text = "金额总计:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[TOTAL]"
    '
    'ButtonTestConnect
    '
    Me.ButtonTestConnect.Location = New System.Drawing.Point(14, 38)
    Me.ButtonTestConnect.Name = "ButtonTestConnect"
    Me.ButtonTestConnect.Size = New System.Drawing.Size(135, 24)
    Me.ButtonTestConnect.TabIndex = 1
    Me.ButtonTestConnect.Text = "1.连接"
    Me.ButtonTestConnect.UseVisualStyleBackColor = True
    '
    'TextBoxMsg
    '
    Me.TextBoxMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TextBoxMsg.ForeColor = System.Drawing.Color.Red
    Me.TextBoxMsg.Location = New System.Drawing.Point(12, 622)
    Me.TextBoxMsg.Multiline = True
    Me.TextBoxMsg.Name = "TextBoxMsg"
    Me.TextBoxMsg.ReadOnly = True
    Me.TextBoxMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.TextBoxMsg.Size = New System.Drawing.Size(903, 59)
    Me.TextBoxMsg.TabIndex = 22
    '
    'TimerPaste
    '
    Me.TimerPaste.Interval = 10
    '
    'SubtotalLabel1
    '
    Me.SubtotalLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SubtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.SubtotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 42.0!)
    Me.SubtotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.SubtotalLabel1.Location = New System.Drawing.Point(536, 543)
    Me.SubtotalLabel1.Name = "SubtotalLabel1"
    Me.SubtotalLabel1.Size = New System.Drawing.Size(379, 61)
    Me.SubtotalLabel1.TabIndex = 134
    Me.SubtotalLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LabelDTO
    '
    Me.LabelDTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.LabelDTO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.LabelDTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
    Me.LabelDTO.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelDTO.Location = New System.Drawing.Point(266, 577)
    Me.LabelDTO.Name = "LabelDTO"
    Me.LabelDTO.Size = New System.Drawing.Size(100, 23)
    Me.LabelDTO.TabIndex = 198
    '
    'QuantityTotalLabel1
    '
    Me.QuantityTotalLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.QuantityTotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
    Me.QuantityTotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.QuantityTotalLabel1.Location = New System.Drawing.Point(266, 546)
    Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
    Me.QuantityTotalLabel1.Size = New System.Drawing.Size(100, 23)
    Me.QuantityTotalLabel1.TabIndex = 196
    '
    'OrderIDTextBox
    '
    Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.OrderIDTextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.OrderIDTextBox.Location = New System.Drawing.Point(453, 36)
    Me.OrderIDTextBox.Name = "OrderIDTextBox"
    Me.OrderIDTextBox.Size = New System.Drawing.Size(72, 21)
    Me.OrderIDTextBox.TabIndex = 199
    '
    'ProductsDataGridView
    '
    Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    Me.ProductsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.UserCode, Me.BarCode, Me.ProductName, Me.PricePurchase, Me.UnitPrice, Me.UnitPrice2, Me.QuantityPerUnit2nd, Me.QuantityPerUnit, Me.Quantity, Me.Discount, Me.Tax})
    Me.ProductsDataGridView.Location = New System.Drawing.Point(174, 68)
    Me.ProductsDataGridView.Name = "ProductsDataGridView"
    Me.ProductsDataGridView.RowHeadersWidth = 30
    Me.ProductsDataGridView.RowTemplate.Height = 23
    Me.ProductsDataGridView.Size = New System.Drawing.Size(741, 440)
    Me.ProductsDataGridView.TabIndex = 202
    '
    'ProductID
    '
    Me.ProductID.HeaderText = "ProductID"
    Me.ProductID.Name = "ProductID"
    Me.ProductID.Visible = False
    '
    'UserCode
    '
    Me.UserCode.DataPropertyName = "UserCode"
    Me.UserCode.HeaderText = "编号"
    Me.UserCode.Name = "UserCode"
    '
    'BarCode
    '
    Me.BarCode.DataPropertyName = "BarCode"
    Me.BarCode.HeaderText = "条码"
    Me.BarCode.Name = "BarCode"
    '
    'ProductName
    '
    Me.ProductName.DataPropertyName = "ProductName"
    Me.ProductName.FillWeight = 150.0!
    Me.ProductName.HeaderText = "名字"
    Me.ProductName.Name = "ProductName"
    '
    'PricePurchase
    '
    Me.PricePurchase.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.PricePurchase.DataPropertyName = "PricePurchase"
    DataGridViewCellStyle1.Format = "N2"
    Me.PricePurchase.DefaultCellStyle = DataGridViewCellStyle1
    Me.PricePurchase.FillWeight = 70.0!
    Me.PricePurchase.HeaderText = "进货价"
    Me.PricePurchase.Name = "PricePurchase"
    Me.PricePurchase.Width = 78
    '
    'UnitPrice
    '
    Me.UnitPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.UnitPrice.DataPropertyName = "UnitPrice"
    DataGridViewCellStyle2.Format = "N2"
    DataGridViewCellStyle2.NullValue = Nothing
    Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
    Me.UnitPrice.FillWeight = 70.0!
    Me.UnitPrice.HeaderText = "销售价"
    Me.UnitPrice.Name = "UnitPrice"
    Me.UnitPrice.Width = 77
    '
    'UnitPrice2
    '
    Me.UnitPrice2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.UnitPrice2.FillWeight = 70.0!
    Me.UnitPrice2.HeaderText = "售价2"
    Me.UnitPrice2.Name = "UnitPrice2"
    Me.UnitPrice2.Visible = False
    Me.UnitPrice2.Width = 70
    '
    'QuantityPerUnit2nd
    '
    Me.QuantityPerUnit2nd.HeaderText = "件/箱"
    Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
    Me.QuantityPerUnit2nd.Visible = False
    '
    'QuantityPerUnit
    '
    Me.QuantityPerUnit.HeaderText = "件/包"
    Me.QuantityPerUnit.Name = "QuantityPerUnit"
    Me.QuantityPerUnit.Visible = False
    '
    'Quantity
    '
    Me.Quantity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    DataGridViewCellStyle5.Format = "N0"
    DataGridViewCellStyle5.NullValue = Nothing
    Me.Quantity.DefaultCellStyle = DataGridViewCellStyle5
    Me.Quantity.FillWeight = 60.0!
    Me.Quantity.HeaderText = "数量"
    Me.Quantity.Name = "Quantity"
    Me.Quantity.Width = 67
    '
    'Discount
    '
    Me.Discount.HeaderText = "折扣"
    Me.Discount.Name = "Discount"
    '
    'Tax
    '
    Me.Tax.HeaderText = "Tax"
    Me.Tax.Name = "Tax"
    '
    'ProgressBar1
    '
    Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.ProgressBar1.Location = New System.Drawing.Point(174, 508)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.ProgressBar1.Size = New System.Drawing.Size(741, 10)
    Me.ProgressBar1.Step = 1
    Me.ProgressBar1.TabIndex = 203
    Me.ProgressBar1.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(406, 40)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(41, 12)
    Me.Label1.TabIndex = 205
    Me.Label1.Text = "单据号"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(177, 40)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(53, 12)
    Me.Label2.TabIndex = 209
    Me.Label2.Text = "远端号码"
    '
    'Label3
    '
    Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Label3.Location = New System.Drawing.Point(236, 36)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(149, 21)
    Me.Label3.TabIndex = 210
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(649, 119)
    Me.TextBox1.Multiline = True
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(100, 21)
    Me.TextBox1.TabIndex = 211
    Me.TextBox1.Text = resources.GetString("TextBox1.Text")
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.连接ToolStripMenuItem, Me.获取数据ToolStripMenuItem, Me.生成远程订单ToolStripMenuItem, Me.清空列表ToolStripMenuItem, Me.同步商品表ToolStripMenuItem, Me.查询ToolStripMenuItem, Me.ToolStripMenuItem1, Me.设置ToolStripMenuItem, Me.复制测试数据ToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(927, 25)
    Me.MenuStrip1.TabIndex = 213
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    '连接ToolStripMenuItem
    '
    Me.连接ToolStripMenuItem.Name = "连接ToolStripMenuItem"
    Me.连接ToolStripMenuItem.Size = New System.Drawing.Size(54, 21)
    Me.连接ToolStripMenuItem.Text = "1.连接"
    '
    '获取数据ToolStripMenuItem
    '
    Me.获取数据ToolStripMenuItem.Name = "获取数据ToolStripMenuItem"
    Me.获取数据ToolStripMenuItem.Size = New System.Drawing.Size(78, 21)
    Me.获取数据ToolStripMenuItem.Text = "2.获取数据"
    '
    '生成远程订单ToolStripMenuItem
    '
    Me.生成远程订单ToolStripMenuItem.Name = "生成远程订单ToolStripMenuItem"
    Me.生成远程订单ToolStripMenuItem.Size = New System.Drawing.Size(102, 21)
    Me.生成远程订单ToolStripMenuItem.Text = "3.生成远程订单"
    '
    '清空列表ToolStripMenuItem
    '
    Me.清空列表ToolStripMenuItem.Name = "清空列表ToolStripMenuItem"
    Me.清空列表ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
    Me.清空列表ToolStripMenuItem.Text = "清空列表"
    '
    '同步商品表ToolStripMenuItem
    '
    Me.同步商品表ToolStripMenuItem.Name = "同步商品表ToolStripMenuItem"
    Me.同步商品表ToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
    Me.同步商品表ToolStripMenuItem.Text = "同步商品表"
    '
    '查询ToolStripMenuItem
    '
    Me.查询ToolStripMenuItem.Name = "查询ToolStripMenuItem"
    Me.查询ToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
    Me.查询ToolStripMenuItem.Text = "查询远程库存"
    '
    'ToolStripMenuItem1
    '
    Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
    Me.ToolStripMenuItem1.Size = New System.Drawing.Size(92, 21)
    Me.ToolStripMenuItem1.Text = "查询远程报表"
    '
    '设置ToolStripMenuItem
    '
    Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
    Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
    Me.设置ToolStripMenuItem.Text = "设置"
    '
    '复制测试数据ToolStripMenuItem
    '
    Me.复制测试数据ToolStripMenuItem.Name = "复制测试数据ToolStripMenuItem"
    Me.复制测试数据ToolStripMenuItem.Size = New System.Drawing.Size(97, 21)
    Me.复制测试数据ToolStripMenuItem.Text = "*复制测试数据"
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
    Me.RemoteStrsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DDNS1, Me.SQL1, Me.Name1})
    Me.RemoteStrsDataGridView.DataSource = Me.RemoteStrsBindingSource
    Me.RemoteStrsDataGridView.Location = New System.Drawing.Point(14, 68)
    Me.RemoteStrsDataGridView.Name = "RemoteStrsDataGridView"
    Me.RemoteStrsDataGridView.ReadOnly = True
    Me.RemoteStrsDataGridView.RowHeadersVisible = False
    Me.RemoteStrsDataGridView.RowTemplate.Height = 23
    Me.RemoteStrsDataGridView.Size = New System.Drawing.Size(133, 430)
    Me.RemoteStrsDataGridView.TabIndex = 0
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
    Me.Name1.HeaderText = "远程名称"
    Me.Name1.Name = "Name1"
    Me.Name1.ReadOnly = True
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
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Enabled = False
    Me.CheckBox1.Location = New System.Drawing.Point(554, 38)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(96, 16)
    Me.CheckBox1.TabIndex = 215
    Me.CheckBox1.Text = "生成结账单据"
    Me.CheckBox1.UseVisualStyleBackColor = True
    Me.CheckBox1.Visible = False
    '
    'PicturePictureBox
    '
    Me.PicturePictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
    Me.PicturePictureBox.Location = New System.Drawing.Point(14, 526)
    Me.PicturePictureBox.Name = "PicturePictureBox"
    Me.PicturePictureBox.Size = New System.Drawing.Size(133, 83)
    Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PicturePictureBox.TabIndex = 216
    Me.PicturePictureBox.TabStop = False
    '
    'ProductsBindingSource
    '
    Me.ProductsBindingSource.DataMember = "Products"
    Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
    '
    'CheckBox4
    '
    Me.CheckBox4.AutoSize = True
    Me.CheckBox4.Checked = My.MySettings.Default.RemoteNoUpdateProductInfo
    Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteNoUpdateProductInfo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.CheckBox4.Location = New System.Drawing.Point(14, 504)
    Me.CheckBox4.Name = "CheckBox4"
    Me.CheckBox4.Size = New System.Drawing.Size(120, 16)
    Me.CheckBox4.TabIndex = 1050
    Me.CheckBox4.Text = "自动更新商品信息"
    Me.CheckBox4.UseVisualStyleBackColor = True
    '
    'CheckBox3
    '
    Me.CheckBox3.AutoSize = True
    Me.CheckBox3.Checked = My.MySettings.Default.RemoteNOSyncPic
    Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteNOSyncPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.CheckBox3.Location = New System.Drawing.Point(14, 525)
    Me.CheckBox3.Name = "CheckBox3"
    Me.CheckBox3.Size = New System.Drawing.Size(84, 16)
    Me.CheckBox3.TabIndex = 1049
    Me.CheckBox3.Text = "不同步图片"
    Me.CheckBox3.UseVisualStyleBackColor = True
    '
    'CheckBox2
    '
    Me.CheckBox2.AutoSize = True
    Me.CheckBox2.Checked = My.MySettings.Default.OrdersSyncPriceChange
    Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersSyncPriceChange", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.CheckBox2.Location = New System.Drawing.Point(651, 37)
    Me.CheckBox2.Name = "CheckBox2"
    Me.CheckBox2.Size = New System.Drawing.Size(276, 16)
    Me.CheckBox2.TabIndex = 1034
    Me.CheckBox2.Text = "同步时：价格1作为进货价。价格2作为销售价。"
    Me.CheckBox2.UseVisualStyleBackColor = True
    '
    'ProductsTableAdapter
    '
    Me.ProductsTableAdapter.ClearBeforeFill = True
    '
    'RemoteStrsTableAdapter
    '
    Me.RemoteStrsTableAdapter.ClearBeforeFill = True
    '
    'FormRemoteSentDiaoBo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(927, 693)
    Me.Controls.Add(Me.CheckBox4)
    Me.Controls.Add(Me.CheckBox3)
    Me.Controls.Add(Me.CheckBox2)
    Me.Controls.Add(Me.PicturePictureBox)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.RemoteStrsDataGridView)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.ProgressBar1)
    Me.Controls.Add(Me.OrderIDTextBox)
    Me.Controls.Add(Me.LabelDTO)
    Me.Controls.Add(Label14)
    Me.Controls.Add(Me.QuantityTotalLabel1)
    Me.Controls.Add(QuantityTotalLabel)
    Me.Controls.Add(SubtotalLabel)
    Me.Controls.Add(Me.SubtotalLabel1)
    Me.Controls.Add(Me.TextBoxMsg)
    Me.Controls.Add(Me.ButtonTestConnect)
    Me.Controls.Add(Me.ProductsDataGridView)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.MenuStrip1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MainMenuStrip = Me.MenuStrip1
    Me.Name = "FormRemoteSentDiaoBo"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "远程订单"
    CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.PerformLayout()
    CType(Me.RemoteStrsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RemoteStrsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ButtonTestConnect As Button
  Friend WithEvents TextBoxMsg As TextBox
  Friend WithEvents TimerPaste As Timer
  Friend WithEvents SubtotalLabel1 As Label
  Friend WithEvents LabelDTO As Label
  Friend WithEvents QuantityTotalLabel1 As Label
  Friend WithEvents OrderIDTextBox As Label
  Friend WithEvents ProductsDataGridView As DataGridView
  Friend WithEvents ProgressBar1 As ProgressBar
  Friend WithEvents Label1 As Label
  Friend WithEvents Label2 As Label
  Friend WithEvents Label3 As Label
  Friend WithEvents TextBox1 As TextBox
  Friend WithEvents MenuStrip1 As MenuStrip
  Friend WithEvents 查询ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 设置ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents RemoteStrsBindingSource As BindingSource
  Friend WithEvents RemoteStrsDataGridView As DataGridView
  Friend WithEvents CheckBox1 As CheckBox
  Friend WithEvents 获取数据ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 生成远程订单ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 复制测试数据ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 清空列表ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 连接ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
  Friend WithEvents 同步商品表ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
  Friend WithEvents DDNS1 As DataGridViewTextBoxColumn
  Friend WithEvents SQL1 As DataGridViewTextBoxColumn
  Friend WithEvents Name1 As DataGridViewTextBoxColumn
  Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
  Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
  Friend WithEvents ProductsBindingSource As BindingSource
  Friend WithEvents PicturePictureBox As PictureBox
  Friend WithEvents CheckBox2 As CheckBox
  Friend WithEvents RemoteStrsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.RemoteStrsTableAdapter
  Friend WithEvents CheckBox3 As CheckBox
  Friend WithEvents ProductID As DataGridViewTextBoxColumn
  Friend WithEvents UserCode As DataGridViewTextBoxColumn
  Friend WithEvents BarCode As DataGridViewTextBoxColumn
  Private WithEvents ProductName As DataGridViewTextBoxColumn
  Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
  Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
  Friend WithEvents UnitPrice2 As DataGridViewTextBoxColumn
  Friend WithEvents QuantityPerUnit2nd As DataGridViewTextBoxColumn
  Friend WithEvents QuantityPerUnit As DataGridViewTextBoxColumn
  Friend WithEvents Quantity As DataGridViewTextBoxColumn
  Friend WithEvents Discount As DataGridViewTextBoxColumn
  Friend WithEvents Tax As DataGridViewTextBoxColumn
  Friend WithEvents CheckBox4 As CheckBox
End Class
End Namespace
