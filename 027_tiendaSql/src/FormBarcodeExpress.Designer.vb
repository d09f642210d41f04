Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormBarcodeExpress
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.格式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.默认格式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印机ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxBarcode = New System.Windows.Forms.TextBox()
        Me.ButtonPrn = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.gaod = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxBarcodeExpTime = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownH = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownH2 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NumericUpDownH0 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownH0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.格式ToolStripMenuItem, Me.打印机ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(649, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '格式ToolStripMenuItem
        '
        Me.格式ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.默认格式ToolStripMenuItem})
        Me.格式ToolStripMenuItem.Name = "格式ToolStripMenuItem"
        Me.格式ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.格式ToolStripMenuItem.Text = "格式"
        '
        '默认格式ToolStripMenuItem
        '
        Me.默认格式ToolStripMenuItem.Name = "默认格式ToolStripMenuItem"
        Me.默认格式ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.默认格式ToolStripMenuItem.Text = "默认格式"
        '
        '打印机ToolStripMenuItem
        '
        Me.打印机ToolStripMenuItem.Name = "打印机ToolStripMenuItem"
        Me.打印机ToolStripMenuItem.Size = New System.Drawing.Size(56, 21)
        Me.打印机ToolStripMenuItem.Text = "打印机"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 456)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(649, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel1.Text = "状态"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "条码[F1]"
        '
        'TextBoxBarcode
        '
        Me.TextBoxBarcode.Font = New System.Drawing.Font("宋体", 18.0!)
        Me.TextBoxBarcode.Location = New System.Drawing.Point(16, 62)
        Me.TextBoxBarcode.Name = "TextBoxBarcode"
        Me.TextBoxBarcode.Size = New System.Drawing.Size(391, 35)
        Me.TextBoxBarcode.TabIndex = 4
        '
        'ButtonPrn
        '
        Me.ButtonPrn.Font = New System.Drawing.Font("宋体", 18.0!)
        Me.ButtonPrn.Location = New System.Drawing.Point(16, 293)
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.Size = New System.Drawing.Size(157, 59)
        Me.ButtonPrn.TabIndex = 5
        Me.ButtonPrn.Text = "打印[F12]"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.LabelInfo.Location = New System.Drawing.Point(19, 113)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 16)
        Me.LabelInfo.TabIndex = 6
        '
        'gaod
        '
        Me.gaod.AutoSize = True
        Me.gaod.Location = New System.Drawing.Point(52, 32)
        Me.gaod.Name = "gaod"
        Me.gaod.Size = New System.Drawing.Size(53, 12)
        Me.gaod.TabIndex = 9
        Me.gaod.Text = "条码高度"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(649, 431)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBoxBarcode)
        Me.TabPage1.Controls.Add(Me.LabelInfo)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ButtonPrn)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(641, 405)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "打印"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "前缀"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "BarcodeExpPreX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(350, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(57, 26)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = My.MySettings.Default.BarcodeExpPreX
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 15.0!)
        Me.Label3.Location = New System.Drawing.Point(532, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "    "
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(641, 405)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gaod)
        Me.GroupBox1.Controls.Add(Me.CheckBoxBarcodeExpTime)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownH)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownH2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownH0)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 334)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "小票机"
        '
        'CheckBoxBarcodeExpTime
        '
        Me.CheckBoxBarcodeExpTime.AutoSize = True
        Me.CheckBoxBarcodeExpTime.Checked = My.MySettings.Default.BarcodeExpTime
        Me.CheckBoxBarcodeExpTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBarcodeExpTime.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BarcodeExpTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxBarcodeExpTime.Location = New System.Drawing.Point(17, 137)
        Me.CheckBoxBarcodeExpTime.Name = "CheckBoxBarcodeExpTime"
        Me.CheckBoxBarcodeExpTime.Size = New System.Drawing.Size(96, 16)
        Me.CheckBoxBarcodeExpTime.TabIndex = 2
        Me.CheckBoxBarcodeExpTime.Text = "自动打印(秒)"
        Me.CheckBoxBarcodeExpTime.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.BarcodeExpressCode128
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BarcodeExpressCode128", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(17, 164)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox1.TabIndex = 18
        Me.CheckBox1.Text = "Code128"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDownH
        '
        Me.NumericUpDownH.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BarcodeExpH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownH.Location = New System.Drawing.Point(113, 30)
        Me.NumericUpDownH.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownH.Name = "NumericUpDownH"
        Me.NumericUpDownH.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDownH.TabIndex = 10
        Me.NumericUpDownH.Value = My.MySettings.Default.BarcodeExpH
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BarcodeExpAutoPrnTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown2.Location = New System.Drawing.Point(113, 137)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown2.TabIndex = 17
        Me.NumericUpDown2.Value = My.MySettings.Default.BarcodeExpAutoPrnTime
        '
        'NumericUpDownH2
        '
        Me.NumericUpDownH2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BarcodeExpH2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownH2.Location = New System.Drawing.Point(113, 111)
        Me.NumericUpDownH2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownH2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownH2.Name = "NumericUpDownH2"
        Me.NumericUpDownH2.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDownH2.TabIndex = 12
        Me.NumericUpDownH2.Value = My.MySettings.Default.BarcodeExpH2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(54, 209)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 25)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "测试"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NumericUpDownH0
        '
        Me.NumericUpDownH0.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BarcodeExpH0", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownH0.Location = New System.Drawing.Point(113, 57)
        Me.NumericUpDownH0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownH0.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownH0.Name = "NumericUpDownH0"
        Me.NumericUpDownH0.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDownH0.TabIndex = 14
        Me.NumericUpDownH0.Value = My.MySettings.Default.BarcodeExpH0
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BarcodeExpH0Words", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(113, 84)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown1.TabIndex = 16
        Me.NumericUpDown1.Value = My.MySettings.Default.BarcodeExpH0Words
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(52, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "价格大小"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "限制名称字数"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(52, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "名称大小"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = My.MySettings.Default.BarcodeExpressTypePro
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BarcodeExpressTypePro", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New System.Drawing.Point(355, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox2.TabIndex = 19
        Me.CheckBox2.Text = "使用专业条码打印机"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'FormBarcodeExpress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 478)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormBarcodeExpress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "便捷打印条码"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownH0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 格式ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 默认格式ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印机ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents CheckBoxBarcodeExpTime As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxBarcode As TextBox
    Friend WithEvents ButtonPrn As Button
    Friend WithEvents LabelInfo As Label
    Friend WithEvents NumericUpDownH As NumericUpDown
    Friend WithEvents gaod As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents NumericUpDownH2 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDownH0 As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckBox2 As CheckBox
End Class
End Namespace
