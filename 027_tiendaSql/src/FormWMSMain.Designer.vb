Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWMSMain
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWMSMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.入库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.收货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.摆货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.移货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在库管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.移动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.盘点ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出库计划ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.处库指示表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.扫描出库物料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出库记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.确认出库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.扣减库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.入库ToolStripMenuItem, Me.在库管理ToolStripMenuItem, Me.出库ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(822, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '入库ToolStripMenuItem
        '
        Me.入库ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.收货ToolStripMenuItem, Me.摆货ToolStripMenuItem, Me.移货ToolStripMenuItem})
        Me.入库ToolStripMenuItem.Name = "入库ToolStripMenuItem"
        Me.入库ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.入库ToolStripMenuItem.Text = "入库"
        '
        '收货ToolStripMenuItem
        '
        Me.收货ToolStripMenuItem.Name = "收货ToolStripMenuItem"
        Me.收货ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.收货ToolStripMenuItem.Text = "收货"
        '
        '摆货ToolStripMenuItem
        '
        Me.摆货ToolStripMenuItem.Name = "摆货ToolStripMenuItem"
        Me.摆货ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.摆货ToolStripMenuItem.Text = "摆货"
        '
        '移货ToolStripMenuItem
        '
        Me.移货ToolStripMenuItem.Name = "移货ToolStripMenuItem"
        Me.移货ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.移货ToolStripMenuItem.Text = "移货"
        '
        '在库管理ToolStripMenuItem
        '
        Me.在库管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.移动ToolStripMenuItem, Me.盘点ToolStripMenuItem, Me.查询ToolStripMenuItem, Me.库位ToolStripMenuItem, Me.ToolStripSeparator1, Me.设置ToolStripMenuItem})
        Me.在库管理ToolStripMenuItem.Name = "在库管理ToolStripMenuItem"
        Me.在库管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.在库管理ToolStripMenuItem.Text = "在库管理"
        '
        '移动ToolStripMenuItem
        '
        Me.移动ToolStripMenuItem.Name = "移动ToolStripMenuItem"
        Me.移动ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.移动ToolStripMenuItem.Text = "移动"
        '
        '盘点ToolStripMenuItem
        '
        Me.盘点ToolStripMenuItem.Name = "盘点ToolStripMenuItem"
        Me.盘点ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.盘点ToolStripMenuItem.Text = "盘点"
        '
        '查询ToolStripMenuItem
        '
        Me.查询ToolStripMenuItem.Name = "查询ToolStripMenuItem"
        Me.查询ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.查询ToolStripMenuItem.Text = "查询"
        '
        '库位ToolStripMenuItem
        '
        Me.库位ToolStripMenuItem.Name = "库位ToolStripMenuItem"
        Me.库位ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.库位ToolStripMenuItem.Text = "库位"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(97, 6)
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        '出库ToolStripMenuItem
        '
        Me.出库ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.出库计划ToolStripMenuItem, Me.处库指示表ToolStripMenuItem, Me.扫描出库物料ToolStripMenuItem, Me.出库记录ToolStripMenuItem, Me.确认出库ToolStripMenuItem, Me.扣减库存ToolStripMenuItem})
        Me.出库ToolStripMenuItem.Name = "出库ToolStripMenuItem"
        Me.出库ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.出库ToolStripMenuItem.Text = "出库"
        '
        '出库计划ToolStripMenuItem
        '
        Me.出库计划ToolStripMenuItem.Name = "出库计划ToolStripMenuItem"
        Me.出库计划ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.出库计划ToolStripMenuItem.Text = "出库计划"
        '
        '处库指示表ToolStripMenuItem
        '
        Me.处库指示表ToolStripMenuItem.Name = "处库指示表ToolStripMenuItem"
        Me.处库指示表ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.处库指示表ToolStripMenuItem.Text = "处库指示表"
        '
        '扫描出库物料ToolStripMenuItem
        '
        Me.扫描出库物料ToolStripMenuItem.Name = "扫描出库物料ToolStripMenuItem"
        Me.扫描出库物料ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.扫描出库物料ToolStripMenuItem.Text = "扫描出库物料"
        '
        '出库记录ToolStripMenuItem
        '
        Me.出库记录ToolStripMenuItem.Name = "出库记录ToolStripMenuItem"
        Me.出库记录ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.出库记录ToolStripMenuItem.Text = "出库记录"
        '
        '确认出库ToolStripMenuItem
        '
        Me.确认出库ToolStripMenuItem.Name = "确认出库ToolStripMenuItem"
        Me.确认出库ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.确认出库ToolStripMenuItem.Text = "确认出库"
        '
        '扣减库存ToolStripMenuItem
        '
        Me.扣减库存ToolStripMenuItem.Name = "扣减库存ToolStripMenuItem"
        Me.扣减库存ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.扣减库存ToolStripMenuItem.Text = "扣减库存"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 37)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(792, 488)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'FormWMSMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 534)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormWMSMain"
        Me.Text = "库位管理系统(WMS)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents 入库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 出库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 在库管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 移动ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 盘点ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 库位ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 出库计划ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 处库指示表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 扫描出库物料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 出库记录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 确认出库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 扣减库存ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 收货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 摆货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 移货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 设置ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
