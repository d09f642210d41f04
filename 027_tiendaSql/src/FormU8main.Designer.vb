Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormU8main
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage导入单据 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView客户资料 = New System.Windows.Forms.DataGridView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView客户单据列表 = New System.Windows.Forms.DataGridView()
        Me.DataGridView合并单据内容 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button导入本客户资料 = New System.Windows.Forms.Button()
        Me.Button合并 = New System.Windows.Forms.Button()
        Me.Button导入 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown天数 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox客户编号 = New System.Windows.Forms.TextBox()
        Me.Button查找客户单据 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage出库单 = New System.Windows.Forms.TabPage()
        Me.TabPage入库单 = New System.Windows.Forms.TabPage()
        Me.TabPage设置 = New System.Windows.Forms.TabPage()
        Me.Button执行 = New System.Windows.Forms.Button()
        Me.TextBoxSQLtxt = New System.Windows.Forms.TextBox()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.uplevelServer_TextBox10 = New System.Windows.Forms.TextBox()
        Me.uplevelServerDDNS_CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage导入单据.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView客户资料, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView客户单据列表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView合并单据内容, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown天数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage设置.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelInfo, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 623)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(941, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LabelInfo
        '
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(31, 17)
        Me.LabelInfo.Text = "Info"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripStatusLabel1.Text = "XY"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(291, 17)
        Me.ToolStripStatusLabel2.Text = "客户编号可输入 % 前缀或者后缀作为通配符模糊查找"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage导入单据)
        Me.TabControl1.Controls.Add(Me.TabPage出库单)
        Me.TabControl1.Controls.Add(Me.TabPage入库单)
        Me.TabControl1.Controls.Add(Me.TabPage设置)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 623)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage导入单据
        '
        Me.TabPage导入单据.Controls.Add(Me.SplitContainer2)
        Me.TabPage导入单据.Controls.Add(Me.GroupBox1)
        Me.TabPage导入单据.Location = New System.Drawing.Point(4, 22)
        Me.TabPage导入单据.Name = "TabPage导入单据"
        Me.TabPage导入单据.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage导入单据.Size = New System.Drawing.Size(933, 597)
        Me.TabPage导入单据.TabIndex = 0
        Me.TabPage导入单据.Text = "导入单据"
        Me.TabPage导入单据.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 63)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView客户资料)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(927, 531)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.SplitterWidth = 10
        Me.SplitContainer2.TabIndex = 12
        '
        'DataGridView客户资料
        '
        Me.DataGridView客户资料.AllowUserToAddRows = False
        Me.DataGridView客户资料.AllowUserToDeleteRows = False
        Me.DataGridView客户资料.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView客户资料.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView客户资料.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView客户资料.MultiSelect = False
        Me.DataGridView客户资料.Name = "DataGridView客户资料"
        Me.DataGridView客户资料.ReadOnly = True
        Me.DataGridView客户资料.RowHeadersVisible = False
        Me.DataGridView客户资料.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView客户资料.RowTemplate.Height = 23
        Me.DataGridView客户资料.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView客户资料.Size = New System.Drawing.Size(927, 70)
        Me.DataGridView客户资料.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView客户单据列表)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView合并单据内容)
        Me.SplitContainer1.Size = New System.Drawing.Size(927, 451)
        Me.SplitContainer1.SplitterDistance = 486
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 10
        '
        'DataGridView客户单据列表
        '
        Me.DataGridView客户单据列表.AllowUserToAddRows = False
        Me.DataGridView客户单据列表.AllowUserToDeleteRows = False
        Me.DataGridView客户单据列表.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView客户单据列表.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView客户单据列表.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView客户单据列表.MultiSelect = False
        Me.DataGridView客户单据列表.Name = "DataGridView客户单据列表"
        Me.DataGridView客户单据列表.RowHeadersVisible = False
        Me.DataGridView客户单据列表.RowTemplate.Height = 23
        Me.DataGridView客户单据列表.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView客户单据列表.Size = New System.Drawing.Size(486, 451)
        Me.DataGridView客户单据列表.TabIndex = 0
        '
        'DataGridView合并单据内容
        '
        Me.DataGridView合并单据内容.AllowUserToAddRows = False
        Me.DataGridView合并单据内容.AllowUserToDeleteRows = False
        Me.DataGridView合并单据内容.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView合并单据内容.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView合并单据内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView合并单据内容.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView合并单据内容.Name = "DataGridView合并单据内容"
        Me.DataGridView合并单据内容.ReadOnly = True
        Me.DataGridView合并单据内容.RowHeadersVisible = False
        Me.DataGridView合并单据内容.RowTemplate.Height = 23
        Me.DataGridView合并单据内容.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView合并单据内容.Size = New System.Drawing.Size(431, 451)
        Me.DataGridView合并单据内容.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button导入本客户资料)
        Me.GroupBox1.Controls.Add(Me.Button合并)
        Me.GroupBox1.Controls.Add(Me.Button导入)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown天数)
        Me.GroupBox1.Controls.Add(Me.TextBox客户编号)
        Me.GroupBox1.Controls.Add(Me.Button查找客户单据)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(927, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "导入U8"
        '
        'Button导入本客户资料
        '
        Me.Button导入本客户资料.Location = New System.Drawing.Point(805, 18)
        Me.Button导入本客户资料.Name = "Button导入本客户资料"
        Me.Button导入本客户资料.Size = New System.Drawing.Size(116, 32)
        Me.Button导入本客户资料.TabIndex = 4
        Me.Button导入本客户资料.Text = "导入客户资料"
        Me.Button导入本客户资料.UseVisualStyleBackColor = True
        '
        'Button合并
        '
        Me.Button合并.Location = New System.Drawing.Point(471, 18)
        Me.Button合并.Name = "Button合并"
        Me.Button合并.Size = New System.Drawing.Size(75, 32)
        Me.Button合并.TabIndex = 2
        Me.Button合并.Text = "合并"
        Me.Button合并.UseVisualStyleBackColor = True
        '
        'Button导入
        '
        Me.Button导入.Location = New System.Drawing.Point(552, 18)
        Me.Button导入.Name = "Button导入"
        Me.Button导入.Size = New System.Drawing.Size(75, 32)
        Me.Button导入.TabIndex = 3
        Me.Button导入.Text = "导入"
        Me.Button导入.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(358, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "天"
        '
        'NumericUpDown天数
        '
        Me.NumericUpDown天数.Location = New System.Drawing.Point(284, 24)
        Me.NumericUpDown天数.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown天数.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown天数.Name = "NumericUpDown天数"
        Me.NumericUpDown天数.Size = New System.Drawing.Size(68, 21)
        Me.NumericUpDown天数.TabIndex = 5
        Me.NumericUpDown天数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown天数.Value = New Decimal(New Integer() {365, 0, 0, 0})
        '
        'TextBox客户编号
        '
        Me.TextBox客户编号.Location = New System.Drawing.Point(117, 24)
        Me.TextBox客户编号.Name = "TextBox客户编号"
        Me.TextBox客户编号.Size = New System.Drawing.Size(161, 21)
        Me.TextBox客户编号.TabIndex = 0
        '
        'Button查找客户单据
        '
        Me.Button查找客户单据.Location = New System.Drawing.Point(390, 18)
        Me.Button查找客户单据.Name = "Button查找客户单据"
        Me.Button查找客户单据.Size = New System.Drawing.Size(75, 32)
        Me.Button查找客户单据.TabIndex = 1
        Me.Button查找客户单据.Text = "查找"
        Me.Button查找客户单据.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "客户编号"
        '
        'TabPage出库单
        '
        Me.TabPage出库单.Location = New System.Drawing.Point(4, 22)
        Me.TabPage出库单.Name = "TabPage出库单"
        Me.TabPage出库单.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage出库单.Size = New System.Drawing.Size(933, 597)
        Me.TabPage出库单.TabIndex = 1
        Me.TabPage出库单.Text = "出库单"
        Me.TabPage出库单.UseVisualStyleBackColor = True
        '
        'TabPage入库单
        '
        Me.TabPage入库单.Location = New System.Drawing.Point(4, 22)
        Me.TabPage入库单.Name = "TabPage入库单"
        Me.TabPage入库单.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage入库单.Size = New System.Drawing.Size(933, 597)
        Me.TabPage入库单.TabIndex = 2
        Me.TabPage入库单.Text = "入库单"
        Me.TabPage入库单.UseVisualStyleBackColor = True
        '
        'TabPage设置
        '
        Me.TabPage设置.Controls.Add(Me.Button执行)
        Me.TabPage设置.Controls.Add(Me.TextBoxSQLtxt)
        Me.TabPage设置.Controls.Add(Me.ListBoxLog)
        Me.TabPage设置.Controls.Add(Me.LinkLabel16)
        Me.TabPage设置.Controls.Add(Me.uplevelServer_TextBox10)
        Me.TabPage设置.Controls.Add(Me.uplevelServerDDNS_CheckBox65)
        Me.TabPage设置.Location = New System.Drawing.Point(4, 22)
        Me.TabPage设置.Name = "TabPage设置"
        Me.TabPage设置.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage设置.Size = New System.Drawing.Size(933, 597)
        Me.TabPage设置.TabIndex = 3
        Me.TabPage设置.Text = "设置"
        Me.TabPage设置.UseVisualStyleBackColor = True
        '
        'Button执行
        '
        Me.Button执行.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button执行.Location = New System.Drawing.Point(837, 548)
        Me.Button执行.Name = "Button执行"
        Me.Button执行.Size = New System.Drawing.Size(75, 23)
        Me.Button执行.TabIndex = 1077
        Me.Button执行.Text = "执行"
        Me.Button执行.UseVisualStyleBackColor = True
        '
        'TextBoxSQLtxt
        '
        Me.TextBoxSQLtxt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSQLtxt.Location = New System.Drawing.Point(426, 99)
        Me.TextBoxSQLtxt.Multiline = True
        Me.TextBoxSQLtxt.Name = "TextBoxSQLtxt"
        Me.TextBoxSQLtxt.Size = New System.Drawing.Size(486, 433)
        Me.TextBoxSQLtxt.TabIndex = 1076
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBoxLog.FormattingEnabled = True
        Me.ListBoxLog.ItemHeight = 12
        Me.ListBoxLog.Location = New System.Drawing.Point(25, 99)
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.Size = New System.Drawing.Size(368, 472)
        Me.ListBoxLog.TabIndex = 1075
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel16.Location = New System.Drawing.Point(328, 16)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(65, 12)
        Me.LinkLabel16.TabIndex = 1074
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "[链接助手]"
        '
        'uplevelServer_TextBox10
        '
        Me.uplevelServer_TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "u8Server", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.uplevelServer_TextBox10.Location = New System.Drawing.Point(25, 40)
        Me.uplevelServer_TextBox10.Multiline = True
        Me.uplevelServer_TextBox10.Name = "uplevelServer_TextBox10"
        Me.uplevelServer_TextBox10.Size = New System.Drawing.Size(601, 38)
        Me.uplevelServer_TextBox10.TabIndex = 1072
        Me.uplevelServer_TextBox10.Text = My.MySettings.Default.u8Server
        '
        'uplevelServerDDNS_CheckBox65
        '
        Me.uplevelServerDDNS_CheckBox65.AutoSize = True
        Me.uplevelServerDDNS_CheckBox65.Checked = My.MySettings.Default.U8ddns
        Me.uplevelServerDDNS_CheckBox65.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "U8ddns", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.uplevelServerDDNS_CheckBox65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.uplevelServerDDNS_CheckBox65.Location = New System.Drawing.Point(25, 15)
        Me.uplevelServerDDNS_CheckBox65.Name = "uplevelServerDDNS_CheckBox65"
        Me.uplevelServerDDNS_CheckBox65.Size = New System.Drawing.Size(204, 16)
        Me.uplevelServerDDNS_CheckBox65.TabIndex = 1073
        Me.uplevelServerDDNS_CheckBox65.Text = "DDNS. 例 : shop01.example,jalvitia,1433"
        Me.uplevelServerDDNS_CheckBox65.UseVisualStyleBackColor = True
        '
        'FormU8main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(941, 645)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FormU8main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "U8对接"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage导入单据.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView客户资料, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView客户单据列表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView合并单据内容, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown天数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage设置.ResumeLayout(False)
        Me.TabPage设置.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage导入单据 As TabPage
    Friend WithEvents TabPage出库单 As TabPage
    Friend WithEvents TabPage入库单 As TabPage
    Friend WithEvents TabPage设置 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDown天数 As NumericUpDown
    Friend WithEvents TextBox客户编号 As TextBox
    Friend WithEvents Button查找客户单据 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView客户单据列表 As DataGridView
    Friend WithEvents DataGridView合并单据内容 As DataGridView
    Friend WithEvents LinkLabel16 As LinkLabel
    Friend WithEvents uplevelServer_TextBox10 As TextBox
    Friend WithEvents uplevelServerDDNS_CheckBox65 As CheckBox
    Friend WithEvents ListBoxLog As ListBox
    Friend WithEvents Button导入 As Button
    Friend WithEvents TextBoxSQLtxt As TextBox
    Friend WithEvents DataGridView客户资料 As DataGridView
    Friend WithEvents LabelInfo As ToolStripStatusLabel
    Friend WithEvents Button执行 As Button
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Button合并 As Button
    Friend WithEvents Button导入本客户资料 As Button
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
End Namespace
