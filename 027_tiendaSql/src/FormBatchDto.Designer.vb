Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBatchDto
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
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DtoExipDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerDtoStartDate = New System.Windows.Forms.DateTimePicker()
        Me.NumericUpDownDto = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxDtoStartDate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDtoExipDate = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Dim DtoExipDateLabel As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        DtoExipDateLabel = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDownDto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtoExipDateLabel
        '
        DtoExipDateLabel.AutoSize = True
        DtoExipDateLabel.Font = New System.Drawing.Font("宋体", 11.0!)
        DtoExipDateLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        DtoExipDateLabel.Location = New System.Drawing.Point(62, 118)
        DtoExipDateLabel.Name = "DtoExipDateLabel"
        DtoExipDateLabel.Size = New System.Drawing.Size(75, 15)
        DtoExipDateLabel.TabIndex = 82
        DtoExipDateLabel.Text = "折扣过期:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("宋体", 11.0!)
        Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label26.Location = New System.Drawing.Point(62, 82)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(75, 15)
        Label26.TabIndex = 84
        Label26.Text = "折扣开始:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("宋体", 11.0!)
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(62, 42)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(45, 15)
        Label1.TabIndex = 86
        Label1.Text = "折扣:"
        '
        'ButtonOK
        '
        Me.ButtonOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOK.Location = New System.Drawing.Point(83, 194)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 35)
        Me.ButtonOK.TabIndex = 28
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(252, 194)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 35)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "取消"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DtoExipDateDateTimePicker
        '
        Me.DtoExipDateDateTimePicker.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.DtoExipDateDateTimePicker.Location = New System.Drawing.Point(157, 114)
        Me.DtoExipDateDateTimePicker.Name = "DtoExipDateDateTimePicker"
        Me.DtoExipDateDateTimePicker.Size = New System.Drawing.Size(133, 24)
        Me.DtoExipDateDateTimePicker.TabIndex = 83
        '
        'DateTimePickerDtoStartDate
        '
        Me.DateTimePickerDtoStartDate.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.DateTimePickerDtoStartDate.Location = New System.Drawing.Point(157, 78)
        Me.DateTimePickerDtoStartDate.Name = "DateTimePickerDtoStartDate"
        Me.DateTimePickerDtoStartDate.Size = New System.Drawing.Size(133, 24)
        Me.DateTimePickerDtoStartDate.TabIndex = 85
        '
        'NumericUpDownDto
        '
        Me.NumericUpDownDto.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.NumericUpDownDto.Location = New System.Drawing.Point(157, 40)
        Me.NumericUpDownDto.Name = "NumericUpDownDto"
        Me.NumericUpDownDto.Size = New System.Drawing.Size(63, 24)
        Me.NumericUpDownDto.TabIndex = 87
        '
        'CheckBoxDtoStartDate
        '
        Me.CheckBoxDtoStartDate.AutoSize = True
        Me.CheckBoxDtoStartDate.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxDtoStartDate.Location = New System.Drawing.Point(305, 81)
        Me.CheckBoxDtoStartDate.Name = "CheckBoxDtoStartDate"
        Me.CheckBoxDtoStartDate.Size = New System.Drawing.Size(56, 19)
        Me.CheckBoxDtoStartDate.TabIndex = 88
        Me.CheckBoxDtoStartDate.Text = "启用"
        Me.CheckBoxDtoStartDate.UseVisualStyleBackColor = True
        '
        'CheckBoxDtoExipDate
        '
        Me.CheckBoxDtoExipDate.AutoSize = True
        Me.CheckBoxDtoExipDate.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxDtoExipDate.Location = New System.Drawing.Point(305, 117)
        Me.CheckBoxDtoExipDate.Name = "CheckBoxDtoExipDate"
        Me.CheckBoxDtoExipDate.Size = New System.Drawing.Size(56, 19)
        Me.CheckBoxDtoExipDate.TabIndex = 89
        Me.CheckBoxDtoExipDate.Text = "启用"
        Me.CheckBoxDtoExipDate.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label2.Location = New System.Drawing.Point(249, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "(0-100)"
        '
        'FormBatchDto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 251)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBoxDtoExipDate)
        Me.Controls.Add(Me.CheckBoxDtoStartDate)
        Me.Controls.Add(Me.NumericUpDownDto)
        Me.Controls.Add(Label1)
        Me.Controls.Add(DtoExipDateLabel)
        Me.Controls.Add(Me.DtoExipDateDateTimePicker)
        Me.Controls.Add(Me.DateTimePickerDtoStartDate)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonOK)
        Me.Name = "FormBatchDto"
        Me.Text = "批量设置折扣"
        CType(Me.NumericUpDownDto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonOK As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents DtoExipDateDateTimePicker As DateTimePicker
    Friend WithEvents DateTimePickerDtoStartDate As DateTimePicker
    Friend WithEvents NumericUpDownDto As NumericUpDown
    Friend WithEvents CheckBoxDtoStartDate As CheckBox
    Friend WithEvents CheckBoxDtoExipDate As CheckBox
    Friend WithEvents Label2 As Label
End Class
End Namespace
