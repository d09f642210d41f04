Namespace tienda_Sql
Partial Class FormOrdersList
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrdersList))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.ButtonClient = New System.Windows.Forms.Button()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.EmployeeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequiredDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerStar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeedPay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ETotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreePosRemark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckRemark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripR = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制到草稿ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.重打单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据设置为已读ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印出货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.查看单据操作流程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.本单备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.参考号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询相关单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.外部参考号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.步骤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem分发配货单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.对货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.外部订单资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ButtonBatchProc = New System.Windows.Forms.Button()
        Me.ComboBoxTaxType = New System.Windows.Forms.ComboBox()
        Me.LabelCustomer = New System.Windows.Forms.Label()
        Me.LabelTaxType = New System.Windows.Forms.Label()
        Me.CheckBoxAttachTax = New System.Windows.Forms.CheckBox()
        Me.TaxIncludeCheckBox = New System.Windows.Forms.CheckBox()
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceIncTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.ToolStripTextBoxFind = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonOrders = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabelSQL = New System.Windows.Forms.ToolStripDropDownButton()
        Me.号码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据金额ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.前段模糊查找ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售员ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户前段模糊查找ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.使用日期条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用状态条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.仅空箱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonFind = New System.Windows.Forms.ToolStripButton()
        Me.筛选StatusComboBox = New System.Windows.Forms.ToolStripDropDownButton()
        Me.已结账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.服务中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.锁定中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全部ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.被注销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.未开单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.订货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.调货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网络订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新网络订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.销售员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.流水号ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.机器名ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.备注ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.备注IIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合计IIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.欠款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.支票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.计税类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存窗口位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存销售窗口位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.整合分发单据信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonDel = New System.Windows.Forms.ToolStripSplitButton()
        Me.清理被注销未开单单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.去除未开单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去除已注销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去除服务中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.服务中转已注销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去除无商品锁定中单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter()
        Me.Order_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter()
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.ButtonXML = New System.Windows.Forms.Button()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.ComboBox多点数据 = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.空箱Label = New System.Windows.Forms.ToolStripStatusLabel()
        Me.空箱Label0 = New System.Windows.Forms.ToolStripStatusLabel()
        CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripR.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        resources.ApplyResources(Me.SplitContainer1.Panel1, "SplitContainer1.Panel1")
        Me.SplitContainer1.Panel1.Controls.Add(Me.UcTwoDates1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.StatusComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonClient)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonOrderMonthF)
        Me.SplitContainer1.Panel1.Controls.Add(Me.OrdersDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonBatchProc)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBoxTaxType)
        '
        'SplitContainer1.Panel2
        '
        resources.ApplyResources(Me.SplitContainer1.Panel2, "SplitContainer1.Panel2")
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelCustomer)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTaxType)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxAttachTax)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TaxIncludeCheckBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Order_DetailsDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(CustomerIDLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTotal)
        '
        'UcTwoDates1
        '
        resources.ApplyResources(Me.UcTwoDates1, "UcTwoDates1")
        Me.UcTwoDates1.Name = "UcTwoDates1"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4"), resources.GetString("StatusComboBox.Items5"), resources.GetString("StatusComboBox.Items6"), resources.GetString("StatusComboBox.Items7"), resources.GetString("StatusComboBox.Items8"), resources.GetString("StatusComboBox.Items9"), resources.GetString("StatusComboBox.Items10"), resources.GetString("StatusComboBox.Items11")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'ButtonClient
        '
        resources.ApplyResources(Me.ButtonClient, "ButtonClient")
        Me.ButtonClient.Name = "ButtonClient"
        Me.ButtonClient.UseVisualStyleBackColor = True
        '
        'ButtonOrderMonthF
        '
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        Me.OrdersDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OrdersDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.OrdersDataGridView, "OrdersDataGridView")
        Me.OrdersDataGridView.AutoGenerateColumns = False
        Me.OrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeeID, Me.DataGridViewTextBoxColumn3, Me.RequiredDate, Me.OrderID, Me.CustomerID, Me.CompanyName, Me.CustomerStar, Me.AlbaranID, Me.FacturaID3, Me.FacturaID2, Me.FacturaID, Me.InvoiceA, Me.InvoiceB, Me.InvoiceC, Me.DataGridViewTextBoxColumn1, Me.NeedPay, Me.Status, Me.DataGridViewTextBoxColumn20, Me.ShipAddress, Me.ETotal, Me.UserID, Me.FreePosRemark, Me.CheckRemark, Me.TaxType})
        Me.OrdersDataGridView.ContextMenuStrip = Me.ContextMenuStripR
        Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        Me.OrdersDataGridView.ReadOnly = True
        Me.OrdersDataGridView.RowHeadersVisible = False
        Me.OrdersDataGridView.RowTemplate.Height = 23
        Me.OrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'EmployeeID
        '
        Me.EmployeeID.DataPropertyName = "EmployeeID"
        Me.EmployeeID.FillWeight = 70.0!
        resources.ApplyResources(Me.EmployeeID, "EmployeeID")
        Me.EmployeeID.Name = "EmployeeID"
        Me.EmployeeID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'RequiredDate
        '
        Me.RequiredDate.DataPropertyName = "RequiredDate"
        Me.RequiredDate.FillWeight = 120.0!
        resources.ApplyResources(Me.RequiredDate, "RequiredDate")
        Me.RequiredDate.Name = "RequiredDate"
        Me.RequiredDate.ReadOnly = True
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.FillWeight = 55.0!
        resources.ApplyResources(Me.OrderID, "OrderID")
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        Me.CustomerID.FillWeight = 30.0!
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.FillWeight = 55.0!
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'CustomerStar
        '
        Me.CustomerStar.DataPropertyName = "CustomerStar"
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.OrangeRed
        Me.CustomerStar.DefaultCellStyle = DataGridViewCellStyle6
        Me.CustomerStar.FillWeight = 60.0!
        resources.ApplyResources(Me.CustomerStar, "CustomerStar")
        Me.CustomerStar.Name = "CustomerStar"
        Me.CustomerStar.ReadOnly = True
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        Me.AlbaranID.FillWeight = 50.0!
        resources.ApplyResources(Me.AlbaranID, "AlbaranID")
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        '
        'FacturaID3
        '
        Me.FacturaID3.DataPropertyName = "FacturaID3"
        Me.FacturaID3.FillWeight = 50.0!
        resources.ApplyResources(Me.FacturaID3, "FacturaID3")
        Me.FacturaID3.Name = "FacturaID3"
        Me.FacturaID3.ReadOnly = True
        '
        'FacturaID2
        '
        Me.FacturaID2.DataPropertyName = "FacturaID2"
        Me.FacturaID2.FillWeight = 50.0!
        resources.ApplyResources(Me.FacturaID2, "FacturaID2")
        Me.FacturaID2.Name = "FacturaID2"
        Me.FacturaID2.ReadOnly = True
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        Me.FacturaID.FillWeight = 50.0!
        resources.ApplyResources(Me.FacturaID, "FacturaID")
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        '
        'InvoiceA
        '
        Me.InvoiceA.DataPropertyName = "InvoiceA"
        Me.InvoiceA.FillWeight = 50.0!
        resources.ApplyResources(Me.InvoiceA, "InvoiceA")
        Me.InvoiceA.Name = "InvoiceA"
        Me.InvoiceA.ReadOnly = True
        '
        'InvoiceB
        '
        Me.InvoiceB.DataPropertyName = "InvoiceB"
        Me.InvoiceB.FillWeight = 50.0!
        resources.ApplyResources(Me.InvoiceB, "InvoiceB")
        Me.InvoiceB.Name = "InvoiceB"
        Me.InvoiceB.ReadOnly = True
        '
        'InvoiceC
        '
        Me.InvoiceC.DataPropertyName = "InvoiceC"
        Me.InvoiceC.FillWeight = 50.0!
        resources.ApplyResources(Me.InvoiceC, "InvoiceC")
        Me.InvoiceC.Name = "InvoiceC"
        Me.InvoiceC.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SubTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn1.FillWeight = 80.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NeedPay
        '
        Me.NeedPay.DataPropertyName = "NeedPay"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.NeedPay.DefaultCellStyle = DataGridViewCellStyle8
        Me.NeedPay.FillWeight = 60.0!
        resources.ApplyResources(Me.NeedPay, "NeedPay")
        Me.NeedPay.Name = "NeedPay"
        Me.NeedPay.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.FillWeight = 60.0!
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Remark"
        Me.DataGridViewTextBoxColumn20.FillWeight = 75.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'ShipAddress
        '
        Me.ShipAddress.DataPropertyName = "ShipAddress"
        resources.ApplyResources(Me.ShipAddress, "ShipAddress")
        Me.ShipAddress.Name = "ShipAddress"
        Me.ShipAddress.ReadOnly = True
        '
        'ETotal
        '
        Me.ETotal.DataPropertyName = "ETotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.ETotal.DefaultCellStyle = DataGridViewCellStyle9
        Me.ETotal.FillWeight = 80.0!
        resources.ApplyResources(Me.ETotal, "ETotal")
        Me.ETotal.Name = "ETotal"
        Me.ETotal.ReadOnly = True
        '
        'UserID
        '
        Me.UserID.DataPropertyName = "UserID"
        resources.ApplyResources(Me.UserID, "UserID")
        Me.UserID.Name = "UserID"
        Me.UserID.ReadOnly = True
        '
        'FreePosRemark
        '
        Me.FreePosRemark.DataPropertyName = "FreePosRemark"
        resources.ApplyResources(Me.FreePosRemark, "FreePosRemark")
        Me.FreePosRemark.Name = "FreePosRemark"
        Me.FreePosRemark.ReadOnly = True
        '
        'CheckRemark
        '
        Me.CheckRemark.DataPropertyName = "CheckRemark"
        resources.ApplyResources(Me.CheckRemark, "CheckRemark")
        Me.CheckRemark.Name = "CheckRemark"
        Me.CheckRemark.ReadOnly = True
        '
        'TaxType
        '
        Me.TaxType.DataPropertyName = "TaxType"
        resources.ApplyResources(Me.TaxType, "TaxType")
        Me.TaxType.Name = "TaxType"
        Me.TaxType.ReadOnly = True
        '
        'ContextMenuStripR
        '
        Me.ContextMenuStripR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开单据ToolStripMenuItem, Me.客户资料ToolStripMenuItem, Me.ToolStripSeparator6, Me.复制到草稿ToolStripMenuItem, Me.分开单据ToolStripMenuItem, Me.ToolStripSeparator5, Me.重打单据ToolStripMenuItem, Me.单据设置为已读ToolStripMenuItem, Me.打印出货单ToolStripMenuItem, Me.ToolStripSeparator2, Me.查看单据操作流程ToolStripMenuItem, Me.ToolStripSeparator7, Me.本单备注ToolStripMenuItem, Me.参考号ToolStripMenuItem, Me.外部参考号ToolStripMenuItem, Me.步骤ToolStripMenuItem, Me.ToolStripMenuItem分发配货单据, Me.对货ToolStripMenuItem, Me.ToolStripSeparator11, Me.外部订单资料ToolStripMenuItem})
        Me.ContextMenuStripR.Name = "ContextMenuStripR"
        resources.ApplyResources(Me.ContextMenuStripR, "ContextMenuStripR")
        '
        '打开单据ToolStripMenuItem
        '
        Me.打开单据ToolStripMenuItem.Name = "打开单据ToolStripMenuItem"
        resources.ApplyResources(Me.打开单据ToolStripMenuItem, "打开单据ToolStripMenuItem")
        '
        '客户资料ToolStripMenuItem
        '
        Me.客户资料ToolStripMenuItem.Name = "客户资料ToolStripMenuItem"
        resources.ApplyResources(Me.客户资料ToolStripMenuItem, "客户资料ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '复制到草稿ToolStripMenuItem
        '
        Me.复制到草稿ToolStripMenuItem.Name = "复制到草稿ToolStripMenuItem"
        resources.ApplyResources(Me.复制到草稿ToolStripMenuItem, "复制到草稿ToolStripMenuItem")
        '
        '分开单据ToolStripMenuItem
        '
        Me.分开单据ToolStripMenuItem.Name = "分开单据ToolStripMenuItem"
        resources.ApplyResources(Me.分开单据ToolStripMenuItem, "分开单据ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '重打单据ToolStripMenuItem
        '
        Me.重打单据ToolStripMenuItem.Name = "重打单据ToolStripMenuItem"
        resources.ApplyResources(Me.重打单据ToolStripMenuItem, "重打单据ToolStripMenuItem")
        '
        '单据设置为已读ToolStripMenuItem
        '
        Me.单据设置为已读ToolStripMenuItem.Name = "单据设置为已读ToolStripMenuItem"
        resources.ApplyResources(Me.单据设置为已读ToolStripMenuItem, "单据设置为已读ToolStripMenuItem")
        '
        '打印出货单ToolStripMenuItem
        '
        Me.打印出货单ToolStripMenuItem.Name = "打印出货单ToolStripMenuItem"
        resources.ApplyResources(Me.打印出货单ToolStripMenuItem, "打印出货单ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '查看单据操作流程ToolStripMenuItem
        '
        Me.查看单据操作流程ToolStripMenuItem.Name = "查看单据操作流程ToolStripMenuItem"
        resources.ApplyResources(Me.查看单据操作流程ToolStripMenuItem, "查看单据操作流程ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '本单备注ToolStripMenuItem
        '
        Me.本单备注ToolStripMenuItem.Name = "本单备注ToolStripMenuItem"
        resources.ApplyResources(Me.本单备注ToolStripMenuItem, "本单备注ToolStripMenuItem")
        '
        '参考号ToolStripMenuItem
        '
        Me.参考号ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查询相关单据ToolStripMenuItem})
        Me.参考号ToolStripMenuItem.Name = "参考号ToolStripMenuItem"
        resources.ApplyResources(Me.参考号ToolStripMenuItem, "参考号ToolStripMenuItem")
        '
        '查询相关单据ToolStripMenuItem
        '
        Me.查询相关单据ToolStripMenuItem.Name = "查询相关单据ToolStripMenuItem"
        resources.ApplyResources(Me.查询相关单据ToolStripMenuItem, "查询相关单据ToolStripMenuItem")
        '
        '外部参考号ToolStripMenuItem
        '
        Me.外部参考号ToolStripMenuItem.Name = "外部参考号ToolStripMenuItem"
        resources.ApplyResources(Me.外部参考号ToolStripMenuItem, "外部参考号ToolStripMenuItem")
        '
        '步骤ToolStripMenuItem
        '
        Me.步骤ToolStripMenuItem.Name = "步骤ToolStripMenuItem"
        resources.ApplyResources(Me.步骤ToolStripMenuItem, "步骤ToolStripMenuItem")
        '
        'ToolStripMenuItem分发配货单据
        '
        Me.ToolStripMenuItem分发配货单据.Name = "ToolStripMenuItem分发配货单据"
        resources.ApplyResources(Me.ToolStripMenuItem分发配货单据, "ToolStripMenuItem分发配货单据")
        '
        '对货ToolStripMenuItem
        '
        Me.对货ToolStripMenuItem.Name = "对货ToolStripMenuItem"
        resources.ApplyResources(Me.对货ToolStripMenuItem, "对货ToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '外部订单资料ToolStripMenuItem
        '
        Me.外部订单资料ToolStripMenuItem.Name = "外部订单资料ToolStripMenuItem"
        resources.ApplyResources(Me.外部订单资料ToolStripMenuItem, "外部订单资料ToolStripMenuItem")
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonBatchProc
        '
        resources.ApplyResources(Me.ButtonBatchProc, "ButtonBatchProc")
        Me.ButtonBatchProc.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderListShowBatchProc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonBatchProc.Name = "ButtonBatchProc"
        Me.ButtonBatchProc.UseVisualStyleBackColor = True
        Me.ButtonBatchProc.Visible = My.MySettings.Default.OrderListShowBatchProc
        '
        'ComboBoxTaxType
        '
        Me.ComboBoxTaxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTaxType, "ComboBoxTaxType")
        Me.ComboBoxTaxType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTaxType.FormattingEnabled = True
        Me.ComboBoxTaxType.Name = "ComboBoxTaxType"
        Me.ComboBoxTaxType.TabStop = False
        '
        'LabelCustomer
        '
        resources.ApplyResources(Me.LabelCustomer, "LabelCustomer")
        Me.LabelCustomer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCustomer.Name = "LabelCustomer"
        '
        'LabelTaxType
        '
        resources.ApplyResources(Me.LabelTaxType, "LabelTaxType")
        Me.LabelTaxType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTaxType.Name = "LabelTaxType"
        '
        'CheckBoxAttachTax
        '
        resources.ApplyResources(Me.CheckBoxAttachTax, "CheckBoxAttachTax")
        Me.CheckBoxAttachTax.Checked = True
        Me.CheckBoxAttachTax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAttachTax.Name = "CheckBoxAttachTax"
        Me.CheckBoxAttachTax.UseVisualStyleBackColor = False
        '
        'TaxIncludeCheckBox
        '
        resources.ApplyResources(Me.TaxIncludeCheckBox, "TaxIncludeCheckBox")
        Me.TaxIncludeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OrdersBindingSource, "TaxInclude", True))
        Me.TaxIncludeCheckBox.Name = "TaxIncludeCheckBox"
        Me.TaxIncludeCheckBox.UseVisualStyleBackColor = False
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Discount, Me.Quantity, Me.UnitPrice, Me.PriceIncTax})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.ReadOnly = True
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UserCode"
        Me.DataGridViewTextBoxColumn7.FillWeight = 91.46407!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn8.FillWeight = 91.46407!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.FillWeight = 62.43655!
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N0"
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle10
        Me.Quantity.FillWeight = 45.73203!
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle11
        Me.UnitPrice.FillWeight = 54.87844!
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'PriceIncTax
        '
        Me.PriceIncTax.DataPropertyName = "PriceIncTax"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.PriceIncTax.DefaultCellStyle = DataGridViewCellStyle12
        Me.PriceIncTax.FillWeight = 64.02485!
        resources.ApplyResources(Me.PriceIncTax, "PriceIncTax")
        Me.PriceIncTax.Name = "PriceIncTax"
        Me.PriceIncTax.ReadOnly = True
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders"
        Me.Order_DetailsBindingSource.DataSource = Me.OrdersBindingSource
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LabelTotal
        '
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'ToolStripTextBoxFind
        '
        Me.ToolStripTextBoxFind.Name = "ToolStripTextBoxFind"
        resources.ApplyResources(Me.ToolStripTextBoxFind, "ToolStripTextBoxFind")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonOrders, Me.ToolStripButtonClient, Me.ToolStripLabelSQL, Me.ToolStripTextBoxFind, Me.ToolStripButtonFind, Me.ToolStripSeparator1, Me.筛选StatusComboBox, Me.ToolStripButton3, Me.ToolStripLabel3, Me.ToolStripLabel1, Me.ToolStripButtonDel, Me.ToolStripButton2, Me.ToolStripLabel4})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButtonOrders
        '
        Me.ToolStripButtonOrders.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonOrders, "ToolStripButtonOrders")
        Me.ToolStripButtonOrders.Image = My.Resources.Resources.action_Delete
        Me.ToolStripButtonOrders.Name = "ToolStripButtonOrders"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonClient.Image = My.Resources.Resources.action_Delete
        resources.ApplyResources(Me.ToolStripButtonClient, "ToolStripButtonClient")
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        '
        'ToolStripLabelSQL
        '
        Me.ToolStripLabelSQL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.号码ToolStripMenuItem, Me.备注ToolStripMenuItem, Me.客户号ToolStripMenuItem, Me.单据金额ToolStripMenuItem, Me.前段模糊查找ToolStripMenuItem, Me.销售员ToolStripMenuItem1, Me.客户前段模糊查找ToolStripMenuItem, Me.ToolStripSeparator9, Me.使用日期条件ToolStripMenuItem, Me.使用状态条件ToolStripMenuItem, Me.仅空箱ToolStripMenuItem})
        Me.ToolStripLabelSQL.Name = "ToolStripLabelSQL"
        resources.ApplyResources(Me.ToolStripLabelSQL, "ToolStripLabelSQL")
        '
        '号码ToolStripMenuItem
        '
        Me.号码ToolStripMenuItem.Name = "号码ToolStripMenuItem"
        resources.ApplyResources(Me.号码ToolStripMenuItem, "号码ToolStripMenuItem")
        Me.号码ToolStripMenuItem.Tag = "Number"
        '
        '备注ToolStripMenuItem
        '
        Me.备注ToolStripMenuItem.Name = "备注ToolStripMenuItem"
        resources.ApplyResources(Me.备注ToolStripMenuItem, "备注ToolStripMenuItem")
        Me.备注ToolStripMenuItem.Tag = "Remark"
        '
        '客户号ToolStripMenuItem
        '
        Me.客户号ToolStripMenuItem.Name = "客户号ToolStripMenuItem"
        resources.ApplyResources(Me.客户号ToolStripMenuItem, "客户号ToolStripMenuItem")
        Me.客户号ToolStripMenuItem.Tag = "CustomerID"
        '
        '单据金额ToolStripMenuItem
        '
        Me.单据金额ToolStripMenuItem.Name = "单据金额ToolStripMenuItem"
        resources.ApplyResources(Me.单据金额ToolStripMenuItem, "单据金额ToolStripMenuItem")
        Me.单据金额ToolStripMenuItem.Tag = "Subtotal"
        '
        '前段模糊查找ToolStripMenuItem
        '
        resources.ApplyResources(Me.前段模糊查找ToolStripMenuItem, "前段模糊查找ToolStripMenuItem")
        Me.前段模糊查找ToolStripMenuItem.Name = "前段模糊查找ToolStripMenuItem"
        '
        '销售员ToolStripMenuItem1
        '
        Me.销售员ToolStripMenuItem1.Name = "销售员ToolStripMenuItem1"
        resources.ApplyResources(Me.销售员ToolStripMenuItem1, "销售员ToolStripMenuItem1")
        Me.销售员ToolStripMenuItem1.Tag = "Employee"
        '
        '客户前段模糊查找ToolStripMenuItem
        '
        Me.客户前段模糊查找ToolStripMenuItem.Name = "客户前段模糊查找ToolStripMenuItem"
        resources.ApplyResources(Me.客户前段模糊查找ToolStripMenuItem, "客户前段模糊查找ToolStripMenuItem")
        Me.客户前段模糊查找ToolStripMenuItem.Tag = "Customer"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '使用日期条件ToolStripMenuItem
        '
        Me.使用日期条件ToolStripMenuItem.Name = "使用日期条件ToolStripMenuItem"
        resources.ApplyResources(Me.使用日期条件ToolStripMenuItem, "使用日期条件ToolStripMenuItem")
        '
        '使用状态条件ToolStripMenuItem
        '
        Me.使用状态条件ToolStripMenuItem.Name = "使用状态条件ToolStripMenuItem"
        resources.ApplyResources(Me.使用状态条件ToolStripMenuItem, "使用状态条件ToolStripMenuItem")
        '
        '仅空箱ToolStripMenuItem
        '
        Me.仅空箱ToolStripMenuItem.Name = "仅空箱ToolStripMenuItem"
        resources.ApplyResources(Me.仅空箱ToolStripMenuItem, "仅空箱ToolStripMenuItem")
        '
        'ToolStripButtonFind
        '
        Me.ToolStripButtonFind.Image = My.Resources.Resources.action_search
        resources.ApplyResources(Me.ToolStripButtonFind, "ToolStripButtonFind")
        Me.ToolStripButtonFind.Name = "ToolStripButtonFind"
        '
        '筛选StatusComboBox
        '
        Me.筛选StatusComboBox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.筛选StatusComboBox.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.已结账ToolStripMenuItem, Me.服务中ToolStripMenuItem, Me.提货单ToolStripMenuItem, Me.锁定中ToolStripMenuItem, Me.全部ToolStripMenuItem, Me.被注销ToolStripMenuItem, Me.未开单ToolStripMenuItem, Me.ToolStripSeparator10, Me.订货单ToolStripMenuItem, Me.调货单ToolStripMenuItem, Me.网络订单ToolStripMenuItem, Me.新网络订单ToolStripMenuItem})
        resources.ApplyResources(Me.筛选StatusComboBox, "筛选StatusComboBox")
        Me.筛选StatusComboBox.Name = "筛选StatusComboBox"
        '
        '已结账ToolStripMenuItem
        '
        Me.已结账ToolStripMenuItem.Name = "已结账ToolStripMenuItem"
        resources.ApplyResources(Me.已结账ToolStripMenuItem, "已结账ToolStripMenuItem")
        '
        '服务中ToolStripMenuItem
        '
        Me.服务中ToolStripMenuItem.Name = "服务中ToolStripMenuItem"
        resources.ApplyResources(Me.服务中ToolStripMenuItem, "服务中ToolStripMenuItem")
        '
        '提货单ToolStripMenuItem
        '
        Me.提货单ToolStripMenuItem.Name = "提货单ToolStripMenuItem"
        resources.ApplyResources(Me.提货单ToolStripMenuItem, "提货单ToolStripMenuItem")
        '
        '锁定中ToolStripMenuItem
        '
        Me.锁定中ToolStripMenuItem.Name = "锁定中ToolStripMenuItem"
        resources.ApplyResources(Me.锁定中ToolStripMenuItem, "锁定中ToolStripMenuItem")
        '
        '全部ToolStripMenuItem
        '
        Me.全部ToolStripMenuItem.Name = "全部ToolStripMenuItem"
        resources.ApplyResources(Me.全部ToolStripMenuItem, "全部ToolStripMenuItem")
        '
        '被注销ToolStripMenuItem
        '
        Me.被注销ToolStripMenuItem.Name = "被注销ToolStripMenuItem"
        resources.ApplyResources(Me.被注销ToolStripMenuItem, "被注销ToolStripMenuItem")
        '
        '未开单ToolStripMenuItem
        '
        Me.未开单ToolStripMenuItem.Name = "未开单ToolStripMenuItem"
        resources.ApplyResources(Me.未开单ToolStripMenuItem, "未开单ToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        '订货单ToolStripMenuItem
        '
        Me.订货单ToolStripMenuItem.Name = "订货单ToolStripMenuItem"
        resources.ApplyResources(Me.订货单ToolStripMenuItem, "订货单ToolStripMenuItem")
        '
        '调货单ToolStripMenuItem
        '
        Me.调货单ToolStripMenuItem.Name = "调货单ToolStripMenuItem"
        resources.ApplyResources(Me.调货单ToolStripMenuItem, "调货单ToolStripMenuItem")
        '
        '网络订单ToolStripMenuItem
        '
        Me.网络订单ToolStripMenuItem.Name = "网络订单ToolStripMenuItem"
        resources.ApplyResources(Me.网络订单ToolStripMenuItem, "网络订单ToolStripMenuItem")
        '
        '新网络订单ToolStripMenuItem
        '
        Me.新网络订单ToolStripMenuItem.Name = "新网络订单ToolStripMenuItem"
        resources.ApplyResources(Me.新网络订单ToolStripMenuItem, "新网络订单ToolStripMenuItem")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售员ToolStripMenuItem, Me.流水号ToolStripMenuItem1, Me.机器名ToolStripMenuItem, Me.AlbToolStripMenuItem, Me.FacToolStripMenuItem, Me.备注ToolStripMenuItem1, Me.备注IIToolStripMenuItem, Me.合计IIToolStripMenuItem, Me.欠款ToolStripMenuItem, Me.支票ToolStripMenuItem, Me.计税类型ToolStripMenuItem, Me.ToolStripSeparator4, Me.保存窗口位置ToolStripMenuItem, Me.保存销售窗口位置ToolStripMenuItem, Me.整合分发单据信息ToolStripMenuItem})
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        '销售员ToolStripMenuItem
        '
        Me.销售员ToolStripMenuItem.Name = "销售员ToolStripMenuItem"
        resources.ApplyResources(Me.销售员ToolStripMenuItem, "销售员ToolStripMenuItem")
        '
        '流水号ToolStripMenuItem1
        '
        Me.流水号ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.流水号ToolStripMenuItem1.Checked = My.MySettings.Default.OrderListShowOrderID
        Me.流水号ToolStripMenuItem1.Name = "流水号ToolStripMenuItem1"
        resources.ApplyResources(Me.流水号ToolStripMenuItem1, "流水号ToolStripMenuItem1")
        '
        '机器名ToolStripMenuItem
        '
        Me.机器名ToolStripMenuItem.Name = "机器名ToolStripMenuItem"
        resources.ApplyResources(Me.机器名ToolStripMenuItem, "机器名ToolStripMenuItem")
        '
        'AlbToolStripMenuItem
        '
        Me.AlbToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlbToolStripMenuItem.Checked = My.MySettings.Default.OrderListShowAlbID
        Me.AlbToolStripMenuItem.Name = "AlbToolStripMenuItem"
        resources.ApplyResources(Me.AlbToolStripMenuItem, "AlbToolStripMenuItem")
        '
        'FacToolStripMenuItem
        '
        Me.FacToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FacToolStripMenuItem.Checked = My.MySettings.Default.OrderListShowFacID
        Me.FacToolStripMenuItem.Name = "FacToolStripMenuItem"
        resources.ApplyResources(Me.FacToolStripMenuItem, "FacToolStripMenuItem")
        '
        '备注ToolStripMenuItem1
        '
        Me.备注ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.备注ToolStripMenuItem1.Checked = My.MySettings.Default.OrderListShowRemark
        Me.备注ToolStripMenuItem1.Name = "备注ToolStripMenuItem1"
        resources.ApplyResources(Me.备注ToolStripMenuItem1, "备注ToolStripMenuItem1")
        '
        '备注IIToolStripMenuItem
        '
        Me.备注IIToolStripMenuItem.Name = "备注IIToolStripMenuItem"
        resources.ApplyResources(Me.备注IIToolStripMenuItem, "备注IIToolStripMenuItem")
        '
        '合计IIToolStripMenuItem
        '
        Me.合计IIToolStripMenuItem.Name = "合计IIToolStripMenuItem"
        resources.ApplyResources(Me.合计IIToolStripMenuItem, "合计IIToolStripMenuItem")
        '
        '欠款ToolStripMenuItem
        '
        Me.欠款ToolStripMenuItem.Name = "欠款ToolStripMenuItem"
        resources.ApplyResources(Me.欠款ToolStripMenuItem, "欠款ToolStripMenuItem")
        '
        '支票ToolStripMenuItem
        '
        Me.支票ToolStripMenuItem.Name = "支票ToolStripMenuItem"
        resources.ApplyResources(Me.支票ToolStripMenuItem, "支票ToolStripMenuItem")
        '
        '计税类型ToolStripMenuItem
        '
        Me.计税类型ToolStripMenuItem.Name = "计税类型ToolStripMenuItem"
        resources.ApplyResources(Me.计税类型ToolStripMenuItem, "计税类型ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '保存窗口位置ToolStripMenuItem
        '
        Me.保存窗口位置ToolStripMenuItem.Checked = My.MySettings.Default.OrderListSaveLocation
        Me.保存窗口位置ToolStripMenuItem.Name = "保存窗口位置ToolStripMenuItem"
        resources.ApplyResources(Me.保存窗口位置ToolStripMenuItem, "保存窗口位置ToolStripMenuItem")
        '
        '保存销售窗口位置ToolStripMenuItem
        '
        Me.保存销售窗口位置ToolStripMenuItem.Name = "保存销售窗口位置ToolStripMenuItem"
        resources.ApplyResources(Me.保存销售窗口位置ToolStripMenuItem, "保存销售窗口位置ToolStripMenuItem")
        '
        '整合分发单据信息ToolStripMenuItem
        '
        Me.整合分发单据信息ToolStripMenuItem.Name = "整合分发单据信息ToolStripMenuItem"
        resources.ApplyResources(Me.整合分发单据信息ToolStripMenuItem, "整合分发单据信息ToolStripMenuItem")
        '
        'ToolStripButtonDel
        '
        Me.ToolStripButtonDel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.清理被注销未开单单据ToolStripMenuItem, Me.ToolStripSeparator8, Me.去除未开单ToolStripMenuItem, Me.去除已注销ToolStripMenuItem, Me.去除服务中ToolStripMenuItem, Me.ToolStripSeparator3, Me.服务中转已注销ToolStripMenuItem, Me.去除无商品锁定中单据ToolStripMenuItem})
        Me.ToolStripButtonDel.Image = My.Resources.Resources.action_Delete
        resources.ApplyResources(Me.ToolStripButtonDel, "ToolStripButtonDel")
        Me.ToolStripButtonDel.Name = "ToolStripButtonDel"
        '
        '清理被注销未开单单据ToolStripMenuItem
        '
        Me.清理被注销未开单单据ToolStripMenuItem.Name = "清理被注销未开单单据ToolStripMenuItem"
        resources.ApplyResources(Me.清理被注销未开单单据ToolStripMenuItem, "清理被注销未开单单据ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '去除未开单ToolStripMenuItem
        '
        Me.去除未开单ToolStripMenuItem.Name = "去除未开单ToolStripMenuItem"
        resources.ApplyResources(Me.去除未开单ToolStripMenuItem, "去除未开单ToolStripMenuItem")
        '
        '去除已注销ToolStripMenuItem
        '
        Me.去除已注销ToolStripMenuItem.Name = "去除已注销ToolStripMenuItem"
        resources.ApplyResources(Me.去除已注销ToolStripMenuItem, "去除已注销ToolStripMenuItem")
        '
        '去除服务中ToolStripMenuItem
        '
        Me.去除服务中ToolStripMenuItem.Name = "去除服务中ToolStripMenuItem"
        resources.ApplyResources(Me.去除服务中ToolStripMenuItem, "去除服务中ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '服务中转已注销ToolStripMenuItem
        '
        resources.ApplyResources(Me.服务中转已注销ToolStripMenuItem, "服务中转已注销ToolStripMenuItem")
        Me.服务中转已注销ToolStripMenuItem.Name = "服务中转已注销ToolStripMenuItem"
        '
        '去除无商品锁定中单据ToolStripMenuItem
        '
        Me.去除无商品锁定中单据ToolStripMenuItem.Name = "去除无商品锁定中单据ToolStripMenuItem"
        resources.ApplyResources(Me.去除无商品锁定中单据ToolStripMenuItem, "去除无商品锁定中单据ToolStripMenuItem")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripLabel4
        '
        resources.ApplyResources(Me.ToolStripLabel4, "ToolStripLabel4")
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ButtonXML
        '
        resources.ApplyResources(Me.ButtonXML, "ButtonXML")
        Me.ButtonXML.Image = My.Resources.Resources.action_save
        Me.ButtonXML.Name = "ButtonXML"
        Me.ButtonXML.UseVisualStyleBackColor = True
        '
        'ButtonExp
        '
        resources.ApplyResources(Me.ButtonExp, "ButtonExp")
        Me.ButtonExp.Image = My.Resources.Resources.action_save
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'ComboBox多点数据
        '
        resources.ApplyResources(Me.ComboBox多点数据, "ComboBox多点数据")
        Me.ComboBox多点数据.FormattingEnabled = True
        Me.ComboBox多点数据.Name = "ComboBox多点数据"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.空箱Label, Me.空箱Label0})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        '空箱Label
        '
        Me.空箱Label.Name = "空箱Label"
        resources.ApplyResources(Me.空箱Label, "空箱Label")
        '
        '空箱Label0
        '
        Me.空箱Label0.Name = "空箱Label0"
        resources.ApplyResources(Me.空箱Label0, "空箱Label0")
        '
        'FormOrdersList
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ComboBox多点数据)
        Me.Controls.Add(Me.ButtonXML)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.KeyPreview = True
        Me.Name = "FormOrdersList"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripR.ResumeLayout(False)
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
