Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormConfigNew
    Inherits System.Windows.Forms.Form

    'Form 覆写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button应用 = New System.Windows.Forms.Button()
        Me.CheckBox禁用进程本机例外 = New System.Windows.Forms.CheckBox()
        Me.新调试窗口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.双向绑定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预览功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Button应用)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox禁用进程本机例外)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(423, 401)
        Me.FlowLayoutPanel1.TabIndex = 26
        '
        'Button应用
        '
        Me.Button应用.Location = New System.Drawing.Point(3, 3)
        Me.Button应用.Name = "Button应用"
        Me.Button应用.Size = New System.Drawing.Size(99, 30)
        Me.Button应用.TabIndex = 19
        Me.Button应用.Text = "应用"
        Me.Button应用.UseVisualStyleBackColor = True
        '
        'CheckBox禁用进程本机例外
        '
        Me.CheckBox禁用进程本机例外.AutoSize = True
        Me.CheckBox禁用进程本机例外.Location = New System.Drawing.Point(3, 39)
        Me.CheckBox禁用进程本机例外.Name = "CheckBox禁用进程本机例外"
        Me.CheckBox禁用进程本机例外.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox禁用进程本机例外.TabIndex = 35
        Me.CheckBox禁用进程本机例外.Text = "禁用进程本机例外"
        Me.CheckBox禁用进程本机例外.UseVisualStyleBackColor = True
        '
        '新调试窗口ToolStripMenuItem
        '
        Me.新调试窗口ToolStripMenuItem.Name = "新调试窗口ToolStripMenuItem"
        Me.新调试窗口ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.新调试窗口ToolStripMenuItem.Text = "新调试窗口"
        '
        '双向绑定ToolStripMenuItem
        '
        Me.双向绑定ToolStripMenuItem.Name = "双向绑定ToolStripMenuItem"
        Me.双向绑定ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.双向绑定ToolStripMenuItem.Text = "双向绑定"
        '
        '预览功能ToolStripMenuItem
        '
        Me.预览功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.双向绑定ToolStripMenuItem, Me.新调试窗口ToolStripMenuItem})
        Me.预览功能ToolStripMenuItem.Name = "预览功能ToolStripMenuItem"
        Me.预览功能ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.预览功能ToolStripMenuItem.Text = "预览功能"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.预览功能ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 26)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 401)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(423, 22)
        Me.StatusStrip1.TabIndex = 25
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel1.Text = "信息"
        '
        'FormConfigNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 423)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FormConfigNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Button应用 As Button
    Friend WithEvents CheckBox禁用进程本机例外 As CheckBox
    Friend WithEvents 新调试窗口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 双向绑定ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 预览功能ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
End Namespace
