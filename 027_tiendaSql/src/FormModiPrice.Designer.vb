Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormModiPrice
    Inherits System.Windows.Forms.Form

    'Windows窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Dim BarCodeLabel As System.Windows.Forms.Label
        Dim PricePurchaseLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormModiPrice))
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelPID = New System.Windows.Forms.Label()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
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
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ComboBoxSqlType = New System.Windows.Forms.ComboBox()
        Me.ButtonOrders = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelPC = New System.Windows.Forms.Label()
        Me.LabelPTotal = New System.Windows.Forms.Label()
        Me.D_PurchaseHistoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.PurchaseOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseUserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripPuchase = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D_PurchaseHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonPuchase = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelOC = New System.Windows.Forms.Label()
        Me.LabelOTotal = New System.Windows.Forms.Label()
        Me.D_OrdersHistoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrdersOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdersUserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPricePuchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripOrder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D_OrdersHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox()
        Me.PricePurchaseTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.D_OrdersHistoryTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.D_OrdersHistoryTableAdapter()
        Me.D_PurchaseHistoryTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.D_PurchaseHistoryTableAdapter()
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        Label7 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        UserCodeLabel = New System.Windows.Forms.Label()
        BarCodeLabel = New System.Windows.Forms.Label()
        PricePurchaseLabel = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.D_PurchaseHistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripPuchase.SuspendLayout()
        CType(Me.D_PurchaseHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_OrdersHistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripOrder.SuspendLayout()
        CType(Me.D_OrdersHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(34, 400)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(35, 12)
        Label7.TabIndex = 1038
        Label7.Text = "库存:"
        '
        'Label16
        '
        Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label16.AutoSize = True
        Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label16.Location = New System.Drawing.Point(15, 201)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(47, 12)
        Label16.TabIndex = 1031
        Label16.Text = "销售额:"
        '
        'Label15
        '
        Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label15.AutoSize = True
        Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label15.Location = New System.Drawing.Point(15, 178)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(35, 12)
        Label15.TabIndex = 1030
        Label15.Text = "成本:"
        '
        'Label12
        '
        Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label12.AutoSize = True
        Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label12.Location = New System.Drawing.Point(15, 155)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(59, 12)
        Label12.TabIndex = 1028
        Label12.Text = "销售数量:"
        '
        'Label13
        '
        Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label13.AutoSize = True
        Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label13.Location = New System.Drawing.Point(15, 131)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(71, 12)
        Label13.TabIndex = 1027
        Label13.Text = "平均进货价:"
        '
        'Label5
        '
        Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(260, 193)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 12)
        Label5.TabIndex = 1026
        Label5.Text = "平均进货价:"
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(423, 193)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 12)
        Label2.TabIndex = 1027
        Label2.Text = "数量:"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(569, 193)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(35, 12)
        Label3.TabIndex = 1025
        Label3.Text = "金额:"
        '
        'Label10
        '
        Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label10.AutoSize = True
        Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label10.Location = New System.Drawing.Point(268, 316)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(71, 12)
        Label10.TabIndex = 1031
        Label10.Text = "平均销售价:"
        '
        'Label6
        '
        Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label6.AutoSize = True
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(423, 315)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(35, 12)
        Label6.TabIndex = 1029
        Label6.Text = "数量:"
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label4.Location = New System.Drawing.Point(569, 315)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(35, 12)
        Label4.TabIndex = 1027
        Label4.Text = "金额:"
        '
        'UserCodeLabel
        '
        UserCodeLabel.AutoSize = True
        UserCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        UserCodeLabel.Location = New System.Drawing.Point(34, 137)
        UserCodeLabel.Name = "UserCodeLabel"
        UserCodeLabel.Size = New System.Drawing.Size(35, 12)
        UserCodeLabel.TabIndex = 1033
        UserCodeLabel.Text = "编号:"
        '
        'BarCodeLabel
        '
        BarCodeLabel.AutoSize = True
        BarCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        BarCodeLabel.Location = New System.Drawing.Point(34, 177)
        BarCodeLabel.Name = "BarCodeLabel"
        BarCodeLabel.Size = New System.Drawing.Size(71, 12)
        BarCodeLabel.TabIndex = 1031
        BarCodeLabel.Text = "条形码/EAN:"
        '
        'PricePurchaseLabel
        '
        PricePurchaseLabel.AutoSize = True
        PricePurchaseLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PricePurchaseLabel.Location = New System.Drawing.Point(34, 318)
        PricePurchaseLabel.Name = "PricePurchaseLabel"
        PricePurchaseLabel.Size = New System.Drawing.Size(47, 12)
        PricePurchaseLabel.TabIndex = 1037
        PricePurchaseLabel.Text = "进货价:"
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        UnitPriceLabel.Location = New System.Drawing.Point(34, 359)
        UnitPriceLabel.Name = "UnitPriceLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(47, 12)
        UnitPriceLabel.TabIndex = 1036
        UnitPriceLabel.Text = "销售价:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ProductNameLabel.Location = New System.Drawing.Point(34, 218)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(35, 12)
        ProductNameLabel.TabIndex = 1035
        ProductNameLabel.Text = "名称:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Silver
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(74, 402)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 12)
        Me.Label20.TabIndex = 1044
        Me.Label20.Text = "Label20"
        '
        'LabelPID
        '
        Me.LabelPID.AutoSize = True
        Me.LabelPID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "ProductID", True))
        Me.LabelPID.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelPID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPID.Location = New System.Drawing.Point(34, 118)
        Me.LabelPID.Name = "LabelPID"
        Me.LabelPID.Size = New System.Drawing.Size(53, 12)
        Me.LabelPID.TabIndex = 1040
        Me.LabelPID.Text = "LabelPID"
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
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsRemoteBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        Me.ProductsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ProductsBindingNavigator.Location = New System.Drawing.Point(9, 57)
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductsBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ProductsBindingNavigator.Size = New System.Drawing.Size(206, 25)
        Me.ProductsBindingNavigator.TabIndex = 1041
        Me.ProductsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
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
        'ButtonFind
        '
        Me.ButtonFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFind.Location = New System.Drawing.Point(768, 11)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(77, 30)
        Me.ButtonFind.TabIndex = 62
        Me.ButtonFind.Text = "查找[F3]"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ComboBoxSqlType
        '
        Me.ComboBoxSqlType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSqlType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxSqlType.FormattingEnabled = True
        Me.ComboBoxSqlType.Items.AddRange(New Object() {"模糊 %*%", "精确 *", "前端 %*", "后端 *%"})
        Me.ComboBoxSqlType.Location = New System.Drawing.Point(530, 16)
        Me.ComboBoxSqlType.Name = "ComboBoxSqlType"
        Me.ComboBoxSqlType.Size = New System.Drawing.Size(56, 20)
        Me.ComboBoxSqlType.TabIndex = 64
        '
        'ButtonOrders
        '
        Me.ButtonOrders.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrders.Location = New System.Drawing.Point(20, 310)
        Me.ButtonOrders.Name = "ButtonOrders"
        Me.ButtonOrders.Size = New System.Drawing.Size(78, 23)
        Me.ButtonOrders.TabIndex = 1019
        Me.ButtonOrders.Text = "打开销售单"
        Me.ButtonOrders.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Location = New System.Drawing.Point(603, 16)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(149, 21)
        Me.TextBoxFind.TabIndex = 61
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(426, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 12)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "输入名称或号码"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(41, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 20)
        Me.Label19.TabIndex = 1034
        Me.Label19.Text = "Label19"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Label16)
        Me.GroupBox2.Controls.Add(Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Label12)
        Me.GroupBox2.Controls.Add(Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(37, 453)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(169, 165)
        Me.GroupBox2.TabIndex = 1043
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "已售商品产生的利润"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(109, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 1033
        Me.Label18.Text = "0.00"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(109, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 1032
        Me.Label17.Text = "0.00"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(109, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 1029
        Me.Label14.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(109, 138)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "0.00"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(244, 73)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelPC)
        Me.SplitContainer1.Panel1.Controls.Add(Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelPTotal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.D_PurchaseHistoryDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonPuchase)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelOC)
        Me.SplitContainer1.Panel2.Controls.Add(Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelOTotal)
        Me.SplitContainer1.Panel2.Controls.Add(Me.D_OrdersHistoryDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonOrders)
        Me.SplitContainer1.Size = New System.Drawing.Size(750, 556)
        Me.SplitContainer1.SplitterDistance = 213
        Me.SplitContainer1.TabIndex = 1039
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(379, 193)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 1030
        Me.Label8.Text = "0"
        '
        'LabelPC
        '
        Me.LabelPC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPC.AutoSize = True
        Me.LabelPC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPC.Location = New System.Drawing.Point(515, 193)
        Me.LabelPC.Name = "LabelPC"
        Me.LabelPC.Size = New System.Drawing.Size(11, 12)
        Me.LabelPC.TabIndex = 1028
        Me.LabelPC.Text = "0"
        '
        'LabelPTotal
        '
        Me.LabelPTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPTotal.AutoSize = True
        Me.LabelPTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPTotal.Location = New System.Drawing.Point(639, 193)
        Me.LabelPTotal.Name = "LabelPTotal"
        Me.LabelPTotal.Size = New System.Drawing.Size(11, 12)
        Me.LabelPTotal.TabIndex = 1026
        Me.LabelPTotal.Text = "0"
        '
        'D_PurchaseHistoryDataGridView
        '
        Me.D_PurchaseHistoryDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D_PurchaseHistoryDataGridView.AutoGenerateColumns = False
        Me.D_PurchaseHistoryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.D_PurchaseHistoryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.D_PurchaseHistoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_PurchaseHistoryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.D_PurchaseHistoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.D_PurchaseHistoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PurchaseOrderID, Me.PurchaseUserCode, Me.Status1, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.D_PurchaseHistoryDataGridView.ContextMenuStrip = Me.ContextMenuStripPuchase
        Me.D_PurchaseHistoryDataGridView.DataSource = Me.D_PurchaseHistoryBindingSource
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.D_PurchaseHistoryDataGridView.DefaultCellStyle = DataGridViewCellStyle55
        Me.D_PurchaseHistoryDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.D_PurchaseHistoryDataGridView.Name = "D_PurchaseHistoryDataGridView"
        Me.D_PurchaseHistoryDataGridView.ReadOnly = True
        Me.D_PurchaseHistoryDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_PurchaseHistoryDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.D_PurchaseHistoryDataGridView.RowHeadersWidth = 15
        Me.D_PurchaseHistoryDataGridView.RowTemplate.Height = 23
        Me.D_PurchaseHistoryDataGridView.Size = New System.Drawing.Size(750, 184)
        Me.D_PurchaseHistoryDataGridView.TabIndex = 0
        '
        'PurchaseOrderID
        '
        Me.PurchaseOrderID.DataPropertyName = "PurchaseOrderID"
        Me.PurchaseOrderID.HeaderText = "PurchaseOrderID"
        Me.PurchaseOrderID.Name = "PurchaseOrderID"
        Me.PurchaseOrderID.ReadOnly = True
        Me.PurchaseOrderID.Visible = False
        '
        'PurchaseUserCode
        '
        Me.PurchaseUserCode.DataPropertyName = "PurchaseUserCode"
        Me.PurchaseUserCode.HeaderText = "编号"
        Me.PurchaseUserCode.Name = "PurchaseUserCode"
        Me.PurchaseUserCode.ReadOnly = True
        '
        'Status1
        '
        Me.Status1.DataPropertyName = "Status"
        Me.Status1.HeaderText = "状态"
        Me.Status1.Name = "Status1"
        Me.Status1.ReadOnly = True
        Me.Status1.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PurchaseOrderDate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "进货日期"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PurchaseUnitPrice"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "N2"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn15.HeaderText = "进货价"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "PurchaseQuantity"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.Format = "N0"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn16.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "PurchaseDiscount"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "N0"
        DataGridViewCellStyle58.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn17.HeaderText = "折扣%"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PurchaseTotal"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn18.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'ContextMenuStripPuchase
        '
        Me.ContextMenuStripPuchase.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.ContextMenuStripPuchase.Name = "ContextMenuStrip1"
        Me.ContextMenuStripPuchase.Size = New System.Drawing.Size(125, 26)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem2.Text = "打开单据"
        '
        'D_PurchaseHistoryBindingSource
        '
        Me.D_PurchaseHistoryBindingSource.DataMember = "D_PurchaseHistory"
        Me.D_PurchaseHistoryBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonPuchase
        '
        Me.ButtonPuchase.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPuchase.Location = New System.Drawing.Point(20, 188)
        Me.ButtonPuchase.Name = "ButtonPuchase"
        Me.ButtonPuchase.Size = New System.Drawing.Size(78, 23)
        Me.ButtonPuchase.TabIndex = 65
        Me.ButtonPuchase.Text = "打开进货单"
        Me.ButtonPuchase.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(262, 316)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 1032
        Me.Label9.Text = "0"
        '
        'LabelOC
        '
        Me.LabelOC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOC.AutoSize = True
        Me.LabelOC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOC.Location = New System.Drawing.Point(515, 315)
        Me.LabelOC.Name = "LabelOC"
        Me.LabelOC.Size = New System.Drawing.Size(11, 12)
        Me.LabelOC.TabIndex = 1030
        Me.LabelOC.Text = "0"
        '
        'LabelOTotal
        '
        Me.LabelOTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOTotal.AutoSize = True
        Me.LabelOTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOTotal.Location = New System.Drawing.Point(639, 315)
        Me.LabelOTotal.Name = "LabelOTotal"
        Me.LabelOTotal.Size = New System.Drawing.Size(11, 12)
        Me.LabelOTotal.TabIndex = 1028
        Me.LabelOTotal.Text = "0"
        '
        'D_OrdersHistoryDataGridView
        '
        Me.D_OrdersHistoryDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D_OrdersHistoryDataGridView.AutoGenerateColumns = False
        Me.D_OrdersHistoryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.D_OrdersHistoryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.D_OrdersHistoryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.D_OrdersHistoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_OrdersHistoryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.D_OrdersHistoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.D_OrdersHistoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrdersOrderID, Me.OrdersUserCode, Me.Status2, Me.DataGridViewTextBoxColumn2, Me.UnitPricePuchase, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.D_OrdersHistoryDataGridView.ContextMenuStrip = Me.ContextMenuStripOrder
        Me.D_OrdersHistoryDataGridView.DataSource = Me.D_OrdersHistoryBindingSource
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.D_OrdersHistoryDataGridView.DefaultCellStyle = DataGridViewCellStyle60
        Me.D_OrdersHistoryDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.D_OrdersHistoryDataGridView.Name = "D_OrdersHistoryDataGridView"
        Me.D_OrdersHistoryDataGridView.ReadOnly = True
        Me.D_OrdersHistoryDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_OrdersHistoryDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.D_OrdersHistoryDataGridView.RowHeadersWidth = 15
        Me.D_OrdersHistoryDataGridView.RowTemplate.Height = 23
        Me.D_OrdersHistoryDataGridView.Size = New System.Drawing.Size(747, 309)
        Me.D_OrdersHistoryDataGridView.TabIndex = 0
        '
        'OrdersOrderID
        '
        Me.OrdersOrderID.DataPropertyName = "OrdersOrderID"
        Me.OrdersOrderID.HeaderText = "OrdersOrderID"
        Me.OrdersOrderID.Name = "OrdersOrderID"
        Me.OrdersOrderID.ReadOnly = True
        Me.OrdersOrderID.Visible = False
        '
        'OrdersUserCode
        '
        Me.OrdersUserCode.DataPropertyName = "OrdersUserCode"
        Me.OrdersUserCode.HeaderText = "编号"
        Me.OrdersUserCode.Name = "OrdersUserCode"
        Me.OrdersUserCode.ReadOnly = True
        '
        'Status2
        '
        Me.Status2.DataPropertyName = "Status"
        Me.Status2.HeaderText = "状态"
        Me.Status2.Name = "Status2"
        Me.Status2.ReadOnly = True
        Me.Status2.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrdersOrderDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "销售日期"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'UnitPricePuchase
        '
        Me.UnitPricePuchase.DataPropertyName = "UnitPricePuchase"
        Me.UnitPricePuchase.HeaderText = "进货价"
        Me.UnitPricePuchase.Name = "UnitPricePuchase"
        Me.UnitPricePuchase.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OrdersUnitPrice"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn5.HeaderText = "销售价"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OrdersQuantity"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn6.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OrdersDiscount"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn7.HeaderText = "折扣%"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OrdersTotal"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn8.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Gana"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn9.HeaderText = "利润"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'ContextMenuStripOrder
        '
        Me.ContextMenuStripOrder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStripOrder.Name = "ContextMenuStrip1"
        Me.ContextMenuStripOrder.Size = New System.Drawing.Size(125, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem1.Text = "打开单据"
        '
        'D_OrdersHistoryBindingSource
        '
        Me.D_OrdersHistoryBindingSource.DataMember = "D_OrdersHistory"
        Me.D_OrdersHistoryBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(319, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 1023
        Me.CheckBox1.Text = "全部"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(851, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 30)
        Me.Button1.TabIndex = 1024
        Me.Button1.Text = "查找所有单据"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UcTwoDates1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonFind)
        Me.GroupBox1.Controls.Add(Me.TextBoxFind)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBoxSqlType)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(972, 45)
        Me.GroupBox1.TabIndex = 1042
        Me.GroupBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(370, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 23)
        Me.Button3.TabIndex = 1025
        Me.Button3.Text = "ALL"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UnitsInStock", True))
        Me.TextBox3.Location = New System.Drawing.Point(34, 419)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(172, 21)
        Me.TextBox3.TabIndex = 1034
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "BarCode", True))
        Me.BarCodeTextBox.Location = New System.Drawing.Point(34, 194)
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.ReadOnly = True
        Me.BarCodeTextBox.Size = New System.Drawing.Size(172, 21)
        Me.BarCodeTextBox.TabIndex = 1028
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(34, 237)
        Me.ProductNameTextBox.Multiline = True
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.ReadOnly = True
        Me.ProductNameTextBox.Size = New System.Drawing.Size(172, 77)
        Me.ProductNameTextBox.TabIndex = 1029
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UserCode", True))
        Me.UserCodeTextBox.Location = New System.Drawing.Point(34, 153)
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.ReadOnly = True
        Me.UserCodeTextBox.Size = New System.Drawing.Size(172, 21)
        Me.UserCodeTextBox.TabIndex = 1027
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "UnitPrice", True))
        Me.UnitPriceTextBox.Location = New System.Drawing.Point(34, 376)
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.ReadOnly = True
        Me.UnitPriceTextBox.Size = New System.Drawing.Size(172, 21)
        Me.UnitPriceTextBox.TabIndex = 1032
        '
        'PricePurchaseTextBox
        '
        Me.PricePurchaseTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PricePurchaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsRemoteBindingSource, "PricePurchase", True))
        Me.PricePurchaseTextBox.Location = New System.Drawing.Point(34, 335)
        Me.PricePurchaseTextBox.Name = "PricePurchaseTextBox"
        Me.PricePurchaseTextBox.Size = New System.Drawing.Size(127, 21)
        Me.PricePurchaseTextBox.TabIndex = 1030
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(168, 333)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 23)
        Me.Button2.TabIndex = 1045
        Me.Button2.Text = "替换"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'D_OrdersHistoryTableAdapter
        '
        Me.D_OrdersHistoryTableAdapter.ClearBeforeFill = True
        '
        'D_PurchaseHistoryTableAdapter
        '
        Me.D_PurchaseHistoryTableAdapter.ClearBeforeFill = True
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'UcTwoDates1
        '
        Me.UcTwoDates1.Location = New System.Drawing.Point(6, 13)
        Me.UcTwoDates1.Name = "UcTwoDates1"
        Me.UcTwoDates1.Size = New System.Drawing.Size(303, 28)
        Me.UcTwoDates1.TabIndex = 1026
        '
        'FormModiPrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1002, 635)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.LabelPID)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(UserCodeLabel)
        Me.Controls.Add(BarCodeLabel)
        Me.Controls.Add(PricePurchaseLabel)
        Me.Controls.Add(UnitPriceLabel)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.BarCodeTextBox)
        Me.Controls.Add(Me.ProductNameTextBox)
        Me.Controls.Add(ProductNameLabel)
        Me.Controls.Add(Me.UserCodeTextBox)
        Me.Controls.Add(Me.UnitPriceTextBox)
        Me.Controls.Add(Me.PricePurchaseTextBox)
        Me.Name = "FormModiPrice"
        Me.Text = "FormModiPrice"
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.D_PurchaseHistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripPuchase.ResumeLayout(False)
        CType(Me.D_PurchaseHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_OrdersHistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripOrder.ResumeLayout(False)
        CType(Me.D_OrdersHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LabelPID As System.Windows.Forms.Label
    Friend WithEvents ProductsRemoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSqlType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonOrders As System.Windows.Forms.Button
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelPC As System.Windows.Forms.Label
    Friend WithEvents LabelPTotal As System.Windows.Forms.Label
    Friend WithEvents D_PurchaseHistoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PurchaseOrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseUserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStripPuchase As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D_PurchaseHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonPuchase As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelOC As System.Windows.Forms.Label
    Friend WithEvents LabelOTotal As System.Windows.Forms.Label
    Friend WithEvents D_OrdersHistoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStripOrder As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D_OrdersHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents BarCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PricePurchaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_OrdersHistoryTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.D_OrdersHistoryTableAdapter
    Friend WithEvents D_PurchaseHistoryTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.D_PurchaseHistoryTableAdapter
    Friend WithEvents ProductsRemoteTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OrdersOrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrdersUserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPricePuchase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
