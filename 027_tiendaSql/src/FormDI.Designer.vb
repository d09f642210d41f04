Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDI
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
        Me.dgv商品 = New System.Windows.Forms.DataGridView()
        Me.CheckBoxFilterStock = New System.Windows.Forms.CheckBox()
        Me.ButtonReload = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonMore = New System.Windows.Forms.Button()
        Me.textBox_Search = New System.Windows.Forms.TextBox()
        Me.Menu记录 = New System.Windows.Forms.Label()
        Me.CheckBoxProductEditor20 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.基本资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.千ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.万ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMore = New System.Windows.Forms.Button()
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv商品
        '
        Me.dgv商品.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv商品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv商品.Location = New System.Drawing.Point(26, 39)
        Me.dgv商品.Name = "dgv商品"
        Me.dgv商品.RowHeadersWidth = 23
        Me.dgv商品.RowTemplate.Height = 23
        Me.dgv商品.Size = New System.Drawing.Size(752, 336)
        Me.dgv商品.TabIndex = 0
        '
        'CheckBoxFilterStock
        '
        Me.CheckBoxFilterStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFilterStock.AutoSize = True
        Me.CheckBoxFilterStock.Location = New System.Drawing.Point(26, 423)
        Me.CheckBoxFilterStock.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxFilterStock.Name = "CheckBoxFilterStock"
        Me.CheckBoxFilterStock.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxFilterStock.TabIndex = 2
        Me.CheckBoxFilterStock.Text = "库存过滤"
        Me.CheckBoxFilterStock.UseVisualStyleBackColor = True
        '
        'ButtonReload
        '
        Me.ButtonReload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReload.Location = New System.Drawing.Point(529, 409)
        Me.ButtonReload.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReload.Name = "ButtonReload"
        Me.ButtonReload.Size = New System.Drawing.Size(67, 30)
        Me.ButtonReload.TabIndex = 5
        Me.ButtonReload.Text = "Reload"
        Me.ButtonReload.UseVisualStyleBackColor = True
        '
        'ButtonNext
        '
        Me.ButtonNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNext.Location = New System.Drawing.Point(608, 409)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(67, 30)
        Me.ButtonNext.TabIndex = 6
        Me.ButtonNext.Text = ">>"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'ButtonMore
        '
        Me.ButtonMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMore.Location = New System.Drawing.Point(687, 409)
        Me.ButtonMore.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.Size = New System.Drawing.Size(91, 30)
        Me.ButtonMore.TabIndex = 7
        Me.ButtonMore.Text = "Load More >>"
        Me.ButtonMore.UseVisualStyleBackColor = True
        '
        'textBox_Search
        '
        Me.textBox_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textBox_Search.Location = New System.Drawing.Point(135, 416)
        Me.textBox_Search.Name = "textBox_Search"
        Me.textBox_Search.Size = New System.Drawing.Size(369, 21)
        Me.textBox_Search.TabIndex = 8
        '
        'Menu记录
        '
        Me.Menu记录.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Menu记录.AutoSize = True
        Me.Menu记录.Location = New System.Drawing.Point(24, 378)
        Me.Menu记录.Name = "Menu记录"
        Me.Menu记录.Size = New System.Drawing.Size(29, 12)
        Me.Menu记录.TabIndex = 9
        Me.Menu记录.Text = "页码"
        '
        'CheckBoxProductEditor20
        '
        Me.CheckBoxProductEditor20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxProductEditor20.AutoSize = True
        Me.CheckBoxProductEditor20.Location = New System.Drawing.Point(670, 378)
        Me.CheckBoxProductEditor20.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxProductEditor20.Name = "CheckBoxProductEditor20"
        Me.CheckBoxProductEditor20.Size = New System.Drawing.Size(108, 16)
        Me.CheckBoxProductEditor20.TabIndex = 10
        Me.CheckBoxProductEditor20.Text = "新商品编辑界面"
        Me.CheckBoxProductEditor20.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.基本资料ToolStripMenuItem, Me.测试ToolStripMenuItem, Me.导出ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 25)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '基本资料ToolStripMenuItem
        '
        Me.基本资料ToolStripMenuItem.Name = "基本资料ToolStripMenuItem"
        Me.基本资料ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.基本资料ToolStripMenuItem.Text = "基本资料"
        '
        '测试ToolStripMenuItem
        '
        Me.测试ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百ToolStripMenuItem, Me.千ToolStripMenuItem, Me.万ToolStripMenuItem})
        Me.测试ToolStripMenuItem.Name = "测试ToolStripMenuItem"
        Me.测试ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.测试ToolStripMenuItem.Text = "测试"
        '
        '百ToolStripMenuItem
        '
        Me.百ToolStripMenuItem.Name = "百ToolStripMenuItem"
        Me.百ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.百ToolStripMenuItem.Tag = "100"
        Me.百ToolStripMenuItem.Text = "百"
        '
        '千ToolStripMenuItem
        '
        Me.千ToolStripMenuItem.Name = "千ToolStripMenuItem"
        Me.千ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.千ToolStripMenuItem.Tag = "1000"
        Me.千ToolStripMenuItem.Text = "千"
        '
        '万ToolStripMenuItem
        '
        Me.万ToolStripMenuItem.Name = "万ToolStripMenuItem"
        Me.万ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.万ToolStripMenuItem.Tag = "10000"
        Me.万ToolStripMenuItem.Text = "万"
        '
        'btnMore
        '
        Me.btnMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMore.Location = New System.Drawing.Point(718, 4)
        Me.btnMore.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMore.Name = "btnMore"
        Me.btnMore.Size = New System.Drawing.Size(82, 30)
        Me.btnMore.TabIndex = 25
        Me.btnMore.Text = "更多..."
        Me.btnMore.UseVisualStyleBackColor = True
        '
        '导出ToolStripMenuItem
        '
        Me.导出ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelToolStripMenuItem})
        Me.导出ToolStripMenuItem.Name = "导出ToolStripMenuItem"
        Me.导出ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.导出ToolStripMenuItem.Text = "导出"
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExcelToolStripMenuItem.Text = "Excel"
        '
        'FormDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnMore)
        Me.Controls.Add(Me.CheckBoxProductEditor20)
        Me.Controls.Add(Me.Menu记录)
        Me.Controls.Add(Me.textBox_Search)
        Me.Controls.Add(Me.ButtonMore)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonReload)
        Me.Controls.Add(Me.CheckBoxFilterStock)
        Me.Controls.Add(Me.dgv商品)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormDI"
        Me.Text = "FormDI"
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgv商品 As DataGridView
    Friend WithEvents CheckBoxFilterStock As CheckBox
    Friend WithEvents ButtonReload As Button
    Friend WithEvents ButtonNext As Button
    Friend WithEvents ButtonMore As Button
    Friend WithEvents textBox_Search As TextBox
    Friend WithEvents Menu记录 As Label
    Friend WithEvents CheckBoxProductEditor20 As CheckBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 基本资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 测试ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 百ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 千ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 万ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnMore As Button
    Friend WithEvents 导出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
