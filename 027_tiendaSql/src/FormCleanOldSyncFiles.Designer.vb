Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCleanOldSyncFiles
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
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxCleanName = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1Status = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(467, 251)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(23, 12)
        Me.LinkLabel10.TabIndex = 19
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "NEW"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(80, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "名称"
        '
        'TextBoxCleanName
        '
        Me.TextBoxCleanName.Location = New System.Drawing.Point(126, 24)
        Me.TextBoxCleanName.Name = "TextBoxCleanName"
        Me.TextBoxCleanName.Size = New System.Drawing.Size(167, 21)
        Me.TextBoxCleanName.TabIndex = 17
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(82, 276)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(408, 254)
        Me.RichTextBox1.TabIndex = 16
        Me.RichTextBox1.Text = ""
        '
        'Label1Status
        '
        Me.Label1Status.AutoSize = True
        Me.Label1Status.Location = New System.Drawing.Point(80, 251)
        Me.Label1Status.Name = "Label1Status"
        Me.Label1Status.Size = New System.Drawing.Size(29, 12)
        Me.Label1Status.TabIndex = 15
        Me.Label1Status.Text = "状态"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(82, 218)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(408, 23)
        Me.ProgressBar2.TabIndex = 14
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(82, 62)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(408, 150)
        Me.ComboBox3.TabIndex = 13
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(299, 26)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "本地验证"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(387, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(103, 30)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "清理"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(500, 85)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1.TabIndex = 1104
        Me.CheckBox1.Text = "执行删除"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FormCleanOldSyncFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 549)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxCleanName)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label1Status)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.Button6)
        Me.Name = "FormCleanOldSyncFiles"
        Me.Text = "清理旧文件"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxCleanName As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label1Status As Label
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Button6 As Button
    Friend WithEvents CheckBox1 As CheckBox
End Class
End Namespace
