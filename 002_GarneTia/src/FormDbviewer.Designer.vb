<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDbviewer
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDbviewer))
        Me.GroupBoxOption = New System.Windows.Forms.GroupBox()
        Me.ButtonAtthFileLocal = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxTableList = New System.Windows.Forms.ComboBox()
        Me.TextBoxRemoteCon1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS = New System.Windows.Forms.CheckBox()
        Me.LabelLoadDBname = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxDefaultConnecting = New System.Windows.Forms.ComboBox()
        Me.RadioButtonSQLExpress = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSQL2k = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBoxPassword = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxUserName = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxDBname = New System.Windows.Forms.ComboBox()
        Me.ComboBoxServerName = New System.Windows.Forms.ComboBox()
        Me.ToolStripStatusLabelNetwork = New System.Windows.Forms.Label()
        Me.TextBoxMsg = New System.Windows.Forms.TextBox()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBoxTbName = New System.Windows.Forms.ComboBox()
        Me.ButtonSQL = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonSQLStr = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.百汇商品表1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百汇商品表2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.长城商品表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.长城客户表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBoxTable = New System.Windows.Forms.GroupBox()
        Me.国华商品表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国华客户表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBoxOption.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxTable.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOption
        '
        Me.GroupBoxOption.Controls.Add(Me.ButtonAtthFileLocal)
        Me.GroupBoxOption.Controls.Add(Me.Label7)
        Me.GroupBoxOption.Controls.Add(Me.Label6)
        Me.GroupBoxOption.Controls.Add(Me.ComboBoxTableList)
        Me.GroupBoxOption.Controls.Add(Me.TextBoxRemoteCon1)
        Me.GroupBoxOption.Controls.Add(Me.CheckBoxSQLDDNS)
        Me.GroupBoxOption.Controls.Add(Me.LabelLoadDBname)
        Me.GroupBoxOption.Controls.Add(Me.ButtonSave)
        Me.GroupBoxOption.Controls.Add(Me.Label5)
        Me.GroupBoxOption.Controls.Add(Me.ComboBoxDefaultConnecting)
        Me.GroupBoxOption.Controls.Add(Me.RadioButtonSQLExpress)
        Me.GroupBoxOption.Controls.Add(Me.RadioButtonSQL2k)
        Me.GroupBoxOption.Controls.Add(Me.MaskedTextBoxPassword)
        Me.GroupBoxOption.Controls.Add(Me.MaskedTextBoxUserName)
        Me.GroupBoxOption.Controls.Add(Me.Label4)
        Me.GroupBoxOption.Controls.Add(Me.Label3)
        Me.GroupBoxOption.Controls.Add(Me.Label2)
        Me.GroupBoxOption.Controls.Add(Me.Label1)
        Me.GroupBoxOption.Controls.Add(Me.ComboBoxDBname)
        Me.GroupBoxOption.Controls.Add(Me.ComboBoxServerName)
        Me.GroupBoxOption.Location = New System.Drawing.Point(12, 9)
        Me.GroupBoxOption.Name = "GroupBoxOption"
        Me.GroupBoxOption.Size = New System.Drawing.Size(364, 295)
        Me.GroupBoxOption.TabIndex = 22
        Me.GroupBoxOption.TabStop = False
        Me.GroupBoxOption.Text = "选项"
        '
        'ButtonAtthFileLocal
        '
        Me.ButtonAtthFileLocal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAtthFileLocal.Location = New System.Drawing.Point(232, 62)
        Me.ButtonAtthFileLocal.Name = "ButtonAtthFileLocal"
        Me.ButtonAtthFileLocal.Size = New System.Drawing.Size(30, 21)
        Me.ButtonAtthFileLocal.TabIndex = 62
        Me.ButtonAtthFileLocal.Text = "..."
        Me.ButtonAtthFileLocal.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(131, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 18)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "获取表名中..."
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(48, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "表"
        '
        'ComboBoxTableList
        '
        Me.ComboBoxTableList.DropDownWidth = 220
        Me.ComboBoxTableList.FormattingEnabled = True
        Me.ComboBoxTableList.Items.AddRange(New Object() {"t_item_info", "sys_item_info", "ptype", "btype"})
        Me.ComboBoxTableList.Location = New System.Drawing.Point(127, 152)
        Me.ComboBoxTableList.Name = "ComboBoxTableList"
        Me.ComboBoxTableList.Size = New System.Drawing.Size(220, 20)
        Me.ComboBoxTableList.TabIndex = 59
        '
        'TextBoxRemoteCon1
        '
        Me.TextBoxRemoteCon1.Location = New System.Drawing.Point(128, 92)
        Me.TextBoxRemoteCon1.Name = "TextBoxRemoteCon1"
        Me.TextBoxRemoteCon1.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxRemoteCon1.TabIndex = 24
        Me.TextBoxRemoteCon1.Visible = False
        '
        'CheckBoxSQLDDNS
        '
        Me.CheckBoxSQLDDNS.AutoSize = True
        Me.CheckBoxSQLDDNS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS.Location = New System.Drawing.Point(299, 65)
        Me.CheckBoxSQLDDNS.Name = "CheckBoxSQLDDNS"
        Me.CheckBoxSQLDDNS.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS.TabIndex = 23
        Me.CheckBoxSQLDDNS.Text = "DDNS"
        Me.CheckBoxSQLDDNS.UseVisualStyleBackColor = True
        '
        'LabelLoadDBname
        '
        Me.LabelLoadDBname.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoadDBname.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LabelLoadDBname.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLoadDBname.Location = New System.Drawing.Point(131, 128)
        Me.LabelLoadDBname.Name = "LabelLoadDBname"
        Me.LabelLoadDBname.Size = New System.Drawing.Size(196, 18)
        Me.LabelLoadDBname.TabIndex = 58
        Me.LabelLoadDBname.Text = "获取数据库名称中..."
        Me.LabelLoadDBname.Visible = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSave.Location = New System.Drawing.Point(166, 249)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(123, 30)
        Me.ButtonSave.TabIndex = 21
        Me.ButtonSave.Text = "测   试"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(48, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "缺省配置"
        '
        'ComboBoxDefaultConnecting
        '
        Me.ComboBoxDefaultConnecting.DisplayMember = "127.0.0.1"
        Me.ComboBoxDefaultConnecting.DropDownHeight = 200
        Me.ComboBoxDefaultConnecting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDefaultConnecting.DropDownWidth = 400
        Me.ComboBoxDefaultConnecting.FormattingEnabled = True
        Me.ComboBoxDefaultConnecting.IntegralHeight = False
        Me.ComboBoxDefaultConnecting.Items.AddRange(New Object() {"长城 caldarix", "百汇 byposk6", "输入IP", "英特网　x.x.x.x\sqlexpress 端口 1433 数据库 JALVITIA"})
        Me.ComboBoxDefaultConnecting.Location = New System.Drawing.Point(128, 26)
        Me.ComboBoxDefaultConnecting.Name = "ComboBoxDefaultConnecting"
        Me.ComboBoxDefaultConnecting.Size = New System.Drawing.Size(219, 20)
        Me.ComboBoxDefaultConnecting.TabIndex = 16
        '
        'RadioButtonSQLExpress
        '
        Me.RadioButtonSQLExpress.AutoSize = True
        Me.RadioButtonSQLExpress.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonSQLExpress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonSQLExpress.Location = New System.Drawing.Point(137, 64)
        Me.RadioButtonSQLExpress.Name = "RadioButtonSQLExpress"
        Me.RadioButtonSQLExpress.Size = New System.Drawing.Size(89, 16)
        Me.RadioButtonSQLExpress.TabIndex = 14
        Me.RadioButtonSQLExpress.Text = "SQL EXPRESS"
        Me.RadioButtonSQLExpress.UseVisualStyleBackColor = False
        '
        'RadioButtonSQL2k
        '
        Me.RadioButtonSQL2k.AutoSize = True
        Me.RadioButtonSQL2k.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonSQL2k.Checked = True
        Me.RadioButtonSQL2k.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonSQL2k.Location = New System.Drawing.Point(48, 64)
        Me.RadioButtonSQL2k.Name = "RadioButtonSQL2k"
        Me.RadioButtonSQL2k.Size = New System.Drawing.Size(83, 16)
        Me.RadioButtonSQL2k.TabIndex = 13
        Me.RadioButtonSQL2k.TabStop = True
        Me.RadioButtonSQL2k.Text = "SQL Server"
        Me.RadioButtonSQL2k.UseVisualStyleBackColor = False
        '
        'MaskedTextBoxPassword
        '
        Me.MaskedTextBoxPassword.Location = New System.Drawing.Point(126, 207)
        Me.MaskedTextBoxPassword.Name = "MaskedTextBoxPassword"
        Me.MaskedTextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBoxPassword.Size = New System.Drawing.Size(222, 21)
        Me.MaskedTextBoxPassword.TabIndex = 10
        '
        'MaskedTextBoxUserName
        '
        Me.MaskedTextBoxUserName.Location = New System.Drawing.Point(126, 176)
        Me.MaskedTextBoxUserName.Name = "MaskedTextBoxUserName"
        Me.MaskedTextBoxUserName.Size = New System.Drawing.Size(222, 21)
        Me.MaskedTextBoxUserName.TabIndex = 9
        Me.MaskedTextBoxUserName.Text = "sa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(46, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "密码"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(46, 178)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "用户名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(48, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "数据库"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(48, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "服务器"
        '
        'ComboBoxDBname
        '
        Me.ComboBoxDBname.DropDownWidth = 220
        Me.ComboBoxDBname.FormattingEnabled = True
        Me.ComboBoxDBname.Items.AddRange(New Object() {"jalvitia", "|DataDirectory|\data\jalvitia.mdf"})
        Me.ComboBoxDBname.Location = New System.Drawing.Point(128, 126)
        Me.ComboBoxDBname.Name = "ComboBoxDBname"
        Me.ComboBoxDBname.Size = New System.Drawing.Size(220, 20)
        Me.ComboBoxDBname.TabIndex = 4
        Me.ComboBoxDBname.Text = "|DataDirectory|\data\jalvitia.mdf"
        '
        'ComboBoxServerName
        '
        Me.ComboBoxServerName.DisplayMember = "127.0.0.1"
        Me.ComboBoxServerName.FormattingEnabled = True
        Me.ComboBoxServerName.Items.AddRange(New Object() {"127.0.0.1", "server", ".", ".\sqlexpress", ".\sqlexpress,1433", "server\sqlexpress"})
        Me.ComboBoxServerName.Location = New System.Drawing.Point(128, 93)
        Me.ComboBoxServerName.Name = "ComboBoxServerName"
        Me.ComboBoxServerName.Size = New System.Drawing.Size(220, 20)
        Me.ComboBoxServerName.TabIndex = 3
        Me.ComboBoxServerName.Text = "."
        '
        'ToolStripStatusLabelNetwork
        '
        Me.ToolStripStatusLabelNetwork.AutoSize = True
        Me.ToolStripStatusLabelNetwork.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStripStatusLabelNetwork.Location = New System.Drawing.Point(10, 696)
        Me.ToolStripStatusLabelNetwork.Name = "ToolStripStatusLabelNetwork"
        Me.ToolStripStatusLabelNetwork.Size = New System.Drawing.Size(65, 12)
        Me.ToolStripStatusLabelNetwork.TabIndex = 24
        Me.ToolStripStatusLabelNetwork.Text = "SQL STATUS"
        '
        'TextBoxMsg
        '
        Me.TextBoxMsg.ForeColor = System.Drawing.Color.Red
        Me.TextBoxMsg.Location = New System.Drawing.Point(17, 20)
        Me.TextBoxMsg.Multiline = True
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        Me.TextBoxMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMsg.Size = New System.Drawing.Size(330, 272)
        Me.TextBoxMsg.TabIndex = 15
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(552, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(717, 638)
        Me.DataGridView1.TabIndex = 23
        '
        'ComboBoxTbName
        '
        Me.ComboBoxTbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxTbName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxTbName.DropDownWidth = 264
        Me.ComboBoxTbName.FormattingEnabled = True
        Me.ComboBoxTbName.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxTbName.Name = "ComboBoxTbName"
        Me.ComboBoxTbName.Size = New System.Drawing.Size(158, 651)
        Me.ComboBoxTbName.TabIndex = 62
        '
        'ButtonSQL
        '
        Me.ButtonSQL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSQL.Location = New System.Drawing.Point(552, 7)
        Me.ButtonSQL.Name = "ButtonSQL"
        Me.ButtonSQL.Size = New System.Drawing.Size(75, 30)
        Me.ButtonSQL.TabIndex = 64
        Me.ButtonSQL.Text = "读取"
        Me.ButtonSQL.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(633, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 30)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "复制"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonSQLStr)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMsg)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 370)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "操作"
        '
        'ButtonSQLStr
        '
        Me.ButtonSQLStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSQLStr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSQLStr.Location = New System.Drawing.Point(324, 298)
        Me.ButtonSQLStr.Name = "ButtonSQLStr"
        Me.ButtonSQLStr.Size = New System.Drawing.Size(32, 66)
        Me.ButtonSQLStr.TabIndex = 67
        Me.ButtonSQLStr.Text = "执行"
        Me.ButtonSQLStr.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(17, 298)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(303, 66)
        Me.TextBox1.TabIndex = 16
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百汇商品表1ToolStripMenuItem, Me.百汇商品表2ToolStripMenuItem, Me.长城商品表ToolStripMenuItem, Me.长城客户表ToolStripMenuItem, Me.国华商品表ToolStripMenuItem, Me.国华客户表ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(717, 9)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(662, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '百汇商品表1ToolStripMenuItem
        '
        Me.百汇商品表1ToolStripMenuItem.Name = "百汇商品表1ToolStripMenuItem"
        Me.百汇商品表1ToolStripMenuItem.Size = New System.Drawing.Size(99, 24)
        Me.百汇商品表1ToolStripMenuItem.Text = "百汇商品表1"
        '
        '百汇商品表2ToolStripMenuItem
        '
        Me.百汇商品表2ToolStripMenuItem.Name = "百汇商品表2ToolStripMenuItem"
        Me.百汇商品表2ToolStripMenuItem.Size = New System.Drawing.Size(99, 24)
        Me.百汇商品表2ToolStripMenuItem.Text = "百汇商品表2"
        '
        '长城商品表ToolStripMenuItem
        '
        Me.长城商品表ToolStripMenuItem.Name = "长城商品表ToolStripMenuItem"
        Me.长城商品表ToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.长城商品表ToolStripMenuItem.Text = "长城商品表"
        '
        '长城客户表ToolStripMenuItem
        '
        Me.长城客户表ToolStripMenuItem.Name = "长城客户表ToolStripMenuItem"
        Me.长城客户表ToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.长城客户表ToolStripMenuItem.Text = "长城客户表"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "jalvitia.mdf"
        Me.OpenFileDialog.Filter = "SQL DATO *.mdf|*.mdf|TODOS|*.*"
        Me.OpenFileDialog.InitialDirectory = "Data"
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'GroupBoxTable
        '
        Me.GroupBoxTable.Controls.Add(Me.ComboBoxTbName)
        Me.GroupBoxTable.Location = New System.Drawing.Point(382, 12)
        Me.GroupBoxTable.Name = "GroupBoxTable"
        Me.GroupBoxTable.Size = New System.Drawing.Size(164, 671)
        Me.GroupBoxTable.TabIndex = 67
        Me.GroupBoxTable.TabStop = False
        Me.GroupBoxTable.Text = "表"
        '
        '国华商品表ToolStripMenuItem
        '
        Me.国华商品表ToolStripMenuItem.Name = "国华商品表ToolStripMenuItem"
        Me.国华商品表ToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.国华商品表ToolStripMenuItem.Text = "国华商品表"
        '
        '国华客户表ToolStripMenuItem
        '
        Me.国华客户表ToolStripMenuItem.Name = "国华客户表ToolStripMenuItem"
        Me.国华客户表ToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.国华客户表ToolStripMenuItem.Text = "国华客户表"
        '
        'FormDbviewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 705)
        Me.Controls.Add(Me.GroupBoxTable)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonSQL)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBoxOption)
        Me.Controls.Add(Me.ToolStripStatusLabelNetwork)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormDbviewer"
        Me.Text = "数据库连接"
        Me.GroupBoxOption.ResumeLayout(False)
        Me.GroupBoxOption.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxTable.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxOption As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLoadDBname As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabelNetwork As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDefaultConnecting As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxMsg As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSQLExpress As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSQL2k As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBoxPassword As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxUserName As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDBname As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxServerName As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents TextBoxRemoteCon1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTableList As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBoxTbName As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSQL As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 百汇商品表1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百汇商品表2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 长城商品表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 长城客户表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSQLStr As System.Windows.Forms.Button
    Friend WithEvents ButtonAtthFileLocal As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBoxTable As System.Windows.Forms.GroupBox
    Friend WithEvents 国华商品表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国华客户表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
