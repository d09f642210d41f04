Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchaseOptionAtt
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
        Me.txtFind = New System.Windows.Forms.TextBox()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonSelectAll = New System.Windows.Forms.Button()
        Me.ButtonNegaSelectAll = New System.Windows.Forms.Button()
        Me.ButtonCancelSelectAll = New System.Windows.Forms.Button()
        Me.ButtonHideSelected = New System.Windows.Forms.Button()
        Me.ButtonHideUnSelected = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMoHu = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'txtFind
        '
        Me.txtFind.Location = New System.Drawing.Point(12, 13)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(179, 21)
        Me.txtFind.TabIndex = 227
        '
        'ButtonFind
        '
        Me.ButtonFind.Location = New System.Drawing.Point(197, 12)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFind.TabIndex = 228
        Me.ButtonFind.Text = "查找"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(278, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 229
        Me.Button1.Text = "查找下一个"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonSelectAll
        '
        Me.ButtonSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonSelectAll.Location = New System.Drawing.Point(12, 53)
        Me.ButtonSelectAll.Name = "ButtonSelectAll"
        Me.ButtonSelectAll.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelectAll.TabIndex = 235
        Me.ButtonSelectAll.Text = "全选"
        Me.ButtonSelectAll.UseVisualStyleBackColor = True
        '
        'ButtonNegaSelectAll
        '
        Me.ButtonNegaSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonNegaSelectAll.Location = New System.Drawing.Point(12, 82)
        Me.ButtonNegaSelectAll.Name = "ButtonNegaSelectAll"
        Me.ButtonNegaSelectAll.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNegaSelectAll.TabIndex = 236
        Me.ButtonNegaSelectAll.Text = "反选"
        Me.ButtonNegaSelectAll.UseVisualStyleBackColor = True
        '
        'ButtonCancelSelectAll
        '
        Me.ButtonCancelSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonCancelSelectAll.Location = New System.Drawing.Point(12, 111)
        Me.ButtonCancelSelectAll.Name = "ButtonCancelSelectAll"
        Me.ButtonCancelSelectAll.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancelSelectAll.TabIndex = 237
        Me.ButtonCancelSelectAll.Text = "取消选择"
        Me.ButtonCancelSelectAll.UseVisualStyleBackColor = True
        '
        'ButtonHideSelected
        '
        Me.ButtonHideSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonHideSelected.Location = New System.Drawing.Point(103, 53)
        Me.ButtonHideSelected.Name = "ButtonHideSelected"
        Me.ButtonHideSelected.Size = New System.Drawing.Size(88, 23)
        Me.ButtonHideSelected.TabIndex = 238
        Me.ButtonHideSelected.Text = "隐藏已选择的"
        Me.ButtonHideSelected.UseVisualStyleBackColor = True
        '
        'ButtonHideUnSelected
        '
        Me.ButtonHideUnSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonHideUnSelected.Location = New System.Drawing.Point(103, 82)
        Me.ButtonHideUnSelected.Name = "ButtonHideUnSelected"
        Me.ButtonHideUnSelected.Size = New System.Drawing.Size(88, 23)
        Me.ButtonHideUnSelected.TabIndex = 239
        Me.ButtonHideUnSelected.Text = "隐藏未选择的"
        Me.ButtonHideUnSelected.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(103, 110)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 23)
        Me.Button2.TabIndex = 240
        Me.Button2.Text = "取消隐藏"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.PucharseDianhuoOnlyQtqCorrctCheck
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PucharseDianhuoOnlyQtqCorrctCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(206, 57)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox1.TabIndex = 241
        Me.CheckBox1.Text = "点货数量正确才打勾"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxMoHu
        '
        Me.CheckBoxMoHu.AutoSize = True
        Me.CheckBoxMoHu.Location = New System.Drawing.Point(206, 82)
        Me.CheckBoxMoHu.Name = "CheckBoxMoHu"
        Me.CheckBoxMoHu.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxMoHu.TabIndex = 242
        Me.CheckBoxMoHu.Text = "模糊查询"
        Me.CheckBoxMoHu.UseVisualStyleBackColor = True
        Me.CheckBoxMoHu.Visible = False
        '
        'FormPurchaseOptionAtt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 145)
        Me.Controls.Add(Me.CheckBoxMoHu)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonHideUnSelected)
        Me.Controls.Add(Me.ButtonHideSelected)
        Me.Controls.Add(Me.ButtonCancelSelectAll)
        Me.Controls.Add(Me.ButtonNegaSelectAll)
        Me.Controls.Add(Me.ButtonSelectAll)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.txtFind)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FormPurchaseOptionAtt"
        Me.Opacity = 0.8R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "筛选"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFind As TextBox
    Friend WithEvents ButtonFind As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ButtonSelectAll As Button
    Friend WithEvents ButtonNegaSelectAll As Button
    Friend WithEvents ButtonCancelSelectAll As Button
    Friend WithEvents ButtonHideSelected As Button
    Friend WithEvents ButtonHideUnSelected As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBoxMoHu As CheckBox
End Class
End Namespace
