<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSqlServerConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSqlServerConfig))
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.ToolStripStatusLabelNetwork = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabelMSES = New System.Windows.Forms.LinkLabel()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.ButtonConfig = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBoxAtt = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button重启 = New System.Windows.Forms.Button()
        Me.ListBoxDBname = New System.Windows.Forms.ListBox()
        Me.Button分离 = New System.Windows.Forms.Button()
        Me.Button附加 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxVER = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxLog.FormattingEnabled = True
        Me.ListBoxLog.HorizontalScrollbar = True
        Me.ListBoxLog.ItemHeight = 12
        Me.ListBoxLog.Location = New System.Drawing.Point(13, 149)
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.Size = New System.Drawing.Size(307, 112)
        Me.ListBoxLog.TabIndex = 37
        Me.ListBoxLog.UseTabStops = False
        '
        'ToolStripStatusLabelNetwork
        '
        Me.ToolStripStatusLabelNetwork.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStripStatusLabelNetwork.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStripStatusLabelNetwork.Location = New System.Drawing.Point(247, 273)
        Me.ToolStripStatusLabelNetwork.Name = "ToolStripStatusLabelNetwork"
        Me.ToolStripStatusLabelNetwork.Size = New System.Drawing.Size(73, 12)
        Me.ToolStripStatusLabelNetwork.TabIndex = 36
        Me.ToolStripStatusLabelNetwork.Text = "SQL STATUS"
        Me.ToolStripStatusLabelNetwork.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'LinkLabelMSES
        '
        Me.LinkLabelMSES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelMSES.Location = New System.Drawing.Point(12, 273)
        Me.LinkLabelMSES.Name = "LinkLabelMSES"
        Me.LinkLabelMSES.Size = New System.Drawing.Size(207, 12)
        Me.LinkLabelMSES.TabIndex = 39
        Me.LinkLabelMSES.TabStop = True
        Me.LinkLabelMSES.Text = "安装数据库管理工具"
        '
        'ButtonConfig
        '
        Me.ButtonConfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonConfig.Font = New System.Drawing.Font("宋体", 15.0!)
        Me.ButtonConfig.Location = New System.Drawing.Point(6, 6)
        Me.ButtonConfig.Name = "ButtonConfig"
        Me.ButtonConfig.Size = New System.Drawing.Size(275, 111)
        Me.ButtonConfig.TabIndex = 40
        Me.ButtonConfig.Text = "配置数据库"
        Me.ButtonConfig.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(315, 131)
        Me.TabControl1.TabIndex = 41
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonConfig)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(287, 123)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.ListBoxAtt)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button重启)
        Me.TabPage2.Controls.Add(Me.ListBoxDBname)
        Me.TabPage2.Controls.Add(Me.Button分离)
        Me.TabPage2.Controls.Add(Me.Button附加)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(287, 123)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "高级"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(232, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "看数据"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBoxAtt
        '
        Me.ListBoxAtt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBoxAtt.FormattingEnabled = True
        Me.ListBoxAtt.HorizontalScrollbar = True
        Me.ListBoxAtt.ItemHeight = 16
        Me.ListBoxAtt.Location = New System.Drawing.Point(6, 42)
        Me.ListBoxAtt.Name = "ListBoxAtt"
        Me.ListBoxAtt.Size = New System.Drawing.Size(109, 68)
        Me.ListBoxAtt.TabIndex = 41
        Me.ListBoxAtt.UseTabStops = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(232, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "重启"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button重启
        '
        Me.Button重启.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button重启.Location = New System.Drawing.Point(232, 39)
        Me.Button重启.Name = "Button重启"
        Me.Button重启.Size = New System.Drawing.Size(52, 34)
        Me.Button重启.TabIndex = 39
        Me.Button重启.Text = "重启数据库"
        Me.Button重启.UseVisualStyleBackColor = True
        '
        'ListBoxDBname
        '
        Me.ListBoxDBname.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxDBname.FormattingEnabled = True
        Me.ListBoxDBname.HorizontalScrollbar = True
        Me.ListBoxDBname.ItemHeight = 16
        Me.ListBoxDBname.Location = New System.Drawing.Point(121, 42)
        Me.ListBoxDBname.Name = "ListBoxDBname"
        Me.ListBoxDBname.Size = New System.Drawing.Size(105, 68)
        Me.ListBoxDBname.TabIndex = 38
        Me.ListBoxDBname.UseTabStops = False
        '
        'Button分离
        '
        Me.Button分离.Location = New System.Drawing.Point(121, 13)
        Me.Button分离.Name = "Button分离"
        Me.Button分离.Size = New System.Drawing.Size(107, 23)
        Me.Button分离.TabIndex = 1
        Me.Button分离.Text = "分离数据库"
        Me.Button分离.UseVisualStyleBackColor = True
        '
        'Button附加
        '
        Me.Button附加.Location = New System.Drawing.Point(6, 13)
        Me.Button附加.Name = "Button附加"
        Me.Button附加.Size = New System.Drawing.Size(109, 23)
        Me.Button附加.TabIndex = 0
        Me.Button附加.Text = "附加数据库"
        Me.Button附加.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.CheckBoxVER)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(287, 123)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "..."
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(64, 51)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(111, 21)
        Me.MaskedTextBox1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "SA密码"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(181, 51)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "重设"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(305, 123)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(17, 24)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "新"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'TimerClose
        '
        Me.TimerClose.Interval = 1000
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "修复"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.sqlsetup.My.MySettings.Default, "port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Location = New System.Drawing.Point(244, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 16)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = Global.sqlsetup.My.MySettings.Default.port
        '
        'CheckBoxVER
        '
        Me.CheckBoxVER.AutoSize = True
        Me.CheckBoxVER.Checked = Global.sqlsetup.My.MySettings.Default.V2014
        Me.CheckBoxVER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVER.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.sqlsetup.My.MySettings.Default, "V2014", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxVER.Location = New System.Drawing.Point(15, 18)
        Me.CheckBoxVER.Name = "CheckBoxVER"
        Me.CheckBoxVER.Size = New System.Drawing.Size(53, 20)
        Me.CheckBoxVER.TabIndex = 0
        Me.CheckBoxVER.Text = "v2014"
        Me.CheckBoxVER.UseVisualStyleBackColor = True
        '
        'FormSqlServerConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 293)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ListBoxLog)
        Me.Controls.Add(Me.ToolStripStatusLabelNetwork)
        Me.Controls.Add(Me.LinkLabelMSES)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(352, 331)
        Me.Name = "FormSqlServerConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "数据库工具"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBoxLog As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripStatusLabelNetwork As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabelMSES As System.Windows.Forms.LinkLabel
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents ButtonConfig As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button分离 As System.Windows.Forms.Button
    Friend WithEvents Button附加 As System.Windows.Forms.Button
    Friend WithEvents ListBoxDBname As System.Windows.Forms.ListBox
    Friend WithEvents Button重启 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBoxAtt As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerClose As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxVER As System.Windows.Forms.CheckBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
