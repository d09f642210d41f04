Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAppSqlite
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
        Me.MessageOrder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDownListSupplier = New System.Windows.Forms.ToolStripComboBox()
        Me.DropDownListType = New System.Windows.Forms.ToolStripComboBox()
        Me.uptypeExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgvCenter = New System.Windows.Forms.DataGridView()
        Me.dgvLeft = New System.Windows.Forms.DataGridView()
        Me.ListBoxError = New System.Windows.Forms.ListBox()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBoxDir = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.主表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.详单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "数据文件|*.db;*.db3|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开文件ToolStripMenuItem, Me.Button生成单据, Me.ExcelToolStripMenuItem, Me.MessageOrder1, Me.DropDownListSupplier, Me.DropDownListType, Me.uptypeExcel})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(951, 29)
        Me.MenuStrip1.TabIndex = 1115
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '打开文件ToolStripMenuItem
        '
        Me.打开文件ToolStripMenuItem.Name = "打开文件ToolStripMenuItem"
        Me.打开文件ToolStripMenuItem.Size = New System.Drawing.Size(68, 25)
        Me.打开文件ToolStripMenuItem.Text = "打开文件"
        '
        'Button生成单据
        '
        Me.Button生成单据.Enabled = False
        Me.Button生成单据.Name = "Button生成单据"
        Me.Button生成单据.Size = New System.Drawing.Size(44, 25)
        Me.Button生成单据.Text = "导入"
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
        Me.TabPage1.Controls.Add(Me.dgvCenter)
        Me.TabPage1.Controls.Add(Me.dgvLeft)
        Me.TabPage1.Controls.Add(Me.ListBoxError)
        Me.TabPage1.Controls.Add(Me.ListBoxLog)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(943, 551)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "数据"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvCenter
        '
        Me.dgvCenter.AllowUserToAddRows = False
        Me.dgvCenter.AllowUserToDeleteRows = False
        Me.dgvCenter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCenter.Location = New System.Drawing.Point(3, 159)
        Me.dgvCenter.MultiSelect = False
        Me.dgvCenter.Name = "dgvCenter"
        Me.dgvCenter.RowHeadersVisible = False
        Me.dgvCenter.RowTemplate.Height = 23
        Me.dgvCenter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCenter.Size = New System.Drawing.Size(635, 229)
        Me.dgvCenter.TabIndex = 1110
        '
        'dgvLeft
        '
        Me.dgvLeft.AllowUserToAddRows = False
        Me.dgvLeft.AllowUserToDeleteRows = False
        Me.dgvLeft.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLeft.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvLeft.Location = New System.Drawing.Point(3, 3)
        Me.dgvLeft.MultiSelect = False
        Me.dgvLeft.Name = "dgvLeft"
        Me.dgvLeft.RowHeadersVisible = False
        Me.dgvLeft.RowTemplate.Height = 23
        Me.dgvLeft.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLeft.Size = New System.Drawing.Size(635, 156)
        Me.dgvLeft.TabIndex = 1112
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
        Me.TabPage2.Controls.Add(Me.TextBoxDir)
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(943, 551)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBoxDir
        '
        Me.TextBoxDir.Location = New System.Drawing.Point(45, 20)
        Me.TextBoxDir.Name = "TextBoxDir"
        Me.TextBoxDir.Size = New System.Drawing.Size(774, 21)
        Me.TextBoxDir.TabIndex = 1108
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
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.主表ToolStripMenuItem, Me.详单ToolStripMenuItem})
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(61, 25)
        Me.ExcelToolStripMenuItem.Text = "转Excel"
        '
        '主表ToolStripMenuItem
        '
        Me.主表ToolStripMenuItem.Name = "主表ToolStripMenuItem"
        Me.主表ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.主表ToolStripMenuItem.Text = "主表"
        '
        '详单ToolStripMenuItem
        '
        Me.详单ToolStripMenuItem.Name = "详单ToolStripMenuItem"
        Me.详单ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.详单ToolStripMenuItem.Text = "详单"
        '
        'FormAppSqlite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 606)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormAppSqlite"
        Me.Text = "AppSqlite 接口"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgvCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialogIMG As OpenFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button生成单据 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageOrder1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DropDownListType As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents DropDownListSupplier As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents uptypeExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents dgvCenter As DataGridView
    Friend WithEvents ListBoxLog As ListBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TextBoxDir As TextBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents ListBoxError As ListBox
    Friend WithEvents dgvLeft As DataGridView
    Friend WithEvents ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 主表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 详单ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
