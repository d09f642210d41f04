Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSQLSelect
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
        Me.LabelSQL = New System.Windows.Forms.Label()
        Me.ComboBoxSQL = New System.Windows.Forms.ComboBox()
        Me.TextBoxConnectionString = New System.Windows.Forms.TextBox()
        Me.CheckBoxShowSqlSelect = New System.Windows.Forms.CheckBox()
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TextBoxMsg = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LabelSQL
        '
        Me.LabelSQL.AutoSize = True
        Me.LabelSQL.Location = New System.Drawing.Point(12, 15)
        Me.LabelSQL.Name = "LabelSQL"
        Me.LabelSQL.Text = "账套"
        '
        'ComboBoxSQL
        '
        Me.ComboBoxSQL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSQL.Location = New System.Drawing.Point(60, 12)
        Me.ComboBoxSQL.Name = "ComboBoxSQL"
        Me.ComboBoxSQL.Size = New System.Drawing.Size(400, 20)
        Me.ComboBoxSQL.TabIndex = 0
        '
        'TextBoxConnectionString
        '
        Me.TextBoxConnectionString.Location = New System.Drawing.Point(12, 42)
        Me.TextBoxConnectionString.Multiline = True
        Me.TextBoxConnectionString.Name = "TextBoxConnectionString"
        Me.TextBoxConnectionString.Size = New System.Drawing.Size(448, 60)
        Me.TextBoxConnectionString.TabIndex = 1
        '
        'CheckBoxShowSqlSelect
        '
        Me.CheckBoxShowSqlSelect.AutoSize = True
        Me.CheckBoxShowSqlSelect.Location = New System.Drawing.Point(12, 112)
        Me.CheckBoxShowSqlSelect.Name = "CheckBoxShowSqlSelect"
        Me.CheckBoxShowSqlSelect.TabIndex = 2
        Me.CheckBoxShowSqlSelect.Text = "启动时选择账套"
        '
        'ButtonTest
        '
        Me.ButtonTest.Location = New System.Drawing.Point(220, 108)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(75, 25)
        Me.ButtonTest.TabIndex = 3
        Me.ButtonTest.Text = "测试"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(303, 108)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "确定"
        '
        'ButtonExit
        '
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonExit.Location = New System.Drawing.Point(385, 108)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 25)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "退出"
        '
        'TextBoxMsg
        '
        Me.TextBoxMsg.Location = New System.Drawing.Point(12, 142)
        Me.TextBoxMsg.Multiline = True
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        Me.TextBoxMsg.Size = New System.Drawing.Size(448, 50)
        Me.TextBoxMsg.TabIndex = 6
        '
        'FormSQLSelect
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonExit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 204)
        Me.Controls.Add(Me.LabelSQL)
        Me.Controls.Add(Me.ComboBoxSQL)
        Me.Controls.Add(Me.TextBoxConnectionString)
        Me.Controls.Add(Me.CheckBoxShowSqlSelect)
        Me.Controls.Add(Me.ButtonTest)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.TextBoxMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FormSQLSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "选择数据库"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSQL As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSQL As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxShowSqlSelect As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TextBoxMsg As System.Windows.Forms.TextBox
End Class
End Namespace
