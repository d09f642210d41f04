Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusU8Main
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
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.打开文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button生成单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.全自动导入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageOrder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDownListSupplier = New System.Windows.Forms.ToolStripComboBox()
        Me.DropDownListType = New System.Windows.Forms.ToolStripComboBox()
        Me.uptypeExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListBoxError = New System.Windows.Forms.ListBox()
        Me.GridView1 = New System.Windows.Forms.DataGridView()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox重复单据 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "数据文件|*.xlsx;*.xls;*.csv;*.txt|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开文件ToolStripMenuItem, Me.Button生成单据, Me.全自动导入ToolStripMenuItem, Me.MessageOrder1, Me.DropDownListSupplier, Me.DropDownListType, Me.uptypeExcel})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(951, 29)
        Me.MenuStrip1.TabIndex = 1115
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
        'DropDownListSupplier
        '
        Me.DropDownListSupplier.Items.AddRange(New Object() {"默认"})
        Me.DropDownListSupplier.Name = "DropDownListSupplier"
        Me.DropDownListSupplier.Size = New System.Drawing.Size(121, 25)
        '
        'DropDownListType
        '
        Me.DropDownListType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DropDownListType.Items.AddRange(New Object() {"中讯商品表", "德国Amazon订单", "FX订单", "FX日报表", "博讯订单", "博讯商品表"})
        Me.DropDownListType.Name = "DropDownListType"
        Me.DropDownListType.Size = New System.Drawing.Size(121, 25)
        Me.DropDownListType.Text = My.MySettings.Default.ImportFilesDropDownListType
        '
        'uptypeExcel
        '
        Me.uptypeExcel.Name = "uptypeExcel"
        Me.uptypeExcel.Size = New System.Drawing.Size(42, 25)
        Me.uptypeExcel.Text = "info"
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
        Me.TabControl1.TabIndex = 1116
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
        Me.ListBoxError.TabIndex = 1111
        Me.ListBoxError.Visible = False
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
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(943, 551)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.OrderListShowBatchProc
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderListShowBatchProc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(45, 80)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox1.TabIndex = 1118
        Me.CheckBox1.Text = "单据列表显示批量结帐按钮"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "cus01Dir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(45, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(774, 21)
        Me.TextBox1.TabIndex = 1108
        Me.TextBox1.Text = My.MySettings.Default.cus01Dir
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
        'CheckBox重复单据
        '
        Me.CheckBox重复单据.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox重复单据.AutoSize = True
        Me.CheckBox重复单据.Checked = My.MySettings.Default.Cus01OrderIdUnique
        Me.CheckBox重复单据.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cus01OrderIdUnique", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox重复单据.Location = New System.Drawing.Point(819, 7)
        Me.CheckBox重复单据.Name = "CheckBox重复单据"
        Me.CheckBox重复单据.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox重复单据.TabIndex = 1117
        Me.CheckBox重复单据.Text = "禁止导入重复单据"
        Me.CheckBox重复单据.UseVisualStyleBackColor = True
        '
        'FormCus01Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 606)
        Me.Controls.Add(Me.CheckBox重复单据)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormCus01Main"
        Me.Text = "Cus01接口"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialogIMG As OpenFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button生成单据 As ToolStripMenuItem
    Friend WithEvents 全自动导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MessageOrder1 As ToolStripMenuItem
    Friend WithEvents DropDownListType As ToolStripComboBox
    Friend WithEvents DropDownListSupplier As ToolStripComboBox
    Friend WithEvents uptypeExcel As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GridView1 As DataGridView
    Friend WithEvents ListBoxLog As ListBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents CheckBox重复单据 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ListBoxError As ListBox
End Class
End Namespace
