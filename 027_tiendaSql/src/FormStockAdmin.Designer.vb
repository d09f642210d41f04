Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockAdmin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockAdmin))
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.wmsDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageProductSum = New System.Windows.Forms.TabPage()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton库存列表1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem库存列表1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton库存列表2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem库存列表2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.StockId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageProduct = New System.Windows.Forms.TabPage()
        Me.TabPageStockName = New System.Windows.Forms.TabPage()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.StockNameDataGridView = New tienda_Sql.新行DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter()
        Me.StockTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wmsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageProductSum.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageProduct.SuspendLayout()
        Me.TabPageStockName.SuspendLayout()
        CType(Me.StockNameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.BarCode, Me.ProductName, Me.ProductName2, Me.PricePurchase, Me.UnitPrice, Me.UnitsInStock, Me.Remark, Me.ProductIDDataGridViewTextBoxColumn})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProductsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.Size = New System.Drawing.Size(754, 485)
        Me.ProductsDataGridView.TabIndex = 0
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "UserCode"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "BarCode"
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        Me.BarCode.Visible = False
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "ProductName"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.HeaderText = "ProductName2"
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        Me.PricePurchase.FillWeight = 50.0!
        Me.PricePurchase.HeaderText = "PricePurchase"
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.FillWeight = 50.0!
        Me.UnitPrice.HeaderText = "UnitPrice"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock.FillWeight = 60.0!
        Me.UnitsInStock.HeaderText = "UnitsInStock"
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.HeaderText = "Remark"
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductIDDataGridViewTextBoxColumn.Visible = False
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.wmsDataSet
        '
        'wmsDataSet
        '
        Me.wmsDataSet.DataSetName = "wmsDataSet"
        Me.wmsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageProductSum)
        Me.TabControl1.Controls.Add(Me.TabPageProduct)
        Me.TabControl1.Controls.Add(Me.TabPageStockName)
        Me.TabControl1.Location = New System.Drawing.Point(16, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(768, 517)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageProductSum
        '
        Me.TabPageProductSum.Controls.Add(Me.ToolStrip1)
        Me.TabPageProductSum.Controls.Add(Me.DataGridView1)
        Me.TabPageProductSum.Location = New System.Drawing.Point(4, 22)
        Me.TabPageProductSum.Name = "TabPageProductSum"
        Me.TabPageProductSum.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageProductSum.Size = New System.Drawing.Size(760, 491)
        Me.TabPageProductSum.TabIndex = 3
        Me.TabPageProductSum.Text = "库存列表[总数]"
        Me.TabPageProductSum.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton库存列表1, Me.ToolStripButton库存列表2, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(754, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton库存列表1
        '
        Me.ToolStripButton库存列表1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton库存列表1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem库存列表1, Me.添加ToolStripMenuItem})
        Me.ToolStripButton库存列表1.Image = CType(resources.GetObject("ToolStripButton库存列表1.Image"), System.Drawing.Image)
        Me.ToolStripButton库存列表1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton库存列表1.Name = "ToolStripButton库存列表1"
        Me.ToolStripButton库存列表1.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripButton库存列表1.Text = "库存列表[总数]"
        '
        'ToolStripMenuItem库存列表1
        '
        Me.ToolStripMenuItem库存列表1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ToolStripMenuItem库存列表1.Name = "ToolStripMenuItem库存列表1"
        Me.ToolStripMenuItem库存列表1.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem库存列表1.Text = "查找"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem1.Text = "查找"
        '
        '添加ToolStripMenuItem
        '
        Me.添加ToolStripMenuItem.Name = "添加ToolStripMenuItem"
        Me.添加ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.添加ToolStripMenuItem.Text = "添加"
        '
        'ToolStripButton库存列表2
        '
        Me.ToolStripButton库存列表2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton库存列表2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem库存列表2})
        Me.ToolStripButton库存列表2.Image = CType(resources.GetObject("ToolStripButton库存列表2.Image"), System.Drawing.Image)
        Me.ToolStripButton库存列表2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton库存列表2.Name = "ToolStripButton库存列表2"
        Me.ToolStripButton库存列表2.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripButton库存列表2.Text = "库存列表[存放位置]"
        '
        'ToolStripMenuItem库存列表2
        '
        Me.ToolStripMenuItem库存列表2.Name = "ToolStripMenuItem库存列表2"
        Me.ToolStripMenuItem库存列表2.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem库存列表2.Text = "查找"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripButton2.Text = "库存列表[存放位置-明细]"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockId, Me.DataGridViewComboBoxColumn1, Me.DataGridViewComboBoxColumn2, Me.DataGridViewTextBoxColumn9, Me.ProductDate})
        Me.DataGridView1.DataSource = Me.StockBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(32, 36)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(696, 421)
        Me.DataGridView1.TabIndex = 4
        '
        'StockId
        '
        Me.StockId.DataPropertyName = "StockId"
        Me.StockId.HeaderText = "库位编号"
        Me.StockId.Name = "StockId"
        Me.StockId.ReadOnly = True
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "StockId"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.StockNameBindingSource
        Me.DataGridViewComboBoxColumn1.DisplayMember = "stock_ID"
        Me.DataGridViewComboBoxColumn1.FillWeight = 150.0!
        Me.DataGridViewComboBoxColumn1.HeaderText = "库位"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.ReadOnly = True
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.ValueMember = "id"
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.wmsDataSet
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "ProductID"
        Me.DataGridViewComboBoxColumn2.DataSource = Me.ProductsBindingSource
        Me.DataGridViewComboBoxColumn2.DisplayMember = "ProductName"
        Me.DataGridViewComboBoxColumn2.FillWeight = 300.0!
        Me.DataGridViewComboBoxColumn2.HeaderText = "商品名称"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.ReadOnly = True
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.ValueMember = "ProductID"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn9.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'ProductDate
        '
        Me.ProductDate.DataPropertyName = "Date"
        Me.ProductDate.HeaderText = "日期"
        Me.ProductDate.Name = "ProductDate"
        Me.ProductDate.ReadOnly = True
        Me.ProductDate.Visible = False
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "Stock"
        Me.StockBindingSource.DataSource = Me.wmsDataSet
        '
        'TabPageProduct
        '
        Me.TabPageProduct.Controls.Add(Me.ProductsDataGridView)
        Me.TabPageProduct.Location = New System.Drawing.Point(4, 22)
        Me.TabPageProduct.Name = "TabPageProduct"
        Me.TabPageProduct.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageProduct.Size = New System.Drawing.Size(760, 491)
        Me.TabPageProduct.TabIndex = 0
        Me.TabPageProduct.Text = "商品"
        Me.TabPageProduct.UseVisualStyleBackColor = True
        '
        'TabPageStockName
        '
        Me.TabPageStockName.Controls.Add(Me.ButtonSave)
        Me.TabPageStockName.Controls.Add(Me.StockNameDataGridView)
        Me.TabPageStockName.Location = New System.Drawing.Point(4, 22)
        Me.TabPageStockName.Name = "TabPageStockName"
        Me.TabPageStockName.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStockName.Size = New System.Drawing.Size(760, 491)
        Me.TabPageStockName.TabIndex = 1
        Me.TabPageStockName.Text = "库位"
        Me.TabPageStockName.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(104, 436)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(120, 30)
        Me.ButtonSave.TabIndex = 17
        Me.ButtonSave.Text = "保 存"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'StockNameDataGridView
        '
        Me.StockNameDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.StockNameDataGridView.AutoGenerateColumns = False
        Me.StockNameDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StockNameDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.StockNameDataGridView.DataSource = Me.StockNameBindingSource
        Me.StockNameDataGridView.Location = New System.Drawing.Point(16, 22)
        Me.StockNameDataGridView.Name = "StockNameDataGridView"
        Me.StockNameDataGridView.RowTemplate.Height = 23
        Me.StockNameDataGridView.Size = New System.Drawing.Size(704, 384)
        Me.StockNameDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "编号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "stock_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'StockTableAdapter
        '
        Me.StockTableAdapter.ClearBeforeFill = True
        '
        'FormStockAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 534)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStockAdmin"
        Me.Text = "库存列表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wmsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageProductSum.ResumeLayout(False)
        Me.TabPageProductSum.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageProduct.ResumeLayout(False)
        Me.TabPageStockName.ResumeLayout(False)
        CType(Me.StockNameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents wmsDataSet As jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsDataGridView As DataGridView
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageProduct As TabPage
    Friend WithEvents TabPageStockName As TabPage
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents BarCode As DataGridViewTextBoxColumn
    Private WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As DataGridViewTextBoxColumn
    Friend WithEvents Remark As DataGridViewTextBoxColumn
    Friend WithEvents jalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents StockNameBindingSource As BindingSource
    Friend WithEvents StockNameTableAdapter As jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents StockNameDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents StockBindingSource As BindingSource
    Friend WithEvents StockTableAdapter As jalvitiaDataSetTableAdapters.StockTableAdapter
    Friend WithEvents ButtonSave As Button
    Friend WithEvents TabPageProductSum As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton库存列表1 As ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem库存列表1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripButton库存列表2 As ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem库存列表2 As ToolStripMenuItem
    Friend WithEvents 添加ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockId As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents ProductDate As DataGridViewTextBoxColumn
End Class
End Namespace
