Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBatchPay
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
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.RadioButtonCash = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNopay = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonBank = New System.Windows.Forms.RadioButton()
        Me.RadioButtonVISA = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOthers = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAlbaran = New System.Windows.Forms.RadioButton()
        Me.RadioButtonInvoice = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonTaxInc = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTax0 = New System.Windows.Forms.RadioButton()
        Me.TextBoxPK = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(88, 392)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(144, 38)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(332, 392)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(144, 38)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "取消"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'RadioButtonCash
        '
        Me.RadioButtonCash.AutoSize = True
        Me.RadioButtonCash.Checked = True
        Me.RadioButtonCash.Location = New System.Drawing.Point(39, 50)
        Me.RadioButtonCash.Name = "RadioButtonCash"
        Me.RadioButtonCash.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonCash.TabIndex = 23
        Me.RadioButtonCash.TabStop = True
        Me.RadioButtonCash.Text = "现金"
        Me.RadioButtonCash.UseVisualStyleBackColor = True
        '
        'RadioButtonNopay
        '
        Me.RadioButtonNopay.AutoSize = True
        Me.RadioButtonNopay.ForeColor = System.Drawing.Color.Red
        Me.RadioButtonNopay.Location = New System.Drawing.Point(39, 204)
        Me.RadioButtonNopay.Name = "RadioButtonNopay"
        Me.RadioButtonNopay.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonNopay.TabIndex = 24
        Me.RadioButtonNopay.Text = "欠款"
        Me.RadioButtonNopay.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonBank)
        Me.GroupBox1.Controls.Add(Me.RadioButtonVISA)
        Me.GroupBox1.Controls.Add(Me.RadioButtonOthers)
        Me.GroupBox1.Controls.Add(Me.RadioButtonCash)
        Me.GroupBox1.Controls.Add(Me.RadioButtonNopay)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(235, 327)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "选择付款方式"
        '
        'RadioButtonBank
        '
        Me.RadioButtonBank.AutoSize = True
        Me.RadioButtonBank.Location = New System.Drawing.Point(39, 168)
        Me.RadioButtonBank.Name = "RadioButtonBank"
        Me.RadioButtonBank.Size = New System.Drawing.Size(101, 16)
        Me.RadioButtonBank.TabIndex = 27
        Me.RadioButtonBank.Text = "预付/银行汇款"
        Me.RadioButtonBank.UseVisualStyleBackColor = True
        '
        'RadioButtonVISA
        '
        Me.RadioButtonVISA.AutoSize = True
        Me.RadioButtonVISA.Location = New System.Drawing.Point(39, 90)
        Me.RadioButtonVISA.Name = "RadioButtonVISA"
        Me.RadioButtonVISA.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonVISA.TabIndex = 25
        Me.RadioButtonVISA.Text = "VISA"
        Me.RadioButtonVISA.UseVisualStyleBackColor = True
        '
        'RadioButtonOthers
        '
        Me.RadioButtonOthers.AutoSize = True
        Me.RadioButtonOthers.Location = New System.Drawing.Point(39, 130)
        Me.RadioButtonOthers.Name = "RadioButtonOthers"
        Me.RadioButtonOthers.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonOthers.TabIndex = 26
        Me.RadioButtonOthers.Text = "其他"
        Me.RadioButtonOthers.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxPK)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAlbaran)
        Me.GroupBox2.Controls.Add(Me.RadioButtonInvoice)
        Me.GroupBox2.Location = New System.Drawing.Point(309, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 146)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "选择单据类型"
        '
        'RadioButtonAlbaran
        '
        Me.RadioButtonAlbaran.AutoSize = True
        Me.RadioButtonAlbaran.Checked = True
        Me.RadioButtonAlbaran.Location = New System.Drawing.Point(39, 50)
        Me.RadioButtonAlbaran.Name = "RadioButtonAlbaran"
        Me.RadioButtonAlbaran.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonAlbaran.TabIndex = 23
        Me.RadioButtonAlbaran.TabStop = True
        Me.RadioButtonAlbaran.Text = "订单"
        Me.RadioButtonAlbaran.UseVisualStyleBackColor = True
        '
        'RadioButtonInvoice
        '
        Me.RadioButtonInvoice.AutoSize = True
        Me.RadioButtonInvoice.Location = New System.Drawing.Point(39, 90)
        Me.RadioButtonInvoice.Name = "RadioButtonInvoice"
        Me.RadioButtonInvoice.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonInvoice.TabIndex = 24
        Me.RadioButtonInvoice.Text = "发票"
        Me.RadioButtonInvoice.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonTaxInc)
        Me.GroupBox3.Controls.Add(Me.RadioButtonTax0)
        Me.GroupBox3.Location = New System.Drawing.Point(309, 219)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(237, 140)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "选择税务类型"
        '
        'RadioButtonTaxInc
        '
        Me.RadioButtonTaxInc.AutoSize = True
        Me.RadioButtonTaxInc.Checked = True
        Me.RadioButtonTaxInc.Location = New System.Drawing.Point(39, 50)
        Me.RadioButtonTaxInc.Name = "RadioButtonTaxInc"
        Me.RadioButtonTaxInc.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonTaxInc.TabIndex = 23
        Me.RadioButtonTaxInc.TabStop = True
        Me.RadioButtonTaxInc.Text = "含税"
        Me.RadioButtonTaxInc.UseVisualStyleBackColor = True
        '
        'RadioButtonTax0
        '
        Me.RadioButtonTax0.AutoSize = True
        Me.RadioButtonTax0.Location = New System.Drawing.Point(39, 90)
        Me.RadioButtonTax0.Name = "RadioButtonTax0"
        Me.RadioButtonTax0.Size = New System.Drawing.Size(77, 16)
        Me.RadioButtonTax0.TabIndex = 24
        Me.RadioButtonTax0.Text = "出口税 0%"
        Me.RadioButtonTax0.UseVisualStyleBackColor = True
        '
        'TextBoxPK
        '
        Me.TextBoxPK.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxPK.Location = New System.Drawing.Point(165, 90)
        Me.TextBoxPK.Name = "TextBoxPK"
        Me.TextBoxPK.Size = New System.Drawing.Size(66, 14)
        Me.TextBoxPK.TabIndex = 25
        '
        'FormBatchPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 455)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Name = "FormBatchPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "批量付款"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonOK As Button
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents RadioButtonCash As RadioButton
    Friend WithEvents RadioButtonNopay As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RadioButtonAlbaran As RadioButton
    Friend WithEvents RadioButtonInvoice As RadioButton
    Friend WithEvents RadioButtonVISA As RadioButton
    Friend WithEvents RadioButtonOthers As RadioButton
    Friend WithEvents RadioButtonBank As RadioButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButtonTaxInc As RadioButton
    Friend WithEvents RadioButtonTax0 As RadioButton
    Friend WithEvents TextBoxPK As TextBox
End Class
End Namespace
