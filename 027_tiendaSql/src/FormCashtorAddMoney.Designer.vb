Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCashtorAddMoney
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
        Me.TextBox加钱 = New System.Windows.Forms.TextBox()
        Me.Button加钱取消 = New System.Windows.Forms.Button()
        Me.Button加钱结束 = New System.Windows.Forms.Button()
        Me.Button加钱启动 = New System.Windows.Forms.Button()
        Me.Label加钱 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SuspendLayout()
        'TextBox加钱
        Me.TextBox加钱.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox加钱.Location = New System.Drawing.Point(64, 96)
        Me.TextBox加钱.Name = "TextBox加钱"
        Me.TextBox加钱.Size = New System.Drawing.Size(220, 30)
        Me.TextBox加钱.TabIndex = 6
        'Button加钱取消
        Me.Button加钱取消.Location = New System.Drawing.Point(64, 165)
        Me.Button加钱取消.Name = "Button加钱取消"
        Me.Button加钱取消.Size = New System.Drawing.Size(220, 23)
        Me.Button加钱取消.TabIndex = 2
        Me.Button加钱取消.Tag = "2"
        Me.Button加钱取消.Text = "取消"
        Me.Button加钱取消.UseVisualStyleBackColor = True
        'Button加钱结束
        Me.Button加钱结束.Location = New System.Drawing.Point(64, 135)
        Me.Button加钱结束.Name = "Button加钱结束"
        Me.Button加钱结束.Size = New System.Drawing.Size(220, 23)
        Me.Button加钱结束.TabIndex = 1
        Me.Button加钱结束.Tag = "1"
        Me.Button加钱结束.Text = "确认"
        Me.Button加钱结束.UseVisualStyleBackColor = True
        'Button加钱启动
        Me.Button加钱启动.Location = New System.Drawing.Point(64, 104)
        Me.Button加钱启动.Name = "Button加钱启动"
        Me.Button加钱启动.Size = New System.Drawing.Size(220, 23)
        Me.Button加钱启动.TabIndex = 0
        Me.Button加钱启动.Tag = "0"
        Me.Button加钱启动.Text = "Añadir cambio"
        Me.Button加钱启动.UseVisualStyleBackColor = True
        'Label加钱
        Me.Label加钱.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label加钱.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label加钱.Location = New System.Drawing.Point(19, 36)
        Me.Label加钱.Name = "Label加钱"
        Me.Label加钱.Size = New System.Drawing.Size(312, 61)
        Me.Label加钱.TabIndex = 3
        Me.Label加钱.Text = "信息"
        Me.Label加钱.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'MenuStrip1
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(343, 24)
        Me.MenuStrip1.TabIndex = 49
        Me.MenuStrip1.Text = "MenuStrip1"
        'FormCashtorAddMoney
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 203)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox加钱)
        Me.Controls.Add(Me.Button加钱取消)
        Me.Controls.Add(Me.Button加钱结束)
        Me.Controls.Add(Me.Label加钱)
        Me.Controls.Add(Me.Button加钱启动)
        Me.Name = "FormCashtorAddMoney"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Añadir cambio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox加钱 As TextBox
    Friend WithEvents Button加钱取消 As Button
    Friend WithEvents Button加钱结束 As Button
    Friend WithEvents Button加钱启动 As Button
    Friend WithEvents Label加钱 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
End Class
End Namespace
