Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFXmain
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
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.GridView1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.打开文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button生成单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.全自动导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageOrder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDownListType = New System.Windows.Forms.ToolStripComboBox()
        Me.DropDownListSupplier = New System.Windows.Forms.ToolStripComboBox()
        Me.uptypeExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.修复win10更新导致部分excel不能正确导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListBoxError = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumExcelImportMethod = New System.Windows.Forms.NumericUpDown()
        Me.Button保存 = New System.Windows.Forms.Button()
        Me.CheckBox强制使用OLEDB12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox使用3列格式 = New System.Windows.Forms.CheckBox()
        Me.TextBoxFxDir = New System.Windows.Forms.TextBox()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumExcelImportMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(866, 20)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel2.TabIndex = 1107
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "路径"
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListBoxLog.FormattingEnabled = True
        Me.ListBoxLog.ItemHeight = 12
        Me.ListBoxLog.Location = New System.Drawing.Point(3, 388)
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.Size = New System.Drawing.Size(937, 160)
        Me.ListBoxLog.TabIndex = 1109
        '
        'GridView1
        '
        Me.GridView1.AllowUserToAddRows = False
        Me.GridView1.AllowUserToDeleteRows = False
        Me.GridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridView1.Location = New System.Drawing.Point(3, 3)
        Me.GridView1.MultiSelect = False
        Me.GridView1.Name = "GridView1"
        Me.GridView1.RowHeadersVisible = False
        Me.GridView1.RowTemplate.Height = 23
        Me.GridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridView1.Size = New System.Drawing.Size(937, 385)
        Me.GridView1.TabIndex = 1110
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "数据文件|*.xlsx;*.xls;*.csv;*.txt|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开文件ToolStripMenuItem, Me.Button生成单据, Me.全自动导入ToolStripMenuItem, Me.MessageOrder1, Me.DropDownListType, Me.DropDownListSupplier, Me.uptypeExcel, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(951, 29)
        Me.MenuStrip1.TabIndex = 1111
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '打开文件ToolStripMenuItem
        '
        Me.打开文件ToolStripMenuItem.Name = "打开文件ToolStripMenuItem"
        Me.打开文件ToolStripMenuItem.Size = New System.Drawing.Size(92, 25)
        Me.打开文件ToolStripMenuItem.Text = "打开订单文件"
        '
        'Button生成单据
        '
        Me.Button生成单据.Name = "Button生成单据"
        Me.Button生成单据.Size = New System.Drawing.Size(44, 25)
        Me.Button生成单据.Text = "导入"
        '
        '全自动导入ToolStripMenuItem
        '
        Me.全自动导入ToolStripMenuItem.Name = "全自动导入ToolStripMenuItem"
        Me.全自动导入ToolStripMenuItem.Size = New System.Drawing.Size(80, 25)
        Me.全自动导入ToolStripMenuItem.Text = "全自动导入"
        '
        'MessageOrder1
        '
        Me.MessageOrder1.ForeColor = System.Drawing.Color.Red
        Me.MessageOrder1.Name = "MessageOrder1"
        Me.MessageOrder1.Size = New System.Drawing.Size(44, 25)
        Me.MessageOrder1.Text = "信息"
        '
        'DropDownListType
        '
        Me.DropDownListType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DropDownListType.Items.AddRange(New Object() {"中讯商品表", "德国Amazon订单", "FX订单", "FX日报表", "博讯订单", "博讯商品表"})
        Me.DropDownListType.Name = "DropDownListType"
        Me.DropDownListType.Size = New System.Drawing.Size(121, 25)
        Me.DropDownListType.Text = My.MySettings.Default.ImportFilesDropDownListType
        '
        'DropDownListSupplier
        '
        Me.DropDownListSupplier.Items.AddRange(New Object() {"默认"})
        Me.DropDownListSupplier.Name = "DropDownListSupplier"
        Me.DropDownListSupplier.Size = New System.Drawing.Size(121, 25)
        '
        'uptypeExcel
        '
        Me.uptypeExcel.Name = "uptypeExcel"
        Me.uptypeExcel.Size = New System.Drawing.Size(42, 25)
        Me.uptypeExcel.Text = "info"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.修复win10更新导致部分excel不能正确导入ToolStripMenuItem})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(68, 25)
        Me.ToolStripMenuItem1.Text = "特别说明"
        '
        '修复win10更新导致部分excel不能正确导入ToolStripMenuItem
        '
        Me.修复win10更新导致部分excel不能正确导入ToolStripMenuItem.Name = "修复win10更新导致部分excel不能正确导入ToolStripMenuItem"
        Me.修复win10更新导致部分excel不能正确导入ToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.修复win10更新导致部分excel不能正确导入ToolStripMenuItem.Text = "修复win10更新导致部分excel不能正确导入"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 29)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(951, 577)
        Me.TabControl1.TabIndex = 1112
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ListBoxError)
        Me.TabPage1.Controls.Add(Me.GridView1)
        Me.TabPage1.Controls.Add(Me.ListBoxLog)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(943, 551)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "数据"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ListBoxError
        '
        Me.ListBoxError.Dock = System.Windows.Forms.DockStyle.Right
        Me.ListBoxError.ForeColor = System.Drawing.Color.Red
        Me.ListBoxError.FormattingEnabled = True
        Me.ListBoxError.ItemHeight = 12
        Me.ListBoxError.Location = New System.Drawing.Point(638, 3)
        Me.ListBoxError.Name = "ListBoxError"
        Me.ListBoxError.Size = New System.Drawing.Size(302, 385)
        Me.ListBoxError.TabIndex = 1112
        Me.ListBoxError.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.NumExcelImportMethod)
        Me.TabPage2.Controls.Add(Me.Button保存)
        Me.TabPage2.Controls.Add(Me.CheckBox强制使用OLEDB12)
        Me.TabPage2.Controls.Add(Me.CheckBox使用3列格式)
        Me.TabPage2.Controls.Add(Me.TextBoxFxDir)
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(943, 551)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(383, 12)
        Me.Label1.TabIndex = 1113
        Me.Label1.Text = "Excel导入方式: [0] (弃用)OLEDB, [1] (弃用)NPOI, [2] (弃用)EPPlus, [3] MagicodesIE"
        '
        'NumExcelImportMethod
        '
        Me.NumExcelImportMethod.Location = New System.Drawing.Point(41, 170)
        Me.NumExcelImportMethod.Name = "NumExcelImportMethod"
        Me.NumExcelImportMethod.Size = New System.Drawing.Size(67, 21)
        Me.NumExcelImportMethod.TabIndex = 1112
        '
        'Button保存
        '
        Me.Button保存.Location = New System.Drawing.Point(189, 85)
        Me.Button保存.Name = "Button保存"
        Me.Button保存.Size = New System.Drawing.Size(75, 23)
        Me.Button保存.TabIndex = 1111
        Me.Button保存.Text = "保存"
        Me.Button保存.UseVisualStyleBackColor = True
        '
        'CheckBox强制使用OLEDB12
        '
        Me.CheckBox强制使用OLEDB12.AutoSize = True
        Me.CheckBox强制使用OLEDB12.Location = New System.Drawing.Point(42, 107)
        Me.CheckBox强制使用OLEDB12.Name = "CheckBox强制使用OLEDB12"
        Me.CheckBox强制使用OLEDB12.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox强制使用OLEDB12.TabIndex = 1110
        Me.CheckBox强制使用OLEDB12.Text = "强制使用OLEDB.12"
        Me.CheckBox强制使用OLEDB12.UseVisualStyleBackColor = True
        '
        'CheckBox使用3列格式
        '
        Me.CheckBox使用3列格式.AutoSize = True
        Me.CheckBox使用3列格式.Location = New System.Drawing.Point(42, 85)
        Me.CheckBox使用3列格式.Name = "CheckBox使用3列格式"
        Me.CheckBox使用3列格式.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox使用3列格式.TabIndex = 1109
        Me.CheckBox使用3列格式.Text = "使用3列格式"
        Me.CheckBox使用3列格式.UseVisualStyleBackColor = True
        '
        'TextBoxFxDir
        '
        Me.TextBoxFxDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FxDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFxDir.Location = New System.Drawing.Point(28, 17)
        Me.TextBoxFxDir.Multiline = True
        Me.TextBoxFxDir.Name = "TextBoxFxDir"
        Me.TextBoxFxDir.Size = New System.Drawing.Size(820, 46)
        Me.TextBoxFxDir.TabIndex = 1108
        Me.TextBoxFxDir.Text = My.MySettings.Default.FxDir
        '
        'FormFXmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 606)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormFXmain"
        Me.Text = "FX接口"
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumExcelImportMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents ListBoxLog As ListBox
    Friend WithEvents GridView1 As DataGridView
    Friend WithEvents OpenFileDialogIMG As OpenFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MessageOrder1 As ToolStripMenuItem
    Friend WithEvents DropDownListType As ToolStripComboBox
    Friend WithEvents Button生成单据 As ToolStripMenuItem
    Friend WithEvents DropDownListSupplier As ToolStripComboBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TextBoxFxDir As TextBox
    Friend WithEvents uptypeExcel As ToolStripMenuItem
    Friend WithEvents 全自动导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListBoxError As ListBox
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 修复win10更新导致部分excel不能正确导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox强制使用OLEDB12 As CheckBox
    Friend WithEvents CheckBox使用3列格式 As CheckBox
    Friend WithEvents Button保存 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents NumExcelImportMethod As NumericUpDown
End Class
End Namespace
