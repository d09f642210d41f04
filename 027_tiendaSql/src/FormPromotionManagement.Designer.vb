Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPromotionManagement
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.会员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品类别折扣组设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣组ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣组规则ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.会员限量特价ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.时段促销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.搭赠促销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.推销员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.推销员设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.返点折扣组ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.规则ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售折扣规则ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft YaHei UI", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.会员ToolStripMenuItem, Me.商品ToolStripMenuItem, Me.推销员ToolStripMenuItem, Me.规则ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(494, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '会员ToolStripMenuItem
        '
        Me.会员ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.商品类别折扣组设置ToolStripMenuItem, Me.折扣组ToolStripMenuItem, Me.折扣组规则ToolStripMenuItem, Me.ToolStripSeparator1, Me.会员限量特价ToolStripMenuItem})
        Me.会员ToolStripMenuItem.Name = "会员ToolStripMenuItem"
        Me.会员ToolStripMenuItem.Size = New System.Drawing.Size(49, 23)
        Me.会员ToolStripMenuItem.Text = "客户"
        '
        '商品类别折扣组设置ToolStripMenuItem
        '
        Me.商品类别折扣组设置ToolStripMenuItem.Name = "商品类别折扣组设置ToolStripMenuItem"
        Me.商品类别折扣组设置ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.商品类别折扣组设置ToolStripMenuItem.Text = "商品类别折扣组设置"
        '
        '折扣组ToolStripMenuItem
        '
        Me.折扣组ToolStripMenuItem.Name = "折扣组ToolStripMenuItem"
        Me.折扣组ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.折扣组ToolStripMenuItem.Text = "折扣组"
        '
        '折扣组规则ToolStripMenuItem
        '
        Me.折扣组规则ToolStripMenuItem.Name = "折扣组规则ToolStripMenuItem"
        Me.折扣组规则ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.折扣组规则ToolStripMenuItem.Text = "折扣组规则"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(201, 6)
        '
        '会员限量特价ToolStripMenuItem
        '
        Me.会员限量特价ToolStripMenuItem.Name = "会员限量特价ToolStripMenuItem"
        Me.会员限量特价ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.会员限量特价ToolStripMenuItem.Text = "会员限量特价"
        '
        '商品ToolStripMenuItem
        '
        Me.商品ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.时段促销ToolStripMenuItem, Me.搭赠促销ToolStripMenuItem})
        Me.商品ToolStripMenuItem.Name = "商品ToolStripMenuItem"
        Me.商品ToolStripMenuItem.Size = New System.Drawing.Size(49, 23)
        Me.商品ToolStripMenuItem.Text = "商品"
        '
        '时段促销ToolStripMenuItem
        '
        Me.时段促销ToolStripMenuItem.Name = "时段促销ToolStripMenuItem"
        Me.时段促销ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.时段促销ToolStripMenuItem.Text = "时段促销"
        '
        '搭赠促销ToolStripMenuItem
        '
        Me.搭赠促销ToolStripMenuItem.Name = "搭赠促销ToolStripMenuItem"
        Me.搭赠促销ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.搭赠促销ToolStripMenuItem.Text = "搭赠促销"
        '
        '推销员ToolStripMenuItem
        '
        Me.推销员ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.推销员设置ToolStripMenuItem, Me.返点折扣组ToolStripMenuItem})
        Me.推销员ToolStripMenuItem.Name = "推销员ToolStripMenuItem"
        Me.推销员ToolStripMenuItem.Size = New System.Drawing.Size(63, 23)
        Me.推销员ToolStripMenuItem.Text = "推销员"
        '
        '推销员设置ToolStripMenuItem
        '
        Me.推销员设置ToolStripMenuItem.Name = "推销员设置ToolStripMenuItem"
        Me.推销员设置ToolStripMenuItem.Size = New System.Drawing.Size(155, 24)
        Me.推销员设置ToolStripMenuItem.Text = "推销员设置"
        '
        '返点折扣组ToolStripMenuItem
        '
        Me.返点折扣组ToolStripMenuItem.Name = "返点折扣组ToolStripMenuItem"
        Me.返点折扣组ToolStripMenuItem.Size = New System.Drawing.Size(155, 24)
        Me.返点折扣组ToolStripMenuItem.Text = "返点/折扣组"
        '
        '规则ToolStripMenuItem
        '
        Me.规则ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售折扣规则ToolStripMenuItem})
        Me.规则ToolStripMenuItem.Name = "规则ToolStripMenuItem"
        Me.规则ToolStripMenuItem.Size = New System.Drawing.Size(49, 23)
        Me.规则ToolStripMenuItem.Text = "规则"
        '
        '销售折扣规则ToolStripMenuItem
        '
        Me.销售折扣规则ToolStripMenuItem.Name = "销售折扣规则ToolStripMenuItem"
        Me.销售折扣规则ToolStripMenuItem.Size = New System.Drawing.Size(162, 24)
        Me.销售折扣规则ToolStripMenuItem.Text = "销售折扣规则"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 217)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(494, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(22, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 49)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "折扣组"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormPromotionManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 239)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormPromotionManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "折扣/促销管理"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents 会员ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣组ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣组规则ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 会员限量特价ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 时段促销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 搭赠促销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品类别折扣组设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 推销员ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 推销员设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 返点折扣组ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 规则ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 销售折扣规则ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
End Class
End Namespace
