Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDistribute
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
        Me.分发ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分发中的单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全部入恶人单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.所有单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.选择ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全选ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.反选ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消选择ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.操作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合并生成出货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分发ToolStripMenuItem, Me.选择ToolStripMenuItem, Me.操作ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1119, 25)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '分发ToolStripMenuItem
        '
        Me.分发ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分发中的单据ToolStripMenuItem, Me.全部入恶人单据ToolStripMenuItem, Me.所有单据ToolStripMenuItem})
        Me.分发ToolStripMenuItem.Name = "分发ToolStripMenuItem"
        Me.分发ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.分发ToolStripMenuItem.Text = "分发"
        '
        '分发中的单据ToolStripMenuItem
        '
        Me.分发中的单据ToolStripMenuItem.Name = "分发中的单据ToolStripMenuItem"
        Me.分发中的单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.分发中的单据ToolStripMenuItem.Text = "分发中的单据"
        '
        '全部入恶人单据ToolStripMenuItem
        '
        Me.全部入恶人单据ToolStripMenuItem.Name = "全部入恶人单据ToolStripMenuItem"
        Me.全部入恶人单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.全部入恶人单据ToolStripMenuItem.Text = "全部确认单据"
        '
        '所有单据ToolStripMenuItem
        '
        Me.所有单据ToolStripMenuItem.Name = "所有单据ToolStripMenuItem"
        Me.所有单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.所有单据ToolStripMenuItem.Text = "所有单据"
        '
        '选择ToolStripMenuItem
        '
        Me.选择ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全选ToolStripMenuItem, Me.反选ToolStripMenuItem, Me.取消选择ToolStripMenuItem})
        Me.选择ToolStripMenuItem.Name = "选择ToolStripMenuItem"
        Me.选择ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.选择ToolStripMenuItem.Text = "选择"
        '
        '全选ToolStripMenuItem
        '
        Me.全选ToolStripMenuItem.Name = "全选ToolStripMenuItem"
        Me.全选ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.全选ToolStripMenuItem.Text = "全选"
        '
        '反选ToolStripMenuItem
        '
        Me.反选ToolStripMenuItem.Name = "反选ToolStripMenuItem"
        Me.反选ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.反选ToolStripMenuItem.Text = "反选"
        '
        '取消选择ToolStripMenuItem
        '
        Me.取消选择ToolStripMenuItem.Name = "取消选择ToolStripMenuItem"
        Me.取消选择ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.取消选择ToolStripMenuItem.Text = "取消选择"
        '
        '操作ToolStripMenuItem
        '
        Me.操作ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.合并生成出货单ToolStripMenuItem})
        Me.操作ToolStripMenuItem.Name = "操作ToolStripMenuItem"
        Me.操作ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.操作ToolStripMenuItem.Text = "操作"
        '
        '合并生成出货单ToolStripMenuItem
        '
        Me.合并生成出货单ToolStripMenuItem.Name = "合并生成出货单ToolStripMenuItem"
        Me.合并生成出货单ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.合并生成出货单ToolStripMenuItem.Text = "合并生成出货单"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(12, 28)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(226, 676)
        Me.CheckedListBox1.TabIndex = 24
        '
        'FormDistribute
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 718)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormDistribute"
        Me.Text = "分发中心"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 分发ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 分发中的单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 全部入恶人单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 所有单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents 选择ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 全选ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 反选ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取消选择ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 操作ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 合并生成出货单ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
