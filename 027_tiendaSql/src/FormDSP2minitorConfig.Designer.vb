Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDSP2minitorConfig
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
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.同步图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxFxDir = New System.Windows.Forms.TextBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbAutCode = New System.Windows.Forms.ToolStripTextBox()
        Me.授权码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labelver = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(22, 34)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel2.TabIndex = 1109
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "路径"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.打开图片ToolStripMenuItem, Me.同步图片ToolStripMenuItem, Me.测试ToolStripMenuItem, Me.Labelver, Me.授权码ToolStripMenuItem, Me.tbAutCode})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(618, 27)
        Me.MenuStrip1.TabIndex = 1111
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 23)
        '
        '打开图片ToolStripMenuItem
        '
        Me.打开图片ToolStripMenuItem.Name = "打开图片ToolStripMenuItem"
        Me.打开图片ToolStripMenuItem.Size = New System.Drawing.Size(104, 23)
        Me.打开图片ToolStripMenuItem.Text = "打开图片文件夹"
        '
        '同步图片ToolStripMenuItem
        '
        Me.同步图片ToolStripMenuItem.Enabled = False
        Me.同步图片ToolStripMenuItem.Name = "同步图片ToolStripMenuItem"
        Me.同步图片ToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.同步图片ToolStripMenuItem.Text = "同步图片"
        '
        '测试ToolStripMenuItem
        '
        Me.测试ToolStripMenuItem.Name = "测试ToolStripMenuItem"
        Me.测试ToolStripMenuItem.Size = New System.Drawing.Size(44, 23)
        Me.测试ToolStripMenuItem.Text = "测试"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(31, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 1173
        Me.Label14.Text = "自动播放(秒)"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(495, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1174
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(539, 166)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel1.TabIndex = 1176
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "背景颜色"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "DSP2minitorConfigStyleVertical", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabel3.Location = New System.Drawing.Point(539, 329)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel3.TabIndex = 1178
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "背景颜色"
        Me.LinkLabel3.Visible = My.MySettings.Default.DSP2minitorConfigStyleVertical
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.DSP2minitorConfigStyleVertical
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DSP2minitorConfigStyleVertical", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(23, 291)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1.TabIndex = 1179
        Me.CheckBox1.Text = "垂直布局"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = My.MySettings.Default.DSP2minitorConfigTotalFontBackcolor
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "DSP2minitorConfigTotalFontBackcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "DSP2minitorConfigTotalFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "DSP2minitorConfigTotalFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "DSP2minitorConfigStyleVertical", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.Font = My.MySettings.Default.DSP2minitorConfigTotalFont
        Me.Label2.ForeColor = My.MySettings.Default.DSP2minitorConfigTotalFontColor
        Me.Label2.Location = New System.Drawing.Point(23, 317)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(572, 124)
        Me.Label2.TabIndex = 1177
        Me.Label2.Text = "设置字体"
        Me.Label2.Visible = My.MySettings.Default.DSP2minitorConfigStyleVertical
        '
        'Label1
        '
        Me.Label1.BackColor = My.MySettings.Default.DSP2minitorConfigFontBackcolor
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "DSP2minitorConfigFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "DSP2minitorConfigFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "DSP2minitorConfigFontBackcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Font = My.MySettings.Default.DSP2minitorConfigFont
        Me.Label1.ForeColor = My.MySettings.Default.DSP2minitorConfigFontColor
        Me.Label1.Location = New System.Drawing.Point(23, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(572, 124)
        Me.Label1.TabIndex = 1175
        Me.Label1.Text = "设置字体"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DSP2minitorConfigPicTick", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(126, 118)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown3.TabIndex = 1172
        Me.NumericUpDown3.Value = My.MySettings.Default.DSP2minitorConfigPicTick
        '
        'TextBoxFxDir
        '
        Me.TextBoxFxDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DSP2minitorConfigPicDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFxDir.Location = New System.Drawing.Point(23, 57)
        Me.TextBoxFxDir.Multiline = True
        Me.TextBoxFxDir.Name = "TextBoxFxDir"
        Me.TextBoxFxDir.Size = New System.Drawing.Size(452, 46)
        Me.TextBoxFxDir.TabIndex = 1110
        Me.TextBoxFxDir.Text = My.MySettings.Default.DSP2minitorConfigPicDir
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(292, 118)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown1.TabIndex = 1180
        Me.NumericUpDown1.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(247, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 1181
        Me.Label3.Text = "拆分"
        '
        'tbAutCode
        '
        Me.tbAutCode.Name = "tbAutCode"
        Me.tbAutCode.Size = New System.Drawing.Size(100, 23)
        '
        '授权码ToolStripMenuItem
        '
        Me.授权码ToolStripMenuItem.Name = "授权码ToolStripMenuItem"
        Me.授权码ToolStripMenuItem.Size = New System.Drawing.Size(56, 23)
        Me.授权码ToolStripMenuItem.Text = "授权码"
        '
        'Labelver
        '
        Me.Labelver.Name = "Labelver"
        Me.Labelver.Size = New System.Drawing.Size(32, 23)
        Me.Labelver.Text = "   "
        '
        'FormDSP2minitorConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 450)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxFxDir)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormDSP2minitorConfig"
        Me.Text = "客户显示屏"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxFxDir As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 同步图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 测试ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbAutCode As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 授权码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Labelver As ToolStripMenuItem
End Class
End Namespace
