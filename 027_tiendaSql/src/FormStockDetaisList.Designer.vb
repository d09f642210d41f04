Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockDetaisList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockDetaisList))
        Me.StockDetailsListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockDetailsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItemADD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemMOVE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOUT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemINVEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.注销记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockDetailsListTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsListTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxSqlType = New System.Windows.Forms.ComboBox()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        CType(Me.StockDetailsListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDetailsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StockDetailsListDataGridView
        '
        Me.StockDetailsListDataGridView.AllowUserToAddRows = False
        Me.StockDetailsListDataGridView.AllowUserToDeleteRows = False
        Me.StockDetailsListDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StockDetailsListDataGridView.AutoGenerateColumns = False
        Me.StockDetailsListDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StockDetailsListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn4})
        Me.StockDetailsListDataGridView.DataSource = Me.StockDetailsListBindingSource
        Me.StockDetailsListDataGridView.Location = New System.Drawing.Point(8, 72)
        Me.StockDetailsListDataGridView.Name = "StockDetailsListDataGridView"
        Me.StockDetailsListDataGridView.ReadOnly = True
        Me.StockDetailsListDataGridView.RowTemplate.Height = 23
        Me.StockDetailsListDataGridView.Size = New System.Drawing.Size(864, 467)
        Me.StockDetailsListDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn1.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn10.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn10.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SaveId"
        Me.DataGridViewTextBoxColumn8.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn8.HeaderText = "单据号"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "StockName"
        Me.DataGridViewTextBoxColumn3.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn3.HeaderText = "库位"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn5.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn5.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn6.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn6.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Remark"
        Me.DataGridViewTextBoxColumn9.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn9.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn11.FillWeight = 87.95051!
        Me.DataGridViewTextBoxColumn11.HeaderText = "经手人"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "PID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'StockDetailsListBindingSource
        '
        Me.StockDetailsListBindingSource.DataMember = "StockDetailsList"
        Me.StockDetailsListBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemADD, Me.ToolStripMenuItemMOVE, Me.ToolStripMenuItemOUT, Me.ToolStripMenuItemINVEN, Me.注销记录ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(891, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItemADD
        '
        Me.ToolStripMenuItemADD.Name = "ToolStripMenuItemADD"
        Me.ToolStripMenuItemADD.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItemADD.Text = "入库记录"
        '
        'ToolStripMenuItemMOVE
        '
        Me.ToolStripMenuItemMOVE.Name = "ToolStripMenuItemMOVE"
        Me.ToolStripMenuItemMOVE.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItemMOVE.Text = "移动记录"
        '
        'ToolStripMenuItemOUT
        '
        Me.ToolStripMenuItemOUT.Name = "ToolStripMenuItemOUT"
        Me.ToolStripMenuItemOUT.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItemOUT.Text = "出库记录"
        '
        'ToolStripMenuItemINVEN
        '
        Me.ToolStripMenuItemINVEN.Name = "ToolStripMenuItemINVEN"
        Me.ToolStripMenuItemINVEN.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItemINVEN.Text = "盘货记录"
        '
        '注销记录ToolStripMenuItem
        '
        Me.注销记录ToolStripMenuItem.Name = "注销记录ToolStripMenuItem"
        Me.注销记录ToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.注销记录ToolStripMenuItem.Text = "注销记录"
        '
        'StockDetailsListTableAdapter
        '
        Me.StockDetailsListTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(12, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 12)
        Me.Label4.TabIndex = 206
        Me.Label4.Text = "输入号码"
        '
        'ComboBoxSqlType
        '
        Me.ComboBoxSqlType.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SqlType1001", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxSqlType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSqlType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxSqlType.FormattingEnabled = True
        Me.ComboBoxSqlType.Items.AddRange(New Object() {"模糊 %*%", "精确 *", "前端 %*", "后端 *%"})
        Me.ComboBoxSqlType.Location = New System.Drawing.Point(79, 36)
        Me.ComboBoxSqlType.Name = "ComboBoxSqlType"
        Me.ComboBoxSqlType.Size = New System.Drawing.Size(66, 20)
        Me.ComboBoxSqlType.TabIndex = 204
        Me.ComboBoxSqlType.Text = My.MySettings.Default.SqlType1001
        '
        'ButtonFind
        '
        Me.ButtonFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFind.Location = New System.Drawing.Point(339, 31)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(95, 30)
        Me.ButtonFind.TabIndex = 203
        Me.ButtonFind.Text = "查找[Entro]"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Location = New System.Drawing.Point(151, 36)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(182, 21)
        Me.TextBoxFind.TabIndex = 205
        '
        'FormStockDetaisList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 549)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxSqlType)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StockDetailsListDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStockDetaisList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "库位出入明细表格"
        CType(Me.StockDetailsListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDetailsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents StockDetailsListBindingSource As BindingSource
    Friend WithEvents StockDetailsListTableAdapter As jalvitiaDataSetTableAdapters.StockDetailsListTableAdapter
    Friend WithEvents StockDetailsListDataGridView As DataGridView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripMenuItemADD As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemMOVE As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOUT As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemINVEN As ToolStripMenuItem
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBoxSqlType As ComboBox
    Friend WithEvents ButtonFind As Button
    Friend WithEvents TextBoxFind As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 注销记录ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
