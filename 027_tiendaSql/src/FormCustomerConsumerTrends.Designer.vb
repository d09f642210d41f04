Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCustomerConsumerTrends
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
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.查看客户资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.查看客户图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查看客户经营历程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(332, 8)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 30)
        Me.ButtonOrderMonthF.TabIndex = 73
        Me.ButtonOrderMonthF.Text = "查询(&Q)"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.Location = New System.Drawing.Point(23, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(963, 657)
        Me.DataGridView1.TabIndex = 76
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查看客户资料ToolStripMenuItem, Me.ToolStripSeparator1, Me.查看客户图片ToolStripMenuItem, Me.查看客户经营历程ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 76)
        '
        '查看客户资料ToolStripMenuItem
        '
        Me.查看客户资料ToolStripMenuItem.Name = "查看客户资料ToolStripMenuItem"
        Me.查看客户资料ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.查看客户资料ToolStripMenuItem.Text = "查看客户资料"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        '查看客户图片ToolStripMenuItem
        '
        Me.查看客户图片ToolStripMenuItem.Name = "查看客户图片ToolStripMenuItem"
        Me.查看客户图片ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.查看客户图片ToolStripMenuItem.Text = "查看客户图片"
        '
        '查看客户经营历程ToolStripMenuItem
        '
        Me.查看客户经营历程ToolStripMenuItem.Name = "查看客户经营历程ToolStripMenuItem"
        Me.查看客户经营历程ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.查看客户经营历程ToolStripMenuItem.Text = "查看客户经营历程"
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(402, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 30)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "按客户查询"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UcTwoDates1
        '
        Me.UcTwoDates1.Location = New System.Drawing.Point(23, 10)
        Me.UcTwoDates1.Name = "UcTwoDates1"
        Me.UcTwoDates1.Size = New System.Drawing.Size(303, 28)
        Me.UcTwoDates1.TabIndex = 247
        '
        'FormCustomerConsumerTrends
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 719)
        Me.Controls.Add(Me.UcTwoDates1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Name = "FormCustomerConsumerTrends"
        Me.Text = "客户消费趋势"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents 客户编号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 客户DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 联系人DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CIFNIFDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 月份ADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents A合计DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents A未付款DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 月份BDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents B合计DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents B未付款DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 查看客户资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 查看客户图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查看客户经营历程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
