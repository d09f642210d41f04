Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersDiscuntRule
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
        Me.CheckBoxDtoDto2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox启用折上折II = New System.Windows.Forms.CheckBox()
        Me.CheckBox星号商品也能打折 = New System.Windows.Forms.CheckBox()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBoxDtoDto2
        '
        Me.CheckBoxDtoDto2.AutoSize = True
        Me.CheckBoxDtoDto2.Checked = My.MySettings.Default.OrdersDtoDto2
        Me.CheckBoxDtoDto2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDtoDto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDtoDto2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDtoDto2.Location = New System.Drawing.Point(52, 76)
        Me.CheckBoxDtoDto2.Name = "CheckBoxDtoDto2"
        Me.CheckBoxDtoDto2.Size = New System.Drawing.Size(186, 16)
        Me.CheckBoxDtoDto2.TabIndex = 1060
        Me.CheckBoxDtoDto2.Text = "启用整单折上折(需要号码888)"
        Me.CheckBoxDtoDto2.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Checked = My.MySettings.Default.OrdersDtoDto
        Me.CheckBox75.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDtoDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox75.Location = New System.Drawing.Point(52, 42)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(282, 16)
        Me.CheckBox75.TabIndex = 1059
        Me.CheckBox75.Text = "启用折扣叠加（可选A相加 B相乘 C取最大折扣）"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox1.Checked = My.MySettings.Default.OrdersForceCusDto
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersForceCusDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(52, 110)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(288, 16)
        Me.CheckBox1.TabIndex = 1061
        Me.CheckBox1.Text = "启用切换客户强制使用客户的预设折扣或折扣组。"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(132, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 12)
        Me.Label1.TabIndex = 1062
        Me.Label1.Text = "非店长权限折扣上限。0=不启用"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrdersDtoLimit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(52, 144)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(65, 21)
        Me.NumericUpDown1.TabIndex = 1063
        Me.NumericUpDown1.Value = My.MySettings.Default.OrdersDtoLimit
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = My.MySettings.Default.OrdersDtoDto3
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDtoDto3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(52, 191)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox2.TabIndex = 1064
        Me.CheckBox2.Text = "启用折上折，折扣小数"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = My.MySettings.Default.OrdersEmpDtoForce
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersEmpDtoForce", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(52, 224)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(228, 16)
        Me.CheckBox3.TabIndex = 1065
        Me.CheckBox3.Text = "启用强制推销员折扣(不附加商品折扣)"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox启用折上折II
        '
        Me.CheckBox启用折上折II.AutoSize = True
        Me.CheckBox启用折上折II.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox启用折上折II.Location = New System.Drawing.Point(52, 260)
        Me.CheckBox启用折上折II.Name = "CheckBox启用折上折II"
        Me.CheckBox启用折上折II.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox启用折上折II.TabIndex = 1066
        Me.CheckBox启用折上折II.Text = "启用折上折II"
        Me.CheckBox启用折上折II.UseVisualStyleBackColor = True
        '
        'CheckBox星号商品也能打折
        '
        Me.CheckBox星号商品也能打折.AutoSize = True
        Me.CheckBox星号商品也能打折.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox星号商品也能打折.Location = New System.Drawing.Point(209, 260)
        Me.CheckBox星号商品也能打折.Name = "CheckBox星号商品也能打折"
        Me.CheckBox星号商品也能打折.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox星号商品也能打折.TabIndex = 1067
        Me.CheckBox星号商品也能打折.Text = "星号商品也能打折"
        Me.CheckBox星号商品也能打折.UseVisualStyleBackColor = True
        '
        'FormOrdersDiscuntRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 340)
        Me.Controls.Add(Me.CheckBox星号商品也能打折)
        Me.Controls.Add(Me.CheckBox启用折上折II)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBoxDtoDto2)
        Me.Controls.Add(Me.CheckBox75)
        Me.Name = "FormOrdersDiscuntRule"
        Me.Text = "销售折扣规则"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxDtoDto2 As CheckBox
    Friend WithEvents CheckBox75 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox启用折上折II As CheckBox
    Friend WithEvents CheckBox星号商品也能打折 As CheckBox
End Class
End Namespace
