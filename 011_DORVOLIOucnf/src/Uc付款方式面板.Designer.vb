<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc付款方式面板
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.GroupBoxPayStatus = New System.Windows.Forms.GroupBox()
        Me.TextBoxBank = New System.Windows.Forms.TextBox()
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox()
        Me.TextBoxPay = New System.Windows.Forms.TextBox()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.TextBoxVISA = New System.Windows.Forms.TextBox()
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox()
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim LabelStrBank As System.Windows.Forms.Label
        Dim LabelStrPay As System.Windows.Forms.Label
        Dim LabelStrVisa As System.Windows.Forms.Label
        Dim LabelStrOthers As System.Windows.Forms.Label
        LabelStrBank = New System.Windows.Forms.Label()
        ReceivdLabel = New System.Windows.Forms.Label()
        LabelStrPay = New System.Windows.Forms.Label()
        LabelStrVisa = New System.Windows.Forms.Label()
        LabelStrOthers = New System.Windows.Forms.Label()
        Me.GroupBoxPayStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxPayStatus
        '
        Me.GroupBoxPayStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxBank)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrBank)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxPayMode)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxPay)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxOthers)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxVISA)
        Me.GroupBoxPayStatus.Controls.Add(ReceivdLabel)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrPay)
        Me.GroupBoxPayStatus.Controls.Add(Me.ReceivdTextBox)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrVisa)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrOthers)
        Me.GroupBoxPayStatus.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxPayStatus.Name = "GroupBoxPayStatus"
        Me.GroupBoxPayStatus.Size = New System.Drawing.Size(128, 195)
        Me.GroupBoxPayStatus.TabIndex = 154
        Me.GroupBoxPayStatus.TabStop = False
        Me.GroupBoxPayStatus.Text = "付款方式"
        '
        'TextBoxBank
        '
        Me.TextBoxBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBank.Enabled = False
        Me.TextBoxBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TextBoxBank.Location = New System.Drawing.Point(44, 121)
        Me.TextBoxBank.Name = "TextBoxBank"
        Me.TextBoxBank.Size = New System.Drawing.Size(74, 21)
        Me.TextBoxBank.TabIndex = 143
        Me.TextBoxBank.TabStop = False
        Me.TextBoxBank.Text = "0"
        Me.TextBoxBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrBank
        '
        LabelStrBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelStrBank.AutoSize = True
        LabelStrBank.Enabled = False
        LabelStrBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        LabelStrBank.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrBank.Location = New System.Drawing.Point(9, 124)
        LabelStrBank.Name = "LabelStrBank"
        LabelStrBank.Size = New System.Drawing.Size(31, 15)
        LabelStrBank.TabIndex = 144
        LabelStrBank.Text = "预付"
        '
        'TextBoxPayMode
        '
        Me.TextBoxPayMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPayMode.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPayMode.Enabled = False
        Me.TextBoxPayMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Location = New System.Drawing.Point(17, 16)
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        Me.TextBoxPayMode.Size = New System.Drawing.Size(97, 21)
        Me.TextBoxPayMode.TabIndex = 121
        Me.TextBoxPayMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPay.Enabled = False
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TextBoxPay.Location = New System.Drawing.Point(43, 43)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(74, 21)
        Me.TextBoxPay.TabIndex = 118
        Me.TextBoxPay.Text = "0"
        Me.TextBoxPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxOthers.Enabled = False
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(43, 95)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(74, 21)
        Me.TextBoxOthers.TabIndex = 120
        Me.TextBoxOthers.TabStop = False
        Me.TextBoxOthers.Text = "0"
        Me.TextBoxOthers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVISA.Enabled = False
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(43, 69)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.Size = New System.Drawing.Size(74, 21)
        Me.TextBoxVISA.TabIndex = 119
        Me.TextBoxVISA.TabStop = False
        Me.TextBoxVISA.Text = "0"
        Me.TextBoxVISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReceivdLabel
        '
        ReceivdLabel.AutoSize = True
        ReceivdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        ReceivdLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ReceivdLabel.Location = New System.Drawing.Point(8, 147)
        ReceivdLabel.Name = "ReceivdLabel"
        ReceivdLabel.Size = New System.Drawing.Size(43, 15)
        ReceivdLabel.TabIndex = 141
        ReceivdLabel.Text = "已收款"
        '
        'LabelStrPay
        '
        LabelStrPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelStrPay.AutoSize = True
        LabelStrPay.Enabled = False
        LabelStrPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        LabelStrPay.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrPay.Location = New System.Drawing.Point(8, 46)
        LabelStrPay.Name = "LabelStrPay"
        LabelStrPay.Size = New System.Drawing.Size(31, 15)
        LabelStrPay.TabIndex = 127
        LabelStrPay.Text = "现金"
        '
        'ReceivdTextBox
        '
        Me.ReceivdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ReceivdTextBox.Location = New System.Drawing.Point(15, 164)
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        Me.ReceivdTextBox.ReadOnly = True
        Me.ReceivdTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ReceivdTextBox.TabIndex = 142
        Me.ReceivdTextBox.Text = "0"
        Me.ReceivdTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrVisa
        '
        LabelStrVisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelStrVisa.AutoSize = True
        LabelStrVisa.Enabled = False
        LabelStrVisa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        LabelStrVisa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrVisa.Location = New System.Drawing.Point(8, 72)
        LabelStrVisa.Name = "LabelStrVisa"
        LabelStrVisa.Size = New System.Drawing.Size(32, 15)
        LabelStrVisa.TabIndex = 128
        LabelStrVisa.Text = "VISA"
        '
        'LabelStrOthers
        '
        LabelStrOthers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelStrOthers.AutoSize = True
        LabelStrOthers.Enabled = False
        LabelStrOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        LabelStrOthers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrOthers.Location = New System.Drawing.Point(8, 98)
        LabelStrOthers.Name = "LabelStrOthers"
        LabelStrOthers.Size = New System.Drawing.Size(31, 15)
        LabelStrOthers.TabIndex = 129
        LabelStrOthers.Text = "其他"
        '
        'Uc付款方式面板
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBoxPayStatus)
        Me.Name = "Uc付款方式面板"
        Me.Size = New System.Drawing.Size(128, 195)
        Me.GroupBoxPayStatus.ResumeLayout(False)
        Me.GroupBoxPayStatus.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxPayStatus As GroupBox
    Friend WithEvents TextBoxBank As TextBox
    Friend WithEvents TextBoxPayMode As TextBox
    Friend WithEvents TextBoxPay As TextBox
    Friend WithEvents TextBoxOthers As TextBox
    Friend WithEvents TextBoxVISA As TextBox
    Friend WithEvents ReceivdTextBox As TextBox
End Class
