Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusTotalFix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCusTotalFix))
        Me.CusTotalFixBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CusTotalFixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CusTotalFixBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CusTotalFixDataGridView = New tienda_Sql.新行DataGridView()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receivd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CusTotalFixTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CusTotalFixTableAdapter()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.新添ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.倒入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出货单ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.列表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIP卡ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据列表统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.发票单据列表统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.CusTotalFixBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CusTotalFixBindingNavigator.SuspendLayout()
        CType(Me.CusTotalFixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusTotalFixDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CusTotalFixBindingNavigator
        '
        Me.CusTotalFixBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CusTotalFixBindingNavigator.BindingSource = Me.CusTotalFixBindingSource
        Me.CusTotalFixBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CusTotalFixBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CusTotalFixBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CusTotalFixBindingNavigatorSaveItem})
        Me.CusTotalFixBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CusTotalFixBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CusTotalFixBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CusTotalFixBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CusTotalFixBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CusTotalFixBindingNavigator.Name = "CusTotalFixBindingNavigator"
        Me.CusTotalFixBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CusTotalFixBindingNavigator.Size = New System.Drawing.Size(899, 25)
        Me.CusTotalFixBindingNavigator.TabIndex = 0
        Me.CusTotalFixBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'CusTotalFixBindingSource
        '
        Me.CusTotalFixBindingSource.DataMember = "CusTotalFix"
        Me.CusTotalFixBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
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
        'CusTotalFixBindingNavigatorSaveItem
        '
        Me.CusTotalFixBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CusTotalFixBindingNavigatorSaveItem.Enabled = False
        Me.CusTotalFixBindingNavigatorSaveItem.Image = CType(resources.GetObject("CusTotalFixBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CusTotalFixBindingNavigatorSaveItem.Name = "CusTotalFixBindingNavigatorSaveItem"
        Me.CusTotalFixBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CusTotalFixBindingNavigatorSaveItem.Text = "保存数据"
        '
        'CusTotalFixDataGridView
        '
        Me.CusTotalFixDataGridView.AutoGenerateColumns = False
        Me.CusTotalFixDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CusTotalFixDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CusTotalFixDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.SubTotal, Me.Receivd})
        Me.CusTotalFixDataGridView.DataSource = Me.CusTotalFixBindingSource
        Me.CusTotalFixDataGridView.Location = New System.Drawing.Point(12, 39)
        Me.CusTotalFixDataGridView.Name = "CusTotalFixDataGridView"
        Me.CusTotalFixDataGridView.RowTemplate.Height = 23
        Me.CusTotalFixDataGridView.Size = New System.Drawing.Size(875, 541)
        Me.CusTotalFixDataGridView.TabIndex = 1
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        Me.CustomerID.FillWeight = 50.0!
        Me.CustomerID.HeaderText = "编号"
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CompanyName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "客户名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ConsumerOnOrder"
        Me.DataGridViewTextBoxColumn3.HeaderText = "客户表-销售合计"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Prepaid"
        Me.DataGridViewTextBoxColumn4.HeaderText = "客户表-已付款"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'SubTotal
        '
        Me.SubTotal.DataPropertyName = "SubTotal"
        Me.SubTotal.HeaderText = "销售单-合计"
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.ReadOnly = True
        '
        'Receivd
        '
        Me.Receivd.DataPropertyName = "Receivd"
        Me.Receivd.HeaderText = "销售单-已付款"
        Me.Receivd.Name = "Receivd"
        Me.Receivd.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(646, 606)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(241, 42)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "处理"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(279, 4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(594, 23)
        Me.ProgressBar1.TabIndex = 6
        Me.ProgressBar1.Visible = False
        '
        'CusTotalFixTableAdapter
        '
        Me.CusTotalFixTableAdapter.ClearBeforeFill = True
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.编辑ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripSeparator3, Me.新添ToolStripMenuItem, Me.ToolStripSeparator2, Me.导出ToolStripMenuItem, Me.倒入ToolStripMenuItem, Me.ToolStripSeparator4, Me.类别ToolStripMenuItem, Me.单据列表ToolStripMenuItem, Me.设置ToolStripMenuItem, Me.打印ToolStripMenuItem, Me.单据列表统计ToolStripMenuItem, Me.发票单据列表统计ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 264)
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        Me.编辑ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.编辑ToolStripMenuItem.Text = "编辑"
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.删除ToolStripMenuItem.Text = "删除"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        '新添ToolStripMenuItem
        '
        Me.新添ToolStripMenuItem.Name = "新添ToolStripMenuItem"
        Me.新添ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.新添ToolStripMenuItem.Text = "新添"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        '导出ToolStripMenuItem
        '
        Me.导出ToolStripMenuItem.Name = "导出ToolStripMenuItem"
        Me.导出ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.导出ToolStripMenuItem.Text = "导出"
        '
        '倒入ToolStripMenuItem
        '
        Me.倒入ToolStripMenuItem.Name = "倒入ToolStripMenuItem"
        Me.倒入ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.倒入ToolStripMenuItem.Text = "导入"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        '类别ToolStripMenuItem
        '
        Me.类别ToolStripMenuItem.Name = "类别ToolStripMenuItem"
        Me.类别ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.类别ToolStripMenuItem.Text = "欠款管理"
        '
        '单据列表ToolStripMenuItem
        '
        Me.单据列表ToolStripMenuItem.Name = "单据列表ToolStripMenuItem"
        Me.单据列表ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.单据列表ToolStripMenuItem.Text = "单据列表"
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        '打印ToolStripMenuItem
        '
        Me.打印ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.出货单ToolStripMenuItem1, Me.列表ToolStripMenuItem1, Me.VIP卡ToolStripMenuItem})
        Me.打印ToolStripMenuItem.Name = "打印ToolStripMenuItem"
        Me.打印ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.打印ToolStripMenuItem.Text = "打印"
        '
        '出货单ToolStripMenuItem1
        '
        Me.出货单ToolStripMenuItem1.Name = "出货单ToolStripMenuItem1"
        Me.出货单ToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
        Me.出货单ToolStripMenuItem1.Text = "出货单"
        '
        '列表ToolStripMenuItem1
        '
        Me.列表ToolStripMenuItem1.Name = "列表ToolStripMenuItem1"
        Me.列表ToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
        Me.列表ToolStripMenuItem1.Text = "列表"
        '
        'VIP卡ToolStripMenuItem
        '
        Me.VIP卡ToolStripMenuItem.Name = "VIP卡ToolStripMenuItem"
        Me.VIP卡ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.VIP卡ToolStripMenuItem.Text = "VIP卡"
        '
        '单据列表统计ToolStripMenuItem
        '
        Me.单据列表统计ToolStripMenuItem.Name = "单据列表统计ToolStripMenuItem"
        Me.单据列表统计ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.单据列表统计ToolStripMenuItem.Text = "单据列表-统计"
        '
        '发票单据列表统计ToolStripMenuItem
        '
        Me.发票单据列表统计ToolStripMenuItem.Name = "发票单据列表统计ToolStripMenuItem"
        Me.发票单据列表统计ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.发票单据列表统计ToolStripMenuItem.Text = "发票单据列表-统计"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(339, 606)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(241, 42)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "欠款管理"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(32, 606)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(241, 42)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "单据列表"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormCusTotalFix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 660)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CusTotalFixDataGridView)
        Me.Controls.Add(Me.CusTotalFixBindingNavigator)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormCusTotalFix"
        Me.Text = "客户销售统计调整 [远程数据上传出错或保存单据失败而形成的数据一致性错误]"
        CType(Me.CusTotalFixBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CusTotalFixBindingNavigator.ResumeLayout(False)
        Me.CusTotalFixBindingNavigator.PerformLayout()
        CType(Me.CusTotalFixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusTotalFixDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents CusTotalFixBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CusTotalFixTableAdapter As jalvitiaDataSetTableAdapters.CusTotalFixTableAdapter
    Friend WithEvents CusTotalFixBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CusTotalFixBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CusTotalFixDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents SubTotal As DataGridViewTextBoxColumn
    Friend WithEvents Receivd As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 编辑ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 新添ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 导出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 倒入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 类别ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 出货单ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 列表ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents VIP卡ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据列表统计ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 发票单据列表统计ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
End Namespace
