Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form客制化工具条
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn前一张 = New System.Windows.Forms.Button()
        Me.btn后一张 = New System.Windows.Forms.Button()
        Me.btn商品 = New System.Windows.Forms.Button()
        Me.btn客户 = New System.Windows.Forms.Button()
        Me.Label当前单号 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn后一张)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn前一张)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn商品)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn客户)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label当前单号)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(92, 495)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btn前一张
        '
        Me.btn前一张.Location = New System.Drawing.Point(3, 45)
        Me.btn前一张.Name = "btn前一张"
        Me.btn前一张.Size = New System.Drawing.Size(87, 36)
        Me.btn前一张.TabIndex = 0
        Me.btn前一张.Tag = "前一张"
        Me.btn前一张.Text = "<=="
        Me.btn前一张.UseVisualStyleBackColor = True
        '
        'btn后一张
        '
        Me.btn后一张.Location = New System.Drawing.Point(3, 3)
        Me.btn后一张.Name = "btn后一张"
        Me.btn后一张.Size = New System.Drawing.Size(87, 36)
        Me.btn后一张.TabIndex = 1
        Me.btn后一张.Tag = "后一张"
        Me.btn后一张.Text = "==>"
        Me.btn后一张.UseVisualStyleBackColor = True
        '
        'btn商品
        '
        Me.btn商品.Location = New System.Drawing.Point(3, 87)
        Me.btn商品.Name = "btn商品"
        Me.btn商品.Size = New System.Drawing.Size(87, 36)
        Me.btn商品.TabIndex = 2
        Me.btn商品.Tag = "打开商品"
        Me.btn商品.Text = "商品"
        Me.btn商品.UseVisualStyleBackColor = True
        '
        'btn客户
        '
        Me.btn客户.Location = New System.Drawing.Point(3, 129)
        Me.btn客户.Name = "btn客户"
        Me.btn客户.Size = New System.Drawing.Size(87, 36)
        Me.btn客户.TabIndex = 3
        Me.btn客户.Tag = "客户"
        Me.btn客户.Text = "客户"
        Me.btn客户.UseVisualStyleBackColor = True
        '
        'Label当前单号
        '
        Me.Label当前单号.Location = New System.Drawing.Point(3, 168)
        Me.Label当前单号.Name = "Label当前单号"
        Me.Label当前单号.Size = New System.Drawing.Size(87, 13)
        Me.Label当前单号.TabIndex = 4
        Me.Label当前单号.Text = "当前单号"
        Me.Label当前单号.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form客制化工具条
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(92, 495)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form客制化工具条"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "客制化工具条"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btn前一张 As Button
    Friend WithEvents btn后一张 As Button
    Friend WithEvents btn商品 As Button
    Friend WithEvents btn客户 As Button
    Friend WithEvents Label当前单号 As Label
End Class
End Namespace
