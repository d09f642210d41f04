Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEmployeeComisions3ed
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
    Friend WithEvents ButtonOrderMonthF As Button
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEmployeeComisions3ed))
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.dgvEmployeeList = New System.Windows.Forms.DataGridView()
        Me.ContextMenu右键菜单 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.右键菜单_打开单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.右键菜单_单据操作流程 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.右键菜单_商品经营历程 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.右键菜单_客户资料 = New System.Windows.Forms.ToolStripMenuItem()
        Me.右键菜单_付款 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.右键菜单_导出Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me._EmployeeCommissionGranTotalDataGridView = New System.Windows.Forms.DataGridView()
        Me._EmployeeCommissionTotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dgvOneEmployeeCommissionTotal = New System.Windows.Forms.DataGridView()
        Me.EmployeeCommissionDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.ButtonOrders = New System.Windows.Forms.Button()
        Me.UcSelectDatetime1 = New DORVOLIO.uc.nf.UcSelectDatetime()
        Me.TimerAutoClose = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dgvEmployeeList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu右键菜单.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me._EmployeeCommissionGranTotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._EmployeeCommissionTotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvOneEmployeeCommissionTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeCommissionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(791, 8)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 32)
        Me.ButtonOrderMonthF.TabIndex = 74
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'dgvEmployeeList
        '
        Me.dgvEmployeeList.AllowUserToAddRows = False
        Me.dgvEmployeeList.AllowUserToDeleteRows = False
        Me.dgvEmployeeList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvEmployeeList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvEmployeeList.ContextMenuStrip = Me.ContextMenu右键菜单
        Me.dgvEmployeeList.Location = New System.Drawing.Point(6, 6)
        Me.dgvEmployeeList.Name = "dgvEmployeeList"
        Me.dgvEmployeeList.ReadOnly = True
        Me.dgvEmployeeList.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvEmployeeList.RowHeadersVisible = False
        Me.dgvEmployeeList.RowTemplate.Height = 23
        Me.dgvEmployeeList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEmployeeList.Size = New System.Drawing.Size(204, 587)
        Me.dgvEmployeeList.TabIndex = 76
        '
        'ContextMenu右键菜单
        '
        Me.ContextMenu右键菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.右键菜单_打开单据, Me.右键菜单_单据操作流程, Me.ToolStripSeparator3, Me.右键菜单_商品经营历程, Me.ToolStripSeparator2, Me.右键菜单_客户资料, Me.右键菜单_付款, Me.ToolStripSeparator1, Me.右键菜单_导出Excel})
        Me.ContextMenu右键菜单.Name = "ContextMenuStrip1"
        Me.ContextMenu右键菜单.Size = New System.Drawing.Size(149, 154)
        '
        '右键菜单_打开单据
        '
        Me.右键菜单_打开单据.Name = "右键菜单_打开单据"
        Me.右键菜单_打开单据.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_打开单据.Text = "打开单据"
        '
        '右键菜单_单据操作流程
        '
        Me.右键菜单_单据操作流程.Name = "右键菜单_单据操作流程"
        Me.右键菜单_单据操作流程.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_单据操作流程.Text = "单据操作流程"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(145, 6)
        '
        '右键菜单_商品经营历程
        '
        Me.右键菜单_商品经营历程.Name = "右键菜单_商品经营历程"
        Me.右键菜单_商品经营历程.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_商品经营历程.Text = "商品经营历程"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(145, 6)
        '
        '右键菜单_客户资料
        '
        Me.右键菜单_客户资料.Name = "右键菜单_客户资料"
        Me.右键菜单_客户资料.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_客户资料.Text = "客户资料"
        '
        '右键菜单_付款
        '
        Me.右键菜单_付款.Name = "右键菜单_付款"
        Me.右键菜单_付款.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_付款.Text = "付款"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        '右键菜单_导出Excel
        '
        Me.右键菜单_导出Excel.Name = "右键菜单_导出Excel"
        Me.右键菜单_导出Excel.Size = New System.Drawing.Size(148, 22)
        Me.右键菜单_导出Excel.Text = "导出Excel"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1010, 625)
        Me.TabControl1.TabIndex = 77
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me._EmployeeCommissionGranTotalDataGridView)
        Me.TabPage1.Controls.Add(Me._EmployeeCommissionTotalDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1002, 599)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "合计"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '_EmployeeCommissionGranTotalDataGridView
        '
        Me._EmployeeCommissionGranTotalDataGridView.AllowUserToAddRows = False
        Me._EmployeeCommissionGranTotalDataGridView.AllowUserToDeleteRows = False
        Me._EmployeeCommissionGranTotalDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._EmployeeCommissionGranTotalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me._EmployeeCommissionGranTotalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me._EmployeeCommissionGranTotalDataGridView.Location = New System.Drawing.Point(3, 540)
        Me._EmployeeCommissionGranTotalDataGridView.Name = "_EmployeeCommissionGranTotalDataGridView"
        Me._EmployeeCommissionGranTotalDataGridView.ReadOnly = True
        Me._EmployeeCommissionGranTotalDataGridView.RowTemplate.Height = 23
        Me._EmployeeCommissionGranTotalDataGridView.Size = New System.Drawing.Size(996, 53)
        Me._EmployeeCommissionGranTotalDataGridView.TabIndex = 78
        '
        '_EmployeeCommissionTotalDataGridView
        '
        Me._EmployeeCommissionTotalDataGridView.AllowUserToAddRows = False
        Me._EmployeeCommissionTotalDataGridView.AllowUserToDeleteRows = False
        Me._EmployeeCommissionTotalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me._EmployeeCommissionTotalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me._EmployeeCommissionTotalDataGridView.ContextMenuStrip = Me.ContextMenu右键菜单
        Me._EmployeeCommissionTotalDataGridView.Location = New System.Drawing.Point(3, 3)
        Me._EmployeeCommissionTotalDataGridView.Name = "_EmployeeCommissionTotalDataGridView"
        Me._EmployeeCommissionTotalDataGridView.ReadOnly = True
        Me._EmployeeCommissionTotalDataGridView.RowTemplate.Height = 23
        Me._EmployeeCommissionTotalDataGridView.Size = New System.Drawing.Size(996, 531)
        Me._EmployeeCommissionTotalDataGridView.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.dgvOneEmployeeCommissionTotal)
        Me.TabPage2.Controls.Add(Me.EmployeeCommissionDataGridView)
        Me.TabPage2.Controls.Add(Me.dgvEmployeeList)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1002, 599)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "销售员"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dgvOneEmployeeCommissionTotal
        '
        Me.dgvOneEmployeeCommissionTotal.AllowUserToAddRows = False
        Me.dgvOneEmployeeCommissionTotal.AllowUserToDeleteRows = False
        Me.dgvOneEmployeeCommissionTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOneEmployeeCommissionTotal.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvOneEmployeeCommissionTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOneEmployeeCommissionTotal.Location = New System.Drawing.Point(216, 538)
        Me.dgvOneEmployeeCommissionTotal.Name = "dgvOneEmployeeCommissionTotal"
        Me.dgvOneEmployeeCommissionTotal.ReadOnly = True
        Me.dgvOneEmployeeCommissionTotal.RowTemplate.Height = 23
        Me.dgvOneEmployeeCommissionTotal.Size = New System.Drawing.Size(780, 53)
        Me.dgvOneEmployeeCommissionTotal.TabIndex = 77
        '
        'EmployeeCommissionDataGridView
        '
        Me.EmployeeCommissionDataGridView.AllowUserToAddRows = False
        Me.EmployeeCommissionDataGridView.AllowUserToDeleteRows = False
        Me.EmployeeCommissionDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeCommissionDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.EmployeeCommissionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeeCommissionDataGridView.ContextMenuStrip = Me.ContextMenu右键菜单
        Me.EmployeeCommissionDataGridView.Location = New System.Drawing.Point(216, 6)
        Me.EmployeeCommissionDataGridView.Name = "EmployeeCommissionDataGridView"
        Me.EmployeeCommissionDataGridView.ReadOnly = True
        Me.EmployeeCommissionDataGridView.RowTemplate.Height = 23
        Me.EmployeeCommissionDataGridView.Size = New System.Drawing.Size(780, 522)
        Me.EmployeeCommissionDataGridView.TabIndex = 76
        '
        'ButtonExp
        '
        Me.ButtonExp.Image = My.Resources.Resources.action_save
        Me.ButtonExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonExp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonExp.Location = New System.Drawing.Point(861, 8)
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.Size = New System.Drawing.Size(64, 32)
        Me.ButtonExp.TabIndex = 229
        Me.ButtonExp.Text = "Excel"
        Me.ButtonExp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'ButtonOrders
        '
        Me.ButtonOrders.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrders.Location = New System.Drawing.Point(931, 8)
        Me.ButtonOrders.Name = "ButtonOrders"
        Me.ButtonOrders.Size = New System.Drawing.Size(73, 32)
        Me.ButtonOrders.TabIndex = 1020
        Me.ButtonOrders.Text = "打开销售单"
        Me.ButtonOrders.UseVisualStyleBackColor = True
        '
        'UcSelectDatetime1
        '
        Me.UcSelectDatetime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSelectDatetime1.Location = New System.Drawing.Point(6, 9)
        Me.UcSelectDatetime1.Name = "UcSelectDatetime1"
        Me.UcSelectDatetime1.Size = New System.Drawing.Size(779, 30)
        Me.UcSelectDatetime1.TabIndex = 1164
        '
        'TimerAutoClose
        '
        Me.TimerAutoClose.Interval = 5000
        '
        'FormEmployeeComisions3ed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 682)
        Me.Controls.Add(Me.UcSelectDatetime1)
        Me.Controls.Add(Me.ButtonOrders)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormEmployeeComisions3ed"
        Me.Text = "高级销售员提成"
        CType(Me.dgvEmployeeList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu右键菜单.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me._EmployeeCommissionGranTotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._EmployeeCommissionTotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dgvOneEmployeeCommissionTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeCommissionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvEmployeeList As DataGridView
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents _EmployeeCommissionTotalDataGridView As DataGridView
    Friend WithEvents EmployeeCommissionDataGridView As DataGridView
    Friend WithEvents dgvOneEmployeeCommissionTotal As DataGridView
    Friend WithEvents ButtonExp As Button
    Friend WithEvents ButtonOrders As Button
    Friend WithEvents UcSelectDatetime1 As DORVOLIO.uc.nf.UcSelectDatetime
    Friend WithEvents ContextMenu右键菜单 As ContextMenuStrip
    Friend WithEvents 右键菜单_打开单据 As ToolStripMenuItem
    Friend WithEvents 右键菜单_单据操作流程 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 右键菜单_客户资料 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 右键菜单_付款 As ToolStripMenuItem
    Friend WithEvents TimerAutoClose As Timer
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 右键菜单_商品经营历程 As ToolStripMenuItem
    Friend WithEvents _EmployeeCommissionGranTotalDataGridView As DataGridView
    Friend WithEvents 右键菜单_导出Excel As ToolStripMenuItem
End Class
End Namespace
