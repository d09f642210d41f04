Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRalletro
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxPort = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn测试 = New System.Windows.Forms.LinkLabel()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxUsername = New System.Windows.Forms.TextBox()
        Me.TextBoxServer = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoSend = New System.Windows.Forms.CheckBox()
        Me.ListBoxError = New System.Windows.Forms.ListBox()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MessageOrder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.导出商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出最后一张进货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出最后一张订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonSave)
        Me.TabPage2.Controls.Add(Me.TextBoxPort)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.btn测试)
        Me.TabPage2.Controls.Add(Me.TextBoxPassword)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.TextBoxUsername)
        Me.TabPage2.Controls.Add(Me.TextBoxServer)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.CheckBoxAutoSend)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(779, 247)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Enabled = False
        Me.ButtonSave.Location = New System.Drawing.Point(497, 130)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSave.TabIndex = 195
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxPort
        '
        Me.TextBoxPort.Location = New System.Drawing.Point(92, 49)
        Me.TextBoxPort.Name = "TextBoxPort"
        Me.TextBoxPort.Size = New System.Drawing.Size(480, 21)
        Me.TextBoxPort.TabIndex = 194
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(27, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 193
        Me.Label4.Text = "端口"
        '
        'btn测试
        '
        Me.btn测试.AutoSize = True
        Me.btn测试.Location = New System.Drawing.Point(444, 135)
        Me.btn测试.Name = "btn测试"
        Me.btn测试.Size = New System.Drawing.Size(29, 12)
        Me.btn测试.TabIndex = 192
        Me.btn测试.TabStop = True
        Me.btn测试.Text = "测试"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(92, 103)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(480, 21)
        Me.TextBoxPassword.TabIndex = 191
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(27, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "密码"
        '
        'TextBoxUsername
        '
        Me.TextBoxUsername.Location = New System.Drawing.Point(92, 76)
        Me.TextBoxUsername.Name = "TextBoxUsername"
        Me.TextBoxUsername.Size = New System.Drawing.Size(480, 21)
        Me.TextBoxUsername.TabIndex = 189
        '
        'TextBoxServer
        '
        Me.TextBoxServer.Location = New System.Drawing.Point(92, 22)
        Me.TextBoxServer.Name = "TextBoxServer"
        Me.TextBoxServer.Size = New System.Drawing.Size(480, 21)
        Me.TextBoxServer.TabIndex = 188
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(27, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "用户名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(27, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "主机"
        '
        'CheckBoxAutoSend
        '
        Me.CheckBoxAutoSend.AutoSize = True
        Me.CheckBoxAutoSend.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAutoSend.Location = New System.Drawing.Point(92, 134)
        Me.CheckBoxAutoSend.Name = "CheckBoxAutoSend"
        Me.CheckBoxAutoSend.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxAutoSend.TabIndex = 136
        Me.CheckBoxAutoSend.Text = "自动发送"
        Me.CheckBoxAutoSend.UseVisualStyleBackColor = True
        '
        'ListBoxError
        '
        Me.ListBoxError.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListBoxError.ForeColor = System.Drawing.Color.Red
        Me.ListBoxError.FormattingEnabled = True
        Me.ListBoxError.ItemHeight = 12
        Me.ListBoxError.Location = New System.Drawing.Point(3, 132)
        Me.ListBoxError.Name = "ListBoxError"
        Me.ListBoxError.Size = New System.Drawing.Size(773, 112)
        Me.ListBoxError.TabIndex = 1111
        Me.ListBoxError.Visible = False
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxLog.FormattingEnabled = True
        Me.ListBoxLog.ItemHeight = 12
        Me.ListBoxLog.Location = New System.Drawing.Point(3, 3)
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.Size = New System.Drawing.Size(773, 241)
        Me.ListBoxLog.TabIndex = 1109
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ListBoxError)
        Me.TabPage1.Controls.Add(Me.ListBoxLog)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(779, 247)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "数据"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(787, 273)
        Me.TabControl1.TabIndex = 1118
        '
        'MessageOrder1
        '
        Me.MessageOrder1.ForeColor = System.Drawing.Color.Red
        Me.MessageOrder1.Name = "MessageOrder1"
        Me.MessageOrder1.Size = New System.Drawing.Size(44, 21)
        Me.MessageOrder1.Text = "信息"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导出商品ToolStripMenuItem, Me.导出最后一张进货单ToolStripMenuItem, Me.导出最后一张订单ToolStripMenuItem, Me.MessageOrder1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(787, 25)
        Me.MenuStrip1.TabIndex = 1117
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '导出商品ToolStripMenuItem
        '
        Me.导出商品ToolStripMenuItem.Name = "导出商品ToolStripMenuItem"
        Me.导出商品ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.导出商品ToolStripMenuItem.Text = "导出商品"
        '
        '导出最后一张进货单ToolStripMenuItem
        '
        Me.导出最后一张进货单ToolStripMenuItem.Name = "导出最后一张进货单ToolStripMenuItem"
        Me.导出最后一张进货单ToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.导出最后一张进货单ToolStripMenuItem.Text = "导出最后一张进货单"
        '
        '导出最后一张订单ToolStripMenuItem
        '
        Me.导出最后一张订单ToolStripMenuItem.Name = "导出最后一张订单ToolStripMenuItem"
        Me.导出最后一张订单ToolStripMenuItem.Size = New System.Drawing.Size(116, 21)
        Me.导出最后一张订单ToolStripMenuItem.Text = "导出最后一张订单"
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "数据文件|*.xlsx;*.xls;*.csv;*.txt|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'FormRalletro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 298)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormRalletro"
        Me.Text = "Ralletro接口"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ListBoxError As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLog As System.Windows.Forms.ListBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents MessageOrder1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 导出商品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出最后一张进货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 导出最后一张订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBoxAutoSend As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxPassword As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxUsername As TextBox
    Friend WithEvents TextBoxServer As TextBox
    Friend WithEvents btn测试 As LinkLabel
    Friend WithEvents TextBoxPort As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonSave As Button
End Class
End Namespace
