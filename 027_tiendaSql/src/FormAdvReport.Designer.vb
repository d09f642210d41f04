Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdvReport
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAdvReport))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Sales_by_CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.ButtonPrn = New System.Windows.Forms.Button()
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.Order_Top_ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeofitsTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.察看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Order_Top_ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesBySuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DgvSqlstr = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStripR = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查看单据操作流程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.经营历程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Sales_by_CategoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GCategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Sales_by_SupDataGridView = New System.Windows.Forms.DataGridView()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_by_CategoryTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Sales_by_CategoryTableAdapter()
        Me.Order_Top_ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Top_ProductsTableAdapter()
        Me.Sales_by_SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Sales_by_SuppliersTableAdapter()
        Me.TextBoxMsg = New System.Windows.Forms.TextBox()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.多项条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DEBUGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.类别排行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        CType(Me.Sales_by_CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Top_ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Order_Top_ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBySuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DgvSqlstr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripR.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Sales_by_CategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Sales_by_SupDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sales_by_CategoryBindingSource
        '
        Me.Sales_by_CategoryBindingSource.DataMember = "Sales by Category"
        Me.Sales_by_CategoryBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonOrderMonthF
        '
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'ButtonPrn
        '
        resources.ApplyResources(Me.ButtonPrn, "ButtonPrn")
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'CheckBoxAll
        '
        resources.ApplyResources(Me.CheckBoxAll, "CheckBoxAll")
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'LabelTotal
        '
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'Order_Top_ProductsDataGridView
        '
        Me.Order_Top_ProductsDataGridView.AllowUserToAddRows = False
        Me.Order_Top_ProductsDataGridView.AllowUserToDeleteRows = False
        Me.Order_Top_ProductsDataGridView.AutoGenerateColumns = False
        Me.Order_Top_ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_Top_ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.Order_Top_ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.Status, Me.UserCode, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.PeofitsTotal, Me.DataGridViewTextBoxColumn5})
        Me.Order_Top_ProductsDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Order_Top_ProductsDataGridView.DataSource = Me.Order_Top_ProductsBindingSource
        resources.ApplyResources(Me.Order_Top_ProductsDataGridView, "Order_Top_ProductsDataGridView")
        Me.Order_Top_ProductsDataGridView.Name = "Order_Top_ProductsDataGridView"
        Me.Order_Top_ProductsDataGridView.ReadOnly = True
        Me.Order_Top_ProductsDataGridView.RowHeadersVisible = False
        Me.Order_Top_ProductsDataGridView.RowTemplate.Height = 23
        Me.Order_Top_ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.FillWeight = 60.0!
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.FillWeight = 60.0!
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn3.FillWeight = 300.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "QuantityTotal"
        DataGridViewCellStyle1.Format = "n0"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'PeofitsTotal
        '
        Me.PeofitsTotal.DataPropertyName = "PeofitsTotal"
        DataGridViewCellStyle2.Format = "N2"
        Me.PeofitsTotal.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.PeofitsTotal, "PeofitsTotal")
        Me.PeofitsTotal.Name = "PeofitsTotal"
        Me.PeofitsTotal.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Subtotal"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.察看详细资料ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '察看详细资料ToolStripMenuItem
        '
        Me.察看详细资料ToolStripMenuItem.Name = "察看详细资料ToolStripMenuItem"
        resources.ApplyResources(Me.察看详细资料ToolStripMenuItem, "察看详细资料ToolStripMenuItem")
        '
        'Order_Top_ProductsBindingSource
        '
        Me.Order_Top_ProductsBindingSource.DataMember = "Order Top Products"
        Me.Order_Top_ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SalesBySuppliersBindingSource
        '
        Me.SalesBySuppliersBindingSource.DataMember = "Sales by Suppliers"
        Me.SalesBySuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DgvSqlstr)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Order_Top_ProductsDataGridView)
        '
        'DgvSqlstr
        '
        Me.DgvSqlstr.AllowUserToAddRows = False
        Me.DgvSqlstr.AllowUserToDeleteRows = False
        Me.DgvSqlstr.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvSqlstr.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DgvSqlstr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSqlstr.ContextMenuStrip = Me.ContextMenuStripR
        resources.ApplyResources(Me.DgvSqlstr, "DgvSqlstr")
        Me.DgvSqlstr.Name = "DgvSqlstr"
        Me.DgvSqlstr.ReadOnly = True
        Me.DgvSqlstr.RowTemplate.Height = 23
        Me.DgvSqlstr.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ContextMenuStripR
        '
        Me.ContextMenuStripR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开单据ToolStripMenuItem, Me.查看单据操作流程ToolStripMenuItem, Me.经营历程ToolStripMenuItem})
        Me.ContextMenuStripR.Name = "ContextMenuStripR"
        Me.ContextMenuStripR.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenuStripR, "ContextMenuStripR")
        '
        '打开单据ToolStripMenuItem
        '
        Me.打开单据ToolStripMenuItem.Name = "打开单据ToolStripMenuItem"
        resources.ApplyResources(Me.打开单据ToolStripMenuItem, "打开单据ToolStripMenuItem")
        '
        '查看单据操作流程ToolStripMenuItem
        '
        Me.查看单据操作流程ToolStripMenuItem.Name = "查看单据操作流程ToolStripMenuItem"
        resources.ApplyResources(Me.查看单据操作流程ToolStripMenuItem, "查看单据操作流程ToolStripMenuItem")
        '
        '经营历程ToolStripMenuItem
        '
        Me.经营历程ToolStripMenuItem.Name = "经营历程ToolStripMenuItem"
        resources.ApplyResources(Me.经营历程ToolStripMenuItem, "经营历程ToolStripMenuItem")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Sales_by_CategoryDataGridView)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Sales_by_CategoryDataGridView
        '
        Me.Sales_by_CategoryDataGridView.AllowUserToAddRows = False
        Me.Sales_by_CategoryDataGridView.AllowUserToDeleteRows = False
        Me.Sales_by_CategoryDataGridView.AllowUserToOrderColumns = True
        Me.Sales_by_CategoryDataGridView.AutoGenerateColumns = False
        Me.Sales_by_CategoryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Sales_by_CategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryID, Me.GCategoryName, Me.GTotal})
        Me.Sales_by_CategoryDataGridView.DataSource = Me.Sales_by_CategoryBindingSource
        resources.ApplyResources(Me.Sales_by_CategoryDataGridView, "Sales_by_CategoryDataGridView")
        Me.Sales_by_CategoryDataGridView.Name = "Sales_by_CategoryDataGridView"
        Me.Sales_by_CategoryDataGridView.ReadOnly = True
        Me.Sales_by_CategoryDataGridView.RowTemplate.Height = 23
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        Me.CategoryID.FillWeight = 60.0!
        resources.ApplyResources(Me.CategoryID, "CategoryID")
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        '
        'GCategoryName
        '
        Me.GCategoryName.DataPropertyName = "CategoryName"
        Me.GCategoryName.FillWeight = 120.0!
        resources.ApplyResources(Me.GCategoryName, "GCategoryName")
        Me.GCategoryName.Name = "GCategoryName"
        Me.GCategoryName.ReadOnly = True
        '
        'GTotal
        '
        Me.GTotal.DataPropertyName = "ProductSales"
        DataGridViewCellStyle4.Format = "N2"
        Me.GTotal.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.GTotal, "GTotal")
        Me.GTotal.Name = "GTotal"
        Me.GTotal.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Sales_by_SupDataGridView)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Sales_by_SupDataGridView
        '
        Me.Sales_by_SupDataGridView.AllowUserToAddRows = False
        Me.Sales_by_SupDataGridView.AllowUserToDeleteRows = False
        Me.Sales_by_SupDataGridView.AllowUserToOrderColumns = True
        Me.Sales_by_SupDataGridView.AutoGenerateColumns = False
        Me.Sales_by_SupDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Sales_by_SupDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SupplierID, Me.CompanyName, Me.DataGridViewTextBoxColumn6})
        Me.Sales_by_SupDataGridView.DataSource = Me.SalesBySuppliersBindingSource
        resources.ApplyResources(Me.Sales_by_SupDataGridView, "Sales_by_SupDataGridView")
        Me.Sales_by_SupDataGridView.Name = "Sales_by_SupDataGridView"
        Me.Sales_by_SupDataGridView.ReadOnly = True
        Me.Sales_by_SupDataGridView.RowTemplate.Height = 23
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        Me.SupplierID.FillWeight = 79.18782!
        resources.ApplyResources(Me.SupplierID, "SupplierID")
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.FillWeight = 90.40609!
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ProductSales"
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.FillWeight = 90.40609!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Sales_by_CategoryTableAdapter
        '
        Me.Sales_by_CategoryTableAdapter.ClearBeforeFill = True
        '
        'Order_Top_ProductsTableAdapter
        '
        Me.Order_Top_ProductsTableAdapter.ClearBeforeFill = True
        '
        'Sales_by_SuppliersTableAdapter
        '
        Me.Sales_by_SuppliersTableAdapter.ClearBeforeFill = True
        '
        'TextBoxMsg
        '
        resources.ApplyResources(Me.TextBoxMsg, "TextBoxMsg")
        Me.TextBoxMsg.ForeColor = System.Drawing.Color.Red
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        '
        'ButtonExp
        '
        resources.ApplyResources(Me.ButtonExp, "ButtonExp")
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.多项条件ToolStripMenuItem, Me.类别排行ToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '多项条件ToolStripMenuItem
        '
        Me.多项条件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.刷新ToolStripMenuItem, Me.ToolStripSeparator2, Me.EDToolStripMenuItem, Me.ToolStripSeparator3, Me.DEBUGToolStripMenuItem})
        resources.ApplyResources(Me.多项条件ToolStripMenuItem, "多项条件ToolStripMenuItem")
        Me.多项条件ToolStripMenuItem.Name = "多项条件ToolStripMenuItem"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        resources.ApplyResources(Me.刷新ToolStripMenuItem, "刷新ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'EDToolStripMenuItem
        '
        Me.EDToolStripMenuItem.Checked = My.MySettings.Default.AdvReportED
        Me.EDToolStripMenuItem.Name = "EDToolStripMenuItem"
        resources.ApplyResources(Me.EDToolStripMenuItem, "EDToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'DEBUGToolStripMenuItem
        '
        Me.DEBUGToolStripMenuItem.Name = "DEBUGToolStripMenuItem"
        resources.ApplyResources(Me.DEBUGToolStripMenuItem, "DEBUGToolStripMenuItem")
        '
        '类别排行ToolStripMenuItem
        '
        Me.类别排行ToolStripMenuItem.Name = "类别排行ToolStripMenuItem"
        resources.ApplyResources(Me.类别排行ToolStripMenuItem, "类别排行ToolStripMenuItem")
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Value = New Date(2011, 10, 6, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Value = New Date(2011, 10, 6, 23, 59, 59, 0)
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UcTwoDates1)
        Me.Panel1.Controls.Add(Me.TextBoxMsg)
        Me.Panel1.Controls.Add(Me.LabelTotal)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Controls.Add(Me.ButtonExp)
        Me.Panel1.Controls.Add(Me.CheckBoxAll)
        Me.Panel1.Controls.Add(Me.ButtonPrn)
        Me.Panel1.Controls.Add(Me.ButtonOrderMonthF)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'UcTwoDates1
        '
        resources.ApplyResources(Me.UcTwoDates1, "UcTwoDates1")
        Me.UcTwoDates1.Name = "UcTwoDates1"
        '
        'FormAdvReport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormAdvReport"
        CType(Me.Sales_by_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Top_ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Order_Top_ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBySuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DgvSqlstr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripR.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Sales_by_CategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Sales_by_SupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Sales_by_CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_by_CategoryTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Sales_by_CategoryTableAdapter
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents ButtonPrn As Button
    Friend WithEvents CheckBoxAll As CheckBox
    Friend WithEvents LabelTotal As Label
    Friend WithEvents Order_Top_ProductsBindingSource As BindingSource
    Friend WithEvents Order_Top_ProductsTableAdapter As jalvitiaDataSetTableAdapters.Order_Top_ProductsTableAdapter
    Friend WithEvents Order_Top_ProductsDataGridView As DataGridView
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents PeofitsTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SalesBySuppliersBindingSource As BindingSource
    Friend WithEvents Sales_by_SuppliersTableAdapter As jalvitiaDataSetTableAdapters.Sales_by_SuppliersTableAdapter
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 察看详细资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DgvSqlstr As DataGridView
    Friend WithEvents TextBoxMsg As TextBox
    Friend WithEvents ContextMenuStripR As ContextMenuStrip
    Friend WithEvents 打开单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查看单据操作流程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 经营历程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonExp As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 多项条件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 类别排行ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Sales_by_CategoryDataGridView As DataGridView
    Friend WithEvents CategoryID As DataGridViewTextBoxColumn
    Friend WithEvents GCategoryName As DataGridViewTextBoxColumn
    Friend WithEvents GTotal As DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Sales_by_SupDataGridView As DataGridView
    Friend WithEvents SupplierID As DataGridViewTextBoxColumn
    Private WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents EDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents DEBUGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
