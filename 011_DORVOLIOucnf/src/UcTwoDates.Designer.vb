<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcTwoDates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcTwoDates))
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerMonthF_end, "DateTimePickerMonthF_end")
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerMonthF, "DateTimePickerMonthF")
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.DropDownWidth = 120
        Me.ComboBoxMes.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxMes, "ComboBoxMes")
        Me.ComboBoxMes.Name = "ComboBoxMes"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'UcTwoDates
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Name = "UcTwoDates"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents DateTimePickerMonthF_end As DateTimePicker
    Public WithEvents DateTimePickerMonthF As DateTimePicker
    Public WithEvents ComboBoxMes As ComboBox
    Public WithEvents Label3 As Label
End Class
