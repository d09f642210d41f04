Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelUser = New System.Windows.Forms.Label()
        Me.ComboBoxUser = New System.Windows.Forms.ComboBox()
        Me.LabelPW = New System.Windows.Forms.Label()
        Me.TextBoxPW = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelUser
        '
        Me.LabelUser.AutoSize = True
        Me.LabelUser.Location = New System.Drawing.Point(20, 23)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Text = "用户"
        '
        'ComboBoxUser
        '
        Me.ComboBoxUser.Location = New System.Drawing.Point(80, 20)
        Me.ComboBoxUser.Name = "ComboBoxUser"
        Me.ComboBoxUser.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxUser.TabIndex = 0
        '
        'LabelPW
        '
        Me.LabelPW.AutoSize = True
        Me.LabelPW.Location = New System.Drawing.Point(20, 56)
        Me.LabelPW.Name = "LabelPW"
        Me.LabelPW.Text = "密码"
        '
        'TextBoxPW
        '
        Me.TextBoxPW.Location = New System.Drawing.Point(80, 53)
        Me.TextBoxPW.Name = "TextBoxPW"
        Me.TextBoxPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPW.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxPW.TabIndex = 1
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(80, 88)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(95, 27)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "登录"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(185, 88)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(95, 27)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "退出"
        '
        'LabelMsg
        '
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Location = New System.Drawing.Point(20, 124)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(260, 36)
        '
        'FormLogin
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 170)
        Me.Controls.Add(Me.LabelUser)
        Me.Controls.Add(Me.ComboBoxUser)
        Me.Controls.Add(Me.LabelPW)
        Me.Controls.Add(Me.TextBoxPW)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.LabelMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "登录"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelUser As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUser As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPW As System.Windows.Forms.Label
    Friend WithEvents TextBoxPW As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LabelMsg As System.Windows.Forms.Label
End Class
End Namespace
