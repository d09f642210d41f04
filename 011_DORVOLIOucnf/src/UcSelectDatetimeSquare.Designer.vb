<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcSelectDatetimeSquare
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.DateTimePickerT1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePickerT2 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.CheckBoxAllDates = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'DateTimePickerT1
        '
        Me.DateTimePickerT1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerT1.Location = New System.Drawing.Point(179, 5)
        Me.DateTimePickerT1.Name = "DateTimePickerT1"
        Me.DateTimePickerT1.Size = New System.Drawing.Size(70, 21)
        Me.DateTimePickerT1.TabIndex = 58
        Me.DateTimePickerT1.Value = New Date(2011, 10, 6, 0, 0, 0, 0)
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(75, 30)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF_end.TabIndex = 51
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(75, 5)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "开始时间"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "结束时间"
        '
        'DateTimePickerT2
        '
        Me.DateTimePickerT2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerT2.Location = New System.Drawing.Point(179, 30)
        Me.DateTimePickerT2.Name = "DateTimePickerT2"
        Me.DateTimePickerT2.Size = New System.Drawing.Size(70, 21)
        Me.DateTimePickerT2.TabIndex = 59
        Me.DateTimePickerT2.Value = New Date(2011, 10, 6, 23, 59, 59, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(261, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "月份"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.DropDownWidth = 120
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Location = New System.Drawing.Point(296, 6)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(63, 20)
        Me.ComboBoxMes.TabIndex = 78
        '
        'CheckBoxAllDates
        '
        Me.CheckBoxAllDates.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxAllDates.Location = New System.Drawing.Point(255, 33)
        Me.CheckBoxAllDates.Name = "CheckBoxAllDates"
        Me.CheckBoxAllDates.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxAllDates.Size = New System.Drawing.Size(102, 17)
        Me.CheckBoxAllDates.TabIndex = 75
        Me.CheckBoxAllDates.Text = " 全部时间段 "
        Me.CheckBoxAllDates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxAllDates.UseVisualStyleBackColor = True
        '
        'UcSelectDatetimeSquare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DateTimePickerT1)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBoxAllDates)
        Me.Controls.Add(Me.DateTimePickerT2)
        Me.Name = "UcSelectDatetimeSquare"
        Me.Size = New System.Drawing.Size(366, 55)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateTimePickerT1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerT2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Public WithEvents CheckBoxAllDates As System.Windows.Forms.CheckBox

End Class
