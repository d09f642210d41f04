Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCustomerSQLforPID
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox
        Me.ButtonClient = New System.Windows.Forms.Button
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(18, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "月份"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.DropDownHeight = 400
        Me.ComboBoxMes.DropDownWidth = 80
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.IntegralHeight = False
        Me.ComboBoxMes.Items.AddRange(New Object() {"一月", "二月", "三月", "四月", "五月", "六月", "七月", "八月", "九月", "十月", "十一月", "十二月", "全部", "年报表", "2007", "2008", "2009"})
        Me.ComboBoxMes.Location = New System.Drawing.Point(58, 18)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(64, 20)
        Me.ComboBoxMes.TabIndex = 74
        '
        'ButtonClient
        '
        Me.ButtonClient.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonClient.Location = New System.Drawing.Point(442, 12)
        Me.ButtonClient.Name = "ButtonClient"
        Me.ButtonClient.Size = New System.Drawing.Size(92, 30)
        Me.ButtonClient.TabIndex = 73
        Me.ButtonClient.Text = "按客户查询(&I)"
        Me.ButtonClient.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(251, 18)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(95, 21)
        Me.DateTimePickerMonthF_end.TabIndex = 72
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(137, 18)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF.TabIndex = 70
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(362, 12)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 30)
        Me.ButtonOrderMonthF.TabIndex = 71
        Me.ButtonOrderMonthF.Text = "查询(&Q)"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'FormCustomerSQLforPID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 437)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.ButtonClient)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Name = "FormCustomerSQLforPID"
        Me.Text = "FormCustomerSQLforPID"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonClient As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
End Class
End Namespace
