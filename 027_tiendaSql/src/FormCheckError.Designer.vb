Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCheckError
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgv商品 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.再次检查ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.备份商品表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初始化miniApp数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.menu修复年复位丢失的发票号 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.修复客户最后消费日期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgv客户 = New System.Windows.Forms.DataGridView()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.MenuStrip3.SuspendLayout()
        CType(Me.dgv客户, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 450)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgv商品)
        Me.TabPage1.Controls.Add(Me.MenuStrip1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(792, 424)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "商品"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgv商品
        '
        Me.dgv商品.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv商品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv商品.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv商品.Location = New System.Drawing.Point(3, 28)
        Me.dgv商品.Name = "dgv商品"
        Me.dgv商品.RowHeadersWidth = 23
        Me.dgv商品.RowTemplate.Height = 23
        Me.dgv商品.Size = New System.Drawing.Size(786, 393)
        Me.dgv商品.TabIndex = 11
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再次检查ToolStripMenuItem, Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem, Me.备份商品表ToolStripMenuItem, Me.初始化miniApp数据ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 25)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '再次检查ToolStripMenuItem
        '
        Me.再次检查ToolStripMenuItem.Name = "再次检查ToolStripMenuItem"
        Me.再次检查ToolStripMenuItem.Size = New System.Drawing.Size(104, 21)
        Me.再次检查ToolStripMenuItem.Text = "再次检查并修复"
        '
        '请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem
        '
        Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.Name = "请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem"
        Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.Size = New System.Drawing.Size(287, 21)
        Me.请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.Text = "点击打开商品列表,手动处理错误或者重复商品信息"
        '
        '备份商品表ToolStripMenuItem
        '
        Me.备份商品表ToolStripMenuItem.Name = "备份商品表ToolStripMenuItem"
        Me.备份商品表ToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
        Me.备份商品表ToolStripMenuItem.Text = "备份商品表"
        '
        '初始化miniApp数据ToolStripMenuItem
        '
        Me.初始化miniApp数据ToolStripMenuItem.Name = "初始化miniApp数据ToolStripMenuItem"
        Me.初始化miniApp数据ToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.初始化miniApp数据ToolStripMenuItem.Text = "初始化miniApp数据"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.MenuStrip2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(792, 424)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "单据"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu修复年复位丢失的发票号})
        Me.MenuStrip2.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(786, 25)
        Me.MenuStrip2.TabIndex = 13
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'menu修复年复位丢失的发票号
        '
        Me.menu修复年复位丢失的发票号.Name = "menu修复年复位丢失的发票号"
        Me.menu修复年复位丢失的发票号.Size = New System.Drawing.Size(220, 21)
        Me.menu修复年复位丢失的发票号.Text = "修复[因年发票复位功能]丢失的发票号"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.dgv客户)
        Me.TabPage3.Controls.Add(Me.MenuStrip3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(792, 424)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "客户"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'MenuStrip3
        '
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.修复客户最后消费日期ToolStripMenuItem})
        Me.MenuStrip3.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(786, 25)
        Me.MenuStrip3.TabIndex = 14
        Me.MenuStrip3.Text = "MenuStrip3"
        '
        '修复客户最后消费日期ToolStripMenuItem
        '
        Me.修复客户最后消费日期ToolStripMenuItem.Name = "修复客户最后消费日期ToolStripMenuItem"
        Me.修复客户最后消费日期ToolStripMenuItem.Size = New System.Drawing.Size(124, 21)
        Me.修复客户最后消费日期ToolStripMenuItem.Text = "修复[最后消费日期]"
        '
        'dgv客户
        '
        Me.dgv客户.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv客户.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv客户.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv客户.Location = New System.Drawing.Point(3, 28)
        Me.dgv客户.Name = "dgv客户"
        Me.dgv客户.RowHeadersWidth = 23
        Me.dgv客户.RowTemplate.Height = 23
        Me.dgv客户.Size = New System.Drawing.Size(786, 393)
        Me.dgv客户.TabIndex = 15
        '
        'FormCheckError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TabControl1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormCheckError"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "系统健康检查"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        CType(Me.dgv客户, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents dgv商品 As DataGridView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 再次检查ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 备份商品表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip2 As MenuStrip
    Friend WithEvents menu修复年复位丢失的发票号 As ToolStripMenuItem
    Friend WithEvents 初始化miniApp数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents MenuStrip3 As MenuStrip
    Friend WithEvents 修复客户最后消费日期ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents dgv客户 As DataGridView
End Class
End Namespace
