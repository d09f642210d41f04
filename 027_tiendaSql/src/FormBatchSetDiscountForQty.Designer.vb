Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBatchSetDiscountForQty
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
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.CheckBoxDiscountRatio = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label35
        '
        Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label35.Location = New System.Drawing.Point(40, 94)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(63, 12)
        Label35.TabIndex = 41
        Label35.Text = "(4)数量>"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label36.Location = New System.Drawing.Point(40, 66)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(63, 12)
        Label36.TabIndex = 40
        Label36.Text = "(3)数量>"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label37.Location = New System.Drawing.Point(40, 38)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(63, 12)
        Label37.TabIndex = 39
        Label37.Text = "(2)数量>"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label38.Location = New System.Drawing.Point(40, 206)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(63, 12)
        Label38.TabIndex = 38
        Label38.Text = "(8)数量>"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label39.Location = New System.Drawing.Point(40, 178)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(63, 12)
        Label39.TabIndex = 37
        Label39.Text = "(7)数量>"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label40.Location = New System.Drawing.Point(40, 150)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(63, 12)
        Label40.TabIndex = 36
        Label40.Text = "(6)数量>"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label41.Location = New System.Drawing.Point(40, 122)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(63, 12)
        Label41.TabIndex = 35
        Label41.Text = "(5)数量>"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(27, 282)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(117, 31)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(167, 282)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(115, 31)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.Text = "取消"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'CheckBoxDiscountRatio
        '
        Me.CheckBoxDiscountRatio.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxDiscountRatio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDiscountRatio.Location = New System.Drawing.Point(6, 0)
        Me.CheckBoxDiscountRatio.Name = "CheckBoxDiscountRatio"
        Me.CheckBoxDiscountRatio.Size = New System.Drawing.Size(202, 22)
        Me.CheckBoxDiscountRatio.TabIndex = 1067
        Me.CheckBoxDiscountRatio.Text = "量比折扣（数量>n,使用某价格）"
        Me.CheckBoxDiscountRatio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBoxDiscountRatio.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxDiscountRatio)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Label35)
        Me.GroupBox2.Controls.Add(Label36)
        Me.GroupBox2.Controls.Add(Label37)
        Me.GroupBox2.Controls.Add(Label38)
        Me.GroupBox2.Controls.Add(Label39)
        Me.GroupBox2.Controls.Add(Label40)
        Me.GroupBox2.Controls.Add(Label41)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 249)
        Me.GroupBox2.TabIndex = 1069
        Me.GroupBox2.TabStop = False
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown8.Location = New System.Drawing.Point(125, 201)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown8.TabIndex = 47
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown7.Location = New System.Drawing.Point(125, 173)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown7.TabIndex = 46
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown6.Location = New System.Drawing.Point(125, 145)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown6.TabIndex = 45
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown5.Location = New System.Drawing.Point(125, 117)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown5.TabIndex = 44
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown4.Location = New System.Drawing.Point(125, 89)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown4.TabIndex = 43
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown3.Location = New System.Drawing.Point(125, 61)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown3.TabIndex = 42
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown2.Location = New System.Drawing.Point(125, 33)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(94, 23)
        Me.NumericUpDown2.TabIndex = 19
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FormBatchSetDiscountForQty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(312, 329)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Name = "FormBatchSetDiscountForQty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "批量设置量比折扣"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents CheckBoxDiscountRatio As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
End Class
End Namespace
