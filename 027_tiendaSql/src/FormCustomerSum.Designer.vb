Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCustomerSum
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomerSum))
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.CustomersSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersSumTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersSumTableAdapter()
        Me.CustomersSumDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.经营历程流水账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersSumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersSumBindingSource
        '
        Me.CustomersSumBindingSource.DataMember = "CustomersSum"
        Me.CustomersSumBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomersSumTableAdapter
        '
        Me.CustomersSumTableAdapter.ClearBeforeFill = True
        '
        'CustomersSumDataGridView
        '
        Me.CustomersSumDataGridView.AllowUserToAddRows = False
        Me.CustomersSumDataGridView.AllowUserToDeleteRows = False
        Me.CustomersSumDataGridView.AutoGenerateColumns = False
        Me.CustomersSumDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomersSumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomersSumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.CustomersSumDataGridView.DataSource = Me.CustomersSumBindingSource
        Me.CustomersSumDataGridView.Location = New System.Drawing.Point(25, 41)
        Me.CustomersSumDataGridView.Name = "CustomersSumDataGridView"
        Me.CustomersSumDataGridView.ReadOnly = True
        Me.CustomersSumDataGridView.RowTemplate.Height = 23
        Me.CustomersSumDataGridView.Size = New System.Drawing.Size(1100, 618)
        Me.CustomersSumDataGridView.TabIndex = 2
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        Me.CustomerID.HeaderText = "CustomerID"
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        Me.CustomerID.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ConsumerOnOrder"
        DataGridViewCellStyle1.Format = "N2"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "消费合计"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CompanyName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "客户名"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ContactName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "联系人"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn5.HeaderText = "地址"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn7.HeaderText = "城市"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Region"
        Me.DataGridViewTextBoxColumn8.HeaderText = "地区"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PostalCode"
        Me.DataGridViewTextBoxColumn9.HeaderText = "邮编"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn10.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn11.HeaderText = "传真"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TaxNumber"
        Me.DataGridViewTextBoxColumn12.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "税号"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Discount"
        Me.DataGridViewTextBoxColumn13.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "折扣"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(491, 7)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOrderMonthF.TabIndex = 74
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(572, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 77
        Me.Button1.Text = "打印"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(349, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "金额"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(390, 8)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDown1.TabIndex = 78
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.编辑ToolStripMenuItem, Me.ToolStripSeparator4, Me.类别ToolStripMenuItem, Me.单据列表ToolStripMenuItem, Me.设置ToolStripMenuItem, Me.打印ToolStripMenuItem, Me.单据列表统计ToolStripMenuItem, Me.发票单据列表统计ToolStripMenuItem, Me.ToolStripSeparator5, Me.经营历程流水账ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 192)
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        Me.编辑ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.编辑ToolStripMenuItem.Text = "编辑"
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(174, 6)
        '
        '经营历程流水账ToolStripMenuItem
        '
        Me.经营历程流水账ToolStripMenuItem.Name = "经营历程流水账ToolStripMenuItem"
        Me.经营历程流水账ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.经营历程流水账ToolStripMenuItem.Text = "经营历程/流水账"
        '
        'UcTwoDates1
        '
        Me.UcTwoDates1.Location = New System.Drawing.Point(25, 7)
        Me.UcTwoDates1.Name = "UcTwoDates1"
        Me.UcTwoDates1.Size = New System.Drawing.Size(303, 28)
        Me.UcTwoDates1.TabIndex = 247
        '
        'FormCustomerSum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 671)
        Me.Controls.Add(Me.UcTwoDates1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.CustomersSumDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormCustomerSum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户本年消费总计列表"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersSumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents CustomersSumBindingSource As BindingSource
    Friend WithEvents CustomersSumTableAdapter As jalvitiaDataSetTableAdapters.CustomersSumTableAdapter
    Friend WithEvents CustomersSumDataGridView As DataGridView
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 编辑ToolStripMenuItem As ToolStripMenuItem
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
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 经营历程流水账ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
