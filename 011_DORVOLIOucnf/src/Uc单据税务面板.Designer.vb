<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc单据税务面板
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelTax = New System.Windows.Forms.Panel()
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox()
        Me.LabelStrExtTac = New System.Windows.Forms.Label()
        Me.TextBoxPriceIncTax = New System.Windows.Forms.TextBox()
        Me.LabelStrTotalWithTax = New System.Windows.Forms.Label()
        Me.TextBoxTax = New System.Windows.Forms.TextBox()
        Me.LabelStrTax = New System.Windows.Forms.Label()
        Me.TextBoxBase = New System.Windows.Forms.TextBox()
        Me.LabelStrBase = New System.Windows.Forms.Label()
        Me.LabelTaxType = New System.Windows.Forms.Label()
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.CheckBoxAttachTax = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAttachTaxInc = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFac = New System.Windows.Forms.CheckBox()
        Me.PanelTax.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTax
        '
        Me.PanelTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.LabelStrExtTac)
        Me.PanelTax.Controls.Add(Me.TextBoxPriceIncTax)
        Me.PanelTax.Controls.Add(Me.LabelStrTotalWithTax)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.LabelStrTax)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.LabelStrBase)
        Me.PanelTax.Location = New System.Drawing.Point(0, 52)
        Me.PanelTax.Name = "PanelTax"
        Me.PanelTax.Size = New System.Drawing.Size(130, 169)
        Me.PanelTax.TabIndex = 151
        Me.PanelTax.Visible = False
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TextBoxAttachTax.Location = New System.Drawing.Point(16, 138)
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.Size = New System.Drawing.Size(93, 21)
        Me.TextBoxAttachTax.TabIndex = 152
        Me.TextBoxAttachTax.TabStop = False
        Me.TextBoxAttachTax.Text = "0"
        Me.TextBoxAttachTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrExtTac
        '
        Me.LabelStrExtTac.AutoSize = True
        Me.LabelStrExtTac.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelStrExtTac.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrExtTac.Location = New System.Drawing.Point(16, 121)
        Me.LabelStrExtTac.Name = "LabelStrExtTac"
        Me.LabelStrExtTac.Size = New System.Drawing.Size(43, 15)
        Me.LabelStrExtTac.TabIndex = 153
        Me.LabelStrExtTac.Text = "附加税"
        '
        'TextBoxPriceIncTax
        '
        Me.TextBoxPriceIncTax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TextBoxPriceIncTax.Location = New System.Drawing.Point(16, 99)
        Me.TextBoxPriceIncTax.Name = "TextBoxPriceIncTax"
        Me.TextBoxPriceIncTax.ReadOnly = True
        Me.TextBoxPriceIncTax.Size = New System.Drawing.Size(93, 21)
        Me.TextBoxPriceIncTax.TabIndex = 150
        Me.TextBoxPriceIncTax.TabStop = False
        Me.TextBoxPriceIncTax.Text = "0"
        Me.TextBoxPriceIncTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrTotalWithTax
        '
        Me.LabelStrTotalWithTax.AutoSize = True
        Me.LabelStrTotalWithTax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelStrTotalWithTax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrTotalWithTax.Location = New System.Drawing.Point(16, 82)
        Me.LabelStrTotalWithTax.Name = "LabelStrTotalWithTax"
        Me.LabelStrTotalWithTax.Size = New System.Drawing.Size(55, 15)
        Me.LabelStrTotalWithTax.TabIndex = 151
        Me.LabelStrTotalWithTax.Text = "含税合计"
        '
        'TextBoxTax
        '
        Me.TextBoxTax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TextBoxTax.Location = New System.Drawing.Point(16, 20)
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.Size = New System.Drawing.Size(93, 21)
        Me.TextBoxTax.TabIndex = 148
        Me.TextBoxTax.TabStop = False
        Me.TextBoxTax.Text = "0"
        Me.TextBoxTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrTax
        '
        Me.LabelStrTax.AutoSize = True
        Me.LabelStrTax.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelStrTax.ForeColor = System.Drawing.Color.Blue
        Me.LabelStrTax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrTax.Location = New System.Drawing.Point(16, 2)
        Me.LabelStrTax.Name = "LabelStrTax"
        Me.LabelStrTax.Size = New System.Drawing.Size(36, 16)
        Me.LabelStrTax.TabIndex = 149
        Me.LabelStrTax.Text = "税     ."
        '
        'TextBoxBase
        '
        Me.TextBoxBase.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TextBoxBase.Location = New System.Drawing.Point(16, 59)
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.Size = New System.Drawing.Size(93, 21)
        Me.TextBoxBase.TabIndex = 146
        Me.TextBoxBase.TabStop = False
        Me.TextBoxBase.Text = "0"
        Me.TextBoxBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStrBase
        '
        Me.LabelStrBase.AutoSize = True
        Me.LabelStrBase.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelStrBase.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrBase.Location = New System.Drawing.Point(16, 43)
        Me.LabelStrBase.Name = "LabelStrBase"
        Me.LabelStrBase.Size = New System.Drawing.Size(67, 15)
        Me.LabelStrBase.TabIndex = 147
        Me.LabelStrBase.Text = "不含税合计"
        '
        'LabelTaxType
        '
        Me.LabelTaxType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTaxType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTaxType.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabelTaxType.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelTaxType.Location = New System.Drawing.Point(3, 24)
        Me.LabelTaxType.Name = "LabelTaxType"
        Me.LabelTaxType.Size = New System.Drawing.Size(125, 22)
        Me.LabelTaxType.TabIndex = 221
        Me.LabelTaxType.Text = "税收机制"
        Me.LabelTaxType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaxTypeComboBox
        '
        Me.TaxTypeComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxTypeComboBox.DisplayMember = "TaxType"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Items.AddRange(New Object() {"不计算", "不含税", "含税", "海岛税", "出口税"})
        Me.TaxTypeComboBox.Location = New System.Drawing.Point(7, 27)
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.TaxTypeComboBox.TabIndex = 222
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'CheckBoxAttachTax
        '
        Me.CheckBoxAttachTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAttachTax.AutoSize = True
        Me.CheckBoxAttachTax.Enabled = False
        Me.CheckBoxAttachTax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAttachTax.Location = New System.Drawing.Point(16, 227)
        Me.CheckBoxAttachTax.Name = "CheckBoxAttachTax"
        Me.CheckBoxAttachTax.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxAttachTax.TabIndex = 223
        Me.CheckBoxAttachTax.Text = "附加税"
        Me.CheckBoxAttachTax.UseVisualStyleBackColor = True
        '
        'CheckBoxAttachTaxInc
        '
        Me.CheckBoxAttachTaxInc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAttachTaxInc.AutoSize = True
        Me.CheckBoxAttachTaxInc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAttachTaxInc.Location = New System.Drawing.Point(16, 249)
        Me.CheckBoxAttachTaxInc.Name = "CheckBoxAttachTaxInc"
        Me.CheckBoxAttachTaxInc.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxAttachTaxInc.TabIndex = 225
        Me.CheckBoxAttachTaxInc.Text = "附加税包含"
        Me.CheckBoxAttachTaxInc.UseVisualStyleBackColor = True
        Me.CheckBoxAttachTaxInc.Visible = False
        '
        'CheckBoxFac
        '
        Me.CheckBoxFac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFac.AutoSize = True
        Me.CheckBoxFac.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFac.Location = New System.Drawing.Point(7, 4)
        Me.CheckBoxFac.Name = "CheckBoxFac"
        Me.CheckBoxFac.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxFac.TabIndex = 224
        Me.CheckBoxFac.Text = "发票F9"
        Me.CheckBoxFac.UseVisualStyleBackColor = True
        '
        'Uc单据税务面板
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckBoxAttachTax)
        Me.Controls.Add(Me.CheckBoxAttachTaxInc)
        Me.Controls.Add(Me.CheckBoxFac)
        Me.Controls.Add(Me.LabelTaxType)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(Me.TaxTypeComboBox)
        Me.Name = "Uc单据税务面板"
        Me.Size = New System.Drawing.Size(130, 269)
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelTax As Windows.Forms.Panel
    Friend WithEvents TextBoxAttachTax As Windows.Forms.TextBox
    Friend WithEvents LabelStrExtTac As Windows.Forms.Label
    Friend WithEvents TextBoxPriceIncTax As Windows.Forms.TextBox
    Friend WithEvents LabelStrTotalWithTax As Windows.Forms.Label
    Friend WithEvents TextBoxTax As Windows.Forms.TextBox
    Friend WithEvents LabelStrTax As Windows.Forms.Label
    Friend WithEvents TextBoxBase As Windows.Forms.TextBox
    Friend WithEvents LabelStrBase As Windows.Forms.Label
    Friend WithEvents LabelTaxType As Windows.Forms.Label
    Friend WithEvents TaxTypeComboBox As Windows.Forms.ComboBox
    Friend WithEvents CheckBoxAttachTax As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAttachTaxInc As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFac As Windows.Forms.CheckBox
End Class
