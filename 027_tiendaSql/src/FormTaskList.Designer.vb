Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTaskList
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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Menu后一页 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu页码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu前一页 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu刷新 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu记录 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Lable信息 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dgv客户列表 = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.textBox_Search = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.dgv客户列表, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"TaskList"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 24)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(122, 531)
        Me.ListBox1.TabIndex = 17
        Me.ListBox1.Visible = False
        '
        'Menu后一页
        '
        Me.Menu后一页.Name = "Menu后一页"
        Me.Menu后一页.Size = New System.Drawing.Size(56, 22)
        Me.Menu后一页.Text = "后一页"
        '
        'Menu页码
        '
        Me.Menu页码.Name = "Menu页码"
        Me.Menu页码.Size = New System.Drawing.Size(44, 22)
        Me.Menu页码.Text = "页码"
        '
        'Menu前一页
        '
        Me.Menu前一页.Name = "Menu前一页"
        Me.Menu前一页.Size = New System.Drawing.Size(56, 22)
        Me.Menu前一页.Text = "前一页"
        '
        'Menu刷新
        '
        Me.Menu刷新.Name = "Menu刷新"
        Me.Menu刷新.Size = New System.Drawing.Size(44, 22)
        Me.Menu刷新.Text = "刷新"
        '
        'Menu记录
        '
        Me.Menu记录.Name = "Menu记录"
        Me.Menu记录.Size = New System.Drawing.Size(44, 22)
        Me.Menu记录.Text = "记录"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(14, 14)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu前一页, Me.Menu页码, Me.Menu后一页, Me.Menu记录, Me.Menu刷新})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(3, 1, 0, 1)
        Me.MenuStrip1.Size = New System.Drawing.Size(866, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Lable信息
        '
        Me.Lable信息.Name = "Lable信息"
        Me.Lable信息.Size = New System.Drawing.Size(32, 17)
        Me.Lable信息.Text = "信息"
        '
        'dgv客户列表
        '
        Me.dgv客户列表.AllowUserToDeleteRows = False
        Me.dgv客户列表.AllowUserToOrderColumns = True
        Me.dgv客户列表.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv客户列表.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv客户列表.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv客户列表.Location = New System.Drawing.Point(122, 24)
        Me.dgv客户列表.Margin = New System.Windows.Forms.Padding(2)
        Me.dgv客户列表.Name = "dgv客户列表"
        Me.dgv客户列表.RowHeadersWidth = 23
        Me.dgv客户列表.RowTemplate.Height = 23
        Me.dgv客户列表.Size = New System.Drawing.Size(744, 531)
        Me.dgv客户列表.TabIndex = 13
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(14, 14)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lable信息})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 8, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(866, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'textBox_Search
        '
        Me.textBox_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textBox_Search.Location = New System.Drawing.Point(645, 2)
        Me.textBox_Search.Margin = New System.Windows.Forms.Padding(2)
        Me.textBox_Search.Name = "textBox_Search"
        Me.textBox_Search.Size = New System.Drawing.Size(217, 21)
        Me.textBox_Search.TabIndex = 14
        '
        'FormTaskList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 577)
        Me.Controls.Add(Me.dgv客户列表)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.textBox_Search)
        Me.Name = "FormTaskList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "打印任务"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.dgv客户列表, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Menu后一页 As ToolStripMenuItem
    Friend WithEvents Menu页码 As ToolStripMenuItem
    Friend WithEvents Menu前一页 As ToolStripMenuItem
    Friend WithEvents Menu刷新 As ToolStripMenuItem
    Friend WithEvents Menu记录 As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Lable信息 As ToolStripStatusLabel
    Friend WithEvents dgv客户列表 As DataGridView
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents textBox_Search As TextBox
End Class
End Namespace
