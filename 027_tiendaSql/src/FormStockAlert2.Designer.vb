Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockAlert2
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.差额DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.采购计划DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseplanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PurchaseplanPurchaseplanFromOrders1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PurchaseplanTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseplanTableAdapter()
        Me.PurchaseplanFromOrders1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseplanFromOrders1TableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityOrgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPlanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseplanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseplanPurchaseplanFromOrders1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompanyNameDataGridViewTextBoxColumn, Me.SupplierIDDataGridViewTextBoxColumn, Me.BarCodeDataGridViewTextBoxColumn, Me.ProductNameDataGridViewTextBoxColumn, Me.UnitsInStock, Me.ReorderLevelDataGridViewTextBoxColumn, Me.QuantityTotalDataGridViewTextBoxColumn, Me.差额DataGridViewTextBoxColumn, Me.采购计划DataGridViewTextBoxColumn})
        Me.ProductsDataGridView.DataSource = Me.PurchaseplanBindingSource
        Me.ProductsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProductsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowHeadersWidth = 20
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(1010, 381)
        Me.ProductsDataGridView.TabIndex = 6
        '
        'CompanyNameDataGridViewTextBoxColumn
        '
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "CompanyName"
        Me.CompanyNameDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        '
        'SupplierIDDataGridViewTextBoxColumn
        '
        Me.SupplierIDDataGridViewTextBoxColumn.DataPropertyName = "SupplierID"
        Me.SupplierIDDataGridViewTextBoxColumn.HeaderText = "SupplierID"
        Me.SupplierIDDataGridViewTextBoxColumn.Name = "SupplierIDDataGridViewTextBoxColumn"
        Me.SupplierIDDataGridViewTextBoxColumn.Visible = False
        '
        'BarCodeDataGridViewTextBoxColumn
        '
        Me.BarCodeDataGridViewTextBoxColumn.DataPropertyName = "BarCode"
        Me.BarCodeDataGridViewTextBoxColumn.HeaderText = "条码"
        Me.BarCodeDataGridViewTextBoxColumn.Name = "BarCodeDataGridViewTextBoxColumn"
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.HeaderText = "商品"
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle1
        Me.UnitsInStock.HeaderText = "库存"
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'ReorderLevelDataGridViewTextBoxColumn
        '
        Me.ReorderLevelDataGridViewTextBoxColumn.DataPropertyName = "ReorderLevel"
        Me.ReorderLevelDataGridViewTextBoxColumn.HeaderText = "预存数量"
        Me.ReorderLevelDataGridViewTextBoxColumn.Name = "ReorderLevelDataGridViewTextBoxColumn"
        Me.ReorderLevelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityTotalDataGridViewTextBoxColumn
        '
        Me.QuantityTotalDataGridViewTextBoxColumn.DataPropertyName = "QuantityTotal"
        Me.QuantityTotalDataGridViewTextBoxColumn.HeaderText = "已售单据缺货数"
        Me.QuantityTotalDataGridViewTextBoxColumn.Name = "QuantityTotalDataGridViewTextBoxColumn"
        Me.QuantityTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        '差额DataGridViewTextBoxColumn
        '
        Me.差额DataGridViewTextBoxColumn.DataPropertyName = "差额"
        Me.差额DataGridViewTextBoxColumn.HeaderText = "差额"
        Me.差额DataGridViewTextBoxColumn.Name = "差额DataGridViewTextBoxColumn"
        Me.差额DataGridViewTextBoxColumn.ReadOnly = True
        '
        '采购计划DataGridViewTextBoxColumn
        '
        Me.采购计划DataGridViewTextBoxColumn.DataPropertyName = "采购计划"
        Me.采购计划DataGridViewTextBoxColumn.HeaderText = "采购计划"
        Me.采购计划DataGridViewTextBoxColumn.Name = "采购计划DataGridViewTextBoxColumn"
        Me.采购计划DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PurchaseplanBindingSource
        '
        Me.PurchaseplanBindingSource.DataMember = "Purchaseplan"
        Me.PurchaseplanBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1010, 228)
        Me.SplitContainer1.SplitterDistance = 767
        Me.SplitContainer1.TabIndex = 7
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderIDDataGridViewTextBoxColumn, Me.BarCode22, Me.ProductName22, Me.CompanyName, Me.Phone, Me.QuantityOrgDataGridViewTextBoxColumn, Me.QuantityPlanDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PurchaseplanPurchaseplanFromOrders1BindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(767, 228)
        Me.DataGridView1.TabIndex = 0
        '
        'PurchaseplanPurchaseplanFromOrders1BindingSource
        '
        Me.PurchaseplanPurchaseplanFromOrders1BindingSource.DataMember = "Purchaseplan_PurchaseplanFromOrders1"
        Me.PurchaseplanPurchaseplanFromOrders1BindingSource.DataSource = Me.PurchaseplanBindingSource
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Location = New System.Drawing.Point(12, 28)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProductsDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1010, 613)
        Me.SplitContainer2.SplitterDistance = 381
        Me.SplitContainer2.TabIndex = 8
        '
        'PurchaseplanTableAdapter
        '
        Me.PurchaseplanTableAdapter.ClearBeforeFill = True
        '
        'PurchaseplanFromOrders1TableAdapter
        '
        Me.PurchaseplanFromOrders1TableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.刷新ToolStripMenuItem, Me.导出ExcelToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1034, 25)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Image = My.Resources.Resources.sync
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        Me.刷新ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.刷新ToolStripMenuItem.Text = "刷新"
        '
        '导出ExcelToolStripMenuItem
        '
        Me.导出ExcelToolStripMenuItem.Image = My.Resources.Resources.action_save
        Me.导出ExcelToolStripMenuItem.Name = "导出ExcelToolStripMenuItem"
        Me.导出ExcelToolStripMenuItem.Size = New System.Drawing.Size(89, 21)
        Me.导出ExcelToolStripMenuItem.Text = "导出Excel"
        '
        'OrderIDDataGridViewTextBoxColumn
        '
        Me.OrderIDDataGridViewTextBoxColumn.DataPropertyName = "OrderID"
        Me.OrderIDDataGridViewTextBoxColumn.HeaderText = "单据流水号"
        Me.OrderIDDataGridViewTextBoxColumn.Name = "OrderIDDataGridViewTextBoxColumn"
        Me.OrderIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BarCode22
        '
        Me.BarCode22.DataPropertyName = "BarCode"
        Me.BarCode22.HeaderText = "条码"
        Me.BarCode22.Name = "BarCode22"
        Me.BarCode22.ReadOnly = True
        '
        'ProductName22
        '
        Me.ProductName22.DataPropertyName = "ProductName"
        Me.ProductName22.HeaderText = "商品"
        Me.ProductName22.Name = "ProductName22"
        Me.ProductName22.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.HeaderText = "客户名"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.HeaderText = "电话"
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'QuantityOrgDataGridViewTextBoxColumn
        '
        Me.QuantityOrgDataGridViewTextBoxColumn.DataPropertyName = "QuantityOrg"
        Me.QuantityOrgDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.QuantityOrgDataGridViewTextBoxColumn.Name = "QuantityOrgDataGridViewTextBoxColumn"
        Me.QuantityOrgDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityPlanDataGridViewTextBoxColumn
        '
        Me.QuantityPlanDataGridViewTextBoxColumn.DataPropertyName = "QuantityPlan"
        Me.QuantityPlanDataGridViewTextBoxColumn.HeaderText = "补货数"
        Me.QuantityPlanDataGridViewTextBoxColumn.Name = "QuantityPlanDataGridViewTextBoxColumn"
        Me.QuantityPlanDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormStockAlert2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1034, 653)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormStockAlert2"
        Me.Text = "采购计划"
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseplanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseplanPurchaseplanFromOrders1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsDataGridView As DataGridView
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents PurchaseplanBindingSource As BindingSource
    Friend WithEvents PurchaseplanTableAdapter As jalvitiaDataSetTableAdapters.PurchaseplanTableAdapter
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents PurchaseplanPurchaseplanFromOrders1BindingSource As BindingSource
    Friend WithEvents PurchaseplanFromOrders1TableAdapter As jalvitiaDataSetTableAdapters.PurchaseplanFromOrders1TableAdapter
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SupplierIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BarCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As DataGridViewTextBoxColumn
    Friend WithEvents ReorderLevelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 差额DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 采购计划DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 导出ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OrderIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BarCode22 As DataGridViewTextBoxColumn
    Friend WithEvents ProductName22 As DataGridViewTextBoxColumn
    Private WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents Phone As DataGridViewTextBoxColumn
    Friend WithEvents QuantityOrgDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPlanDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
End Namespace
