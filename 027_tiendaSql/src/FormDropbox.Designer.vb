Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDropbox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button缓存路径 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label进度 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button更新缓存 = New System.Windows.Forms.Button()
        Me.LinkLabel复制路径 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel复制商品图片路径 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Button缓存路径
        '
        Me.Button缓存路径.Location = New System.Drawing.Point(508, 30)
        Me.Button缓存路径.Name = "Button缓存路径"
        Me.Button缓存路径.Size = New System.Drawing.Size(89, 24)
        Me.Button缓存路径.TabIndex = 0
        Me.Button缓存路径.Text = "缓存路径"
        Me.Button缓存路径.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(61, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(426, 21)
        Me.TextBox1.TabIndex = 1
        '
        'Label进度
        '
        Me.Label进度.AutoSize = True
        Me.Label进度.Location = New System.Drawing.Point(59, 151)
        Me.Label进度.Name = "Label进度"
        Me.Label进度.Size = New System.Drawing.Size(41, 12)
        Me.Label进度.TabIndex = 2
        Me.Label进度.Text = "Label1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(61, 109)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(426, 27)
        Me.ProgressBar1.TabIndex = 3
        '
        'Button更新缓存
        '
        Me.Button更新缓存.Location = New System.Drawing.Point(508, 109)
        Me.Button更新缓存.Name = "Button更新缓存"
        Me.Button更新缓存.Size = New System.Drawing.Size(89, 24)
        Me.Button更新缓存.TabIndex = 4
        Me.Button更新缓存.Text = "更新缓存"
        Me.Button更新缓存.UseVisualStyleBackColor = True
        '
        'LinkLabel复制路径
        '
        Me.LinkLabel复制路径.AutoSize = True
        Me.LinkLabel复制路径.Location = New System.Drawing.Point(68, 67)
        Me.LinkLabel复制路径.Name = "LinkLabel复制路径"
        Me.LinkLabel复制路径.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel复制路径.TabIndex = 5
        Me.LinkLabel复制路径.TabStop = True
        Me.LinkLabel复制路径.Text = "复制路径"
        '
        'LinkLabel复制商品图片路径
        '
        Me.LinkLabel复制商品图片路径.AutoSize = True
        Me.LinkLabel复制商品图片路径.Location = New System.Drawing.Point(178, 67)
        Me.LinkLabel复制商品图片路径.Name = "LinkLabel复制商品图片路径"
        Me.LinkLabel复制商品图片路径.Size = New System.Drawing.Size(101, 12)
        Me.LinkLabel复制商品图片路径.TabIndex = 6
        Me.LinkLabel复制商品图片路径.TabStop = True
        Me.LinkLabel复制商品图片路径.Text = "复制商品图片路径"
        '
        'FormDropbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 213)
        Me.Controls.Add(Me.LinkLabel复制商品图片路径)
        Me.Controls.Add(Me.LinkLabel复制路径)
        Me.Controls.Add(Me.Button更新缓存)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label进度)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button缓存路径)
        Me.Name = "FormDropbox"
        Me.Text = "图片缓存"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button缓存路径 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label进度 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Button更新缓存 As Button
    Friend WithEvents LinkLabel复制路径 As LinkLabel
    Friend WithEvents LinkLabel复制商品图片路径 As LinkLabel
End Class
End Namespace
