Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSpaceInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSpaceInfo))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tb_SpaceInfoTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Tb_SpaceInfoTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDelLog = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tb_SpaceInfoTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tb_SpaceInfoTableTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.tb_SpaceInfoTableTableAdapter()
        Me.Tb_SpaceInfoTableTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tb_SpaceInfoTableTotalTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.tb_SpaceInfoTableTotalTableAdapter()
        Me.Tb_SpaceInfoTableTotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Tb_SpaceInfoTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tb_SpaceInfoTableBindingNavigator.SuspendLayout()
        CType(Me.Tb_SpaceInfoTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_SpaceInfoTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_SpaceInfoTableTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tb_SpaceInfoTableTotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tb_SpaceInfoTableBindingNavigator
        '
        Me.Tb_SpaceInfoTableBindingNavigator.AddNewItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.BindingSource = Me.Tb_SpaceInfoTableBindingSource
        Me.Tb_SpaceInfoTableBindingNavigator.CountItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.DeleteItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRefresh, Me.ToolStripButtonDelLog, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.Tb_SpaceInfoTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tb_SpaceInfoTableBindingNavigator.MoveFirstItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.MoveLastItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.MoveNextItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.MovePreviousItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.Name = "Tb_SpaceInfoTableBindingNavigator"
        Me.Tb_SpaceInfoTableBindingNavigator.PositionItem = Nothing
        Me.Tb_SpaceInfoTableBindingNavigator.Size = New System.Drawing.Size(802, 25)
        Me.Tb_SpaceInfoTableBindingNavigator.TabIndex = 0
        Me.Tb_SpaceInfoTableBindingNavigator.Text = "BindingNavigator1"
        '
        'Tb_SpaceInfoTableBindingSource
        '
        Me.Tb_SpaceInfoTableBindingSource.DataMember = "tb_SpaceInfoTable"
        Me.Tb_SpaceInfoTableBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonRefresh.Image = CType(resources.GetObject("ToolStripButtonRefresh.Image"), System.Drawing.Image)
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButtonRefresh.Text = "刷新"
        '
        'ToolStripButtonDelLog
        '
        Me.ToolStripButtonDelLog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDelLog.Image = CType(resources.GetObject("ToolStripButtonDelLog.Image"), System.Drawing.Image)
        Me.ToolStripButtonDelLog.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelLog.Name = "ToolStripButtonDelLog"
        Me.ToolStripButtonDelLog.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButtonDelLog.Text = "删除日志"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripButton1.Text = "new"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripButton2.Text = "清理[Sys_log_All]"
        '
        'Tb_SpaceInfoTableDataGridView
        '
        Me.Tb_SpaceInfoTableDataGridView.AllowUserToAddRows = False
        Me.Tb_SpaceInfoTableDataGridView.AllowUserToDeleteRows = False
        Me.Tb_SpaceInfoTableDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tb_SpaceInfoTableDataGridView.AutoGenerateColumns = False
        Me.Tb_SpaceInfoTableDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Tb_SpaceInfoTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tb_SpaceInfoTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Tb_SpaceInfoTableDataGridView.DataSource = Me.Tb_SpaceInfoTableBindingSource
        Me.Tb_SpaceInfoTableDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.Tb_SpaceInfoTableDataGridView.Name = "Tb_SpaceInfoTableDataGridView"
        Me.Tb_SpaceInfoTableDataGridView.ReadOnly = True
        Me.Tb_SpaceInfoTableDataGridView.RowHeadersVisible = False
        Me.Tb_SpaceInfoTableDataGridView.RowTemplate.Height = 23
        Me.Tb_SpaceInfoTableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tb_SpaceInfoTableDataGridView.Size = New System.Drawing.Size(774, 457)
        Me.Tb_SpaceInfoTableDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "表名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "rows"
        Me.DataGridViewTextBoxColumn3.HeaderText = "行数"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "reserved"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "物理保留空间"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "data"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "数据空间"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "index_size"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "索引空间"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "unused"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "未用空间"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Tb_SpaceInfoTableTableAdapter
        '
        Me.Tb_SpaceInfoTableTableAdapter.ClearBeforeFill = True
        '
        'Tb_SpaceInfoTableTotalBindingSource
        '
        Me.Tb_SpaceInfoTableTotalBindingSource.DataMember = "tb_SpaceInfoTableTotal"
        Me.Tb_SpaceInfoTableTotalBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Tb_SpaceInfoTableTotalTableAdapter
        '
        Me.Tb_SpaceInfoTableTotalTableAdapter.ClearBeforeFill = True
        '
        'Tb_SpaceInfoTableTotalDataGridView
        '
        Me.Tb_SpaceInfoTableTotalDataGridView.AllowUserToAddRows = False
        Me.Tb_SpaceInfoTableTotalDataGridView.AllowUserToDeleteRows = False
        Me.Tb_SpaceInfoTableTotalDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tb_SpaceInfoTableTotalDataGridView.AutoGenerateColumns = False
        Me.Tb_SpaceInfoTableTotalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Tb_SpaceInfoTableTotalDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Tb_SpaceInfoTableTotalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tb_SpaceInfoTableTotalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Tb_SpaceInfoTableTotalDataGridView.DataSource = Me.Tb_SpaceInfoTableTotalBindingSource
        Me.Tb_SpaceInfoTableTotalDataGridView.Location = New System.Drawing.Point(382, 491)
        Me.Tb_SpaceInfoTableTotalDataGridView.Name = "Tb_SpaceInfoTableTotalDataGridView"
        Me.Tb_SpaceInfoTableTotalDataGridView.ReadOnly = True
        Me.Tb_SpaceInfoTableTotalDataGridView.RowHeadersVisible = False
        Me.Tb_SpaceInfoTableTotalDataGridView.RowTemplate.Height = 23
        Me.Tb_SpaceInfoTableTotalDataGridView.Size = New System.Drawing.Size(404, 52)
        Me.Tb_SpaceInfoTableTotalDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "reserved"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.HeaderText = "物理保留空间"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "data"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn9.HeaderText = "数据空间"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "index_size"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn10.HeaderText = "索引空间"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "unused"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn11.HeaderText = "未用空间"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'FormSpaceInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 545)
        Me.Controls.Add(Me.Tb_SpaceInfoTableDataGridView)
        Me.Controls.Add(Me.Tb_SpaceInfoTableTotalDataGridView)
        Me.Controls.Add(Me.Tb_SpaceInfoTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSpaceInfo"
        Me.Text = "数据库使用状况 (MB)"
        CType(Me.Tb_SpaceInfoTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tb_SpaceInfoTableBindingNavigator.ResumeLayout(False)
        Me.Tb_SpaceInfoTableBindingNavigator.PerformLayout()
        CType(Me.Tb_SpaceInfoTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tb_SpaceInfoTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tb_SpaceInfoTableTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tb_SpaceInfoTableTotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Tb_SpaceInfoTableBindingSource As BindingSource
    Friend WithEvents Tb_SpaceInfoTableTableAdapter As jalvitiaDataSetTableAdapters.tb_SpaceInfoTableTableAdapter
    Friend WithEvents Tb_SpaceInfoTableBindingNavigator As BindingNavigator
    Friend WithEvents ToolStripButtonRefresh As ToolStripButton
    Friend WithEvents Tb_SpaceInfoTableDataGridView As DataGridView
    Friend WithEvents ToolStripButtonDelLog As ToolStripButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents Tb_SpaceInfoTableTotalBindingSource As BindingSource
    Friend WithEvents Tb_SpaceInfoTableTotalTableAdapter As jalvitiaDataSetTableAdapters.tb_SpaceInfoTableTotalTableAdapter
    Friend WithEvents Tb_SpaceInfoTableTotalDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton2 As ToolStripDropDownButton
End Class
End Namespace
