Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWidgetSelectDatetime
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelAllDates = New System.Windows.Forms.Panel
        Me.DateTimePickerT1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePickerT2 = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxAllDates = New System.Windows.Forms.CheckBox
        Me.ButtonApply = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox
        Me.CheckBoxNoclose = New System.Windows.Forms.CheckBox
        Me.PanelAllDates.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelAllDates
        '
        Me.PanelAllDates.Controls.Add(Me.DateTimePickerT1)
        Me.PanelAllDates.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.PanelAllDates.Controls.Add(Me.DateTimePickerMonthF)
        Me.PanelAllDates.Controls.Add(Me.Label1)
        Me.PanelAllDates.Controls.Add(Me.Label2)
        Me.PanelAllDates.Controls.Add(Me.DateTimePickerT2)
        Me.PanelAllDates.Location = New System.Drawing.Point(142, 9)
        Me.PanelAllDates.Name = "PanelAllDates"
        Me.PanelAllDates.Size = New System.Drawing.Size(288, 55)
        Me.PanelAllDates.TabIndex = 70
        '
        'DateTimePickerT1
        '
        Me.DateTimePickerT1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerT1.Location = New System.Drawing.Point(181, 3)
        Me.DateTimePickerT1.Name = "DateTimePickerT1"
        Me.DateTimePickerT1.Size = New System.Drawing.Size(96, 21)
        Me.DateTimePickerT1.TabIndex = 58
        Me.DateTimePickerT1.Value = New Date(2011, 10, 6, 0, 0, 0, 0)
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(77, 30)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF_end.TabIndex = 51
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(77, 3)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "开始时间"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "结束时间"
        '
        'DateTimePickerT2
        '
        Me.DateTimePickerT2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerT2.Location = New System.Drawing.Point(181, 30)
        Me.DateTimePickerT2.Name = "DateTimePickerT2"
        Me.DateTimePickerT2.Size = New System.Drawing.Size(96, 21)
        Me.DateTimePickerT2.TabIndex = 59
        Me.DateTimePickerT2.Value = New Date(2011, 10, 6, 23, 59, 59, 0)
        '
        'CheckBoxAllDates
        '
        Me.CheckBoxAllDates.AutoSize = True
        Me.CheckBoxAllDates.Location = New System.Drawing.Point(436, 42)
        Me.CheckBoxAllDates.Name = "CheckBoxAllDates"
        Me.CheckBoxAllDates.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxAllDates.TabIndex = 69
        Me.CheckBoxAllDates.Text = "全部时间段"
        Me.CheckBoxAllDates.UseVisualStyleBackColor = True
        '
        'ButtonApply
        '
        Me.ButtonApply.Location = New System.Drawing.Point(549, 18)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(84, 30)
        Me.ButtonApply.TabIndex = 71
        Me.ButtonApply.Text = "应用"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(12, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "月份"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Items.AddRange(New Object() {"一月", "二月", "三月", "四月", "五月", "六月", "七月", "八月", "九月", "十月", "十一月", "十二月", "Todos", "Anual", "2007", "2008", "2009"})
        Me.ComboBoxMes.Location = New System.Drawing.Point(59, 14)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(64, 20)
        Me.ComboBoxMes.TabIndex = 72
        '
        'CheckBoxNoclose
        '
        Me.CheckBoxNoclose.AutoSize = True
        Me.CheckBoxNoclose.Location = New System.Drawing.Point(436, 15)
        Me.CheckBoxNoclose.Name = "CheckBoxNoclose"
        Me.CheckBoxNoclose.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxNoclose.TabIndex = 74
        Me.CheckBoxNoclose.Text = "保持显示"
        Me.CheckBoxNoclose.UseVisualStyleBackColor = True
        Me.CheckBoxNoclose.Visible = False
        '
        'FormWidgetSelectDatetime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 71)
        Me.Controls.Add(Me.CheckBoxNoclose)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.PanelAllDates)
        Me.Controls.Add(Me.CheckBoxAllDates)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormWidgetSelectDatetime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "选择时间段"
        Me.TopMost = True
        Me.PanelAllDates.ResumeLayout(False)
        Me.PanelAllDates.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelAllDates As System.Windows.Forms.Panel
    Friend WithEvents DateTimePickerT1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerT2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxAllDates As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxNoclose As System.Windows.Forms.CheckBox
End Class
End Namespace
