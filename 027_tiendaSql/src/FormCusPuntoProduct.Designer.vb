Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusPuntoProduct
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProductID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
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
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProductsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenVertical
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID1, Me.BarCode1, Me.ProductName1, Me.UnitPrice1, Me.UnitsInStock1, Me.UserCode1})
        Me.ProductsDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductsDataGridView.DataSource = Me.ProductsRemoteBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(489, 380)
        Me.ProductsDataGridView.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加ToolStripMenuItem, Me.编辑ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(513, 25)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '添加ToolStripMenuItem
        '
        Me.添加ToolStripMenuItem.Name = "添加ToolStripMenuItem"
        Me.添加ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.添加ToolStripMenuItem.Text = "添加"
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        Me.编辑ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.编辑ToolStripMenuItem.Text = "编辑"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(461, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "* 商品编号用 PUNTO 起头:如 PUNTO 001,名称 RELGALO BEAR,售价为对应扣除的积分 "
        '
        'ProductID1
        '
        Me.ProductID1.DataPropertyName = "ProductID"
        Me.ProductID1.HeaderText = "ProductID"
        Me.ProductID1.Name = "ProductID1"
        Me.ProductID1.ReadOnly = True
        Me.ProductID1.Visible = False
        '
        'BarCode1
        '
        Me.BarCode1.DataPropertyName = "BarCode"
        Me.BarCode1.HeaderText = "编号/条码"
        Me.BarCode1.Name = "BarCode1"
        Me.BarCode1.ReadOnly = True
        '
        'ProductName1
        '
        Me.ProductName1.DataPropertyName = "ProductName"
        Me.ProductName1.HeaderText = "商品"
        Me.ProductName1.Name = "ProductName1"
        Me.ProductName1.ReadOnly = True
        '
        'UnitPrice1
        '
        Me.UnitPrice1.DataPropertyName = "UnitPrice"
        Me.UnitPrice1.HeaderText = "售价"
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.ReadOnly = True
        '
        'UnitsInStock1
        '
        Me.UnitsInStock1.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock1.DefaultCellStyle = DataGridViewCellStyle2
        Me.UnitsInStock1.FillWeight = 70.0!
        Me.UnitsInStock1.HeaderText = "库存"
        Me.UnitsInStock1.Name = "UnitsInStock1"
        Me.UnitsInStock1.ReadOnly = True
        '
        'UserCode1
        '
        Me.UserCode1.DataPropertyName = "UserCode"
        Me.UserCode1.HeaderText = "ProductID"
        Me.UserCode1.Name = "UserCode1"
        Me.UserCode1.ReadOnly = True
        Me.UserCode1.Visible = False
        '
        'FormCusPuntoProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 441)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormCusPuntoProduct"
        Me.Text = "积分 礼品管理"
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsRemoteTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
    Friend WithEvents ProductsRemoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProductID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
