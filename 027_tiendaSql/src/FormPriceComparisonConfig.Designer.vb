Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormPriceComparisonConfig
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CheckBoxComparisonOrderSuperAlert = New System.Windows.Forms.CheckBox()
        Me.CheckBoxComparisonOrderCompleteReadonly = New System.Windows.Forms.CheckBox()
        Me.CheckBoxComparisonPurchasePriceAddTax = New System.Windows.Forms.CheckBox()
        Me.CheckBoxComparisonUnitpriceAuto1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxComparisonDefaultAdditionalQuantity = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownPrice = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox调用供应商的销售价公式 = New System.Windows.Forms.CheckBox()
        Me.CheckBox毛利率公式II = New System.Windows.Forms.CheckBox()
        Me.CheckBox四舍五入 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxComparisonOnlyQtqCorrctCheck = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBoxComparisonOrderSuperAlert
        '
        Me.CheckBoxComparisonOrderSuperAlert.Location = New System.Drawing.Point(12, 34)
        Me.CheckBoxComparisonOrderSuperAlert.Name = "CheckBoxComparisonOrderSuperAlert"
        Me.CheckBoxComparisonOrderSuperAlert.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonOrderSuperAlert.TabIndex = 269
        Me.CheckBoxComparisonOrderSuperAlert.Tag = "i18nComparisonOrderSuperAlert"
        Me.CheckBoxComparisonOrderSuperAlert.Text = "超数量提醒"
        Me.CheckBoxComparisonOrderSuperAlert.UseVisualStyleBackColor = True
        '
        'CheckBoxComparisonOrderCompleteReadonly
        '
        Me.CheckBoxComparisonOrderCompleteReadonly.Location = New System.Drawing.Point(12, 78)
        Me.CheckBoxComparisonOrderCompleteReadonly.Name = "CheckBoxComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonOrderCompleteReadonly.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonOrderCompleteReadonly.TabIndex = 268
        Me.CheckBoxComparisonOrderCompleteReadonly.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonOrderCompleteReadonly.Text = "数量完整后不能再更改"
        Me.CheckBoxComparisonOrderCompleteReadonly.UseVisualStyleBackColor = True
        '
        'CheckBoxComparisonPurchasePriceAddTax
        '
        Me.CheckBoxComparisonPurchasePriceAddTax.Location = New System.Drawing.Point(12, 100)
        Me.CheckBoxComparisonPurchasePriceAddTax.Name = "CheckBoxComparisonPurchasePriceAddTax"
        Me.CheckBoxComparisonPurchasePriceAddTax.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonPurchasePriceAddTax.TabIndex = 270
        Me.CheckBoxComparisonPurchasePriceAddTax.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonPurchasePriceAddTax.Text = "进价加税"
        Me.CheckBoxComparisonPurchasePriceAddTax.UseVisualStyleBackColor = True
        '
        'CheckBoxComparisonUnitpriceAuto1
        '
        Me.CheckBoxComparisonUnitpriceAuto1.Location = New System.Drawing.Point(12, 122)
        Me.CheckBoxComparisonUnitpriceAuto1.Name = "CheckBoxComparisonUnitpriceAuto1"
        Me.CheckBoxComparisonUnitpriceAuto1.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonUnitpriceAuto1.TabIndex = 1175
        Me.CheckBoxComparisonUnitpriceAuto1.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonUnitpriceAuto1.Text = "售价为零,进价相同,自动使用系统售价"
        Me.CheckBoxComparisonUnitpriceAuto1.UseVisualStyleBackColor = True
        '
        'CheckBoxComparisonDefaultAdditionalQuantity
        '
        Me.CheckBoxComparisonDefaultAdditionalQuantity.Location = New System.Drawing.Point(12, 144)
        Me.CheckBoxComparisonDefaultAdditionalQuantity.Name = "CheckBoxComparisonDefaultAdditionalQuantity"
        Me.CheckBoxComparisonDefaultAdditionalQuantity.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonDefaultAdditionalQuantity.TabIndex = 1176
        Me.CheckBoxComparisonDefaultAdditionalQuantity.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonDefaultAdditionalQuantity.Text = "数量默认为追加"
        Me.CheckBoxComparisonDefaultAdditionalQuantity.UseVisualStyleBackColor = True
        '
        'NumericUpDownPrice
        '
        Me.NumericUpDownPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PPPPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPrice.DecimalPlaces = 2
        Me.NumericUpDownPrice.Location = New System.Drawing.Point(189, 7)
        Me.NumericUpDownPrice.Name = "NumericUpDownPrice"
        Me.NumericUpDownPrice.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDownPrice.TabIndex = 1177
        Me.NumericUpDownPrice.Value = My.MySettings.Default.PPPPrice
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 12)
        Me.Label1.TabIndex = 1178
        Me.Label1.Text = "根据成本价插入价格＝成本价＊"
        '
        'CheckBox调用供应商的销售价公式
        '
        Me.CheckBox调用供应商的销售价公式.Location = New System.Drawing.Point(12, 210)
        Me.CheckBox调用供应商的销售价公式.Name = "CheckBox调用供应商的销售价公式"
        Me.CheckBox调用供应商的销售价公式.Size = New System.Drawing.Size(285, 16)
        Me.CheckBox调用供应商的销售价公式.TabIndex = 1176
        Me.CheckBox调用供应商的销售价公式.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBox调用供应商的销售价公式.Text = "调用供应商的销售价公式"
        Me.CheckBox调用供应商的销售价公式.UseVisualStyleBackColor = True
        '
        'CheckBox毛利率公式II
        '
        Me.CheckBox毛利率公式II.Enabled = False
        Me.CheckBox毛利率公式II.Location = New System.Drawing.Point(12, 166)
        Me.CheckBox毛利率公式II.Name = "CheckBox毛利率公式II"
        Me.CheckBox毛利率公式II.Size = New System.Drawing.Size(285, 16)
        Me.CheckBox毛利率公式II.TabIndex = 1176
        Me.CheckBox毛利率公式II.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBox毛利率公式II.Text = "毛利率 =（1－不含税进价/不含税售价）×100%"
        Me.CheckBox毛利率公式II.UseVisualStyleBackColor = True
        '
        'CheckBox四舍五入
        '
        Me.CheckBox四舍五入.Location = New System.Drawing.Point(12, 188)
        Me.CheckBox四舍五入.Name = "CheckBox四舍五入"
        Me.CheckBox四舍五入.Size = New System.Drawing.Size(285, 16)
        Me.CheckBox四舍五入.TabIndex = 1176
        Me.CheckBox四舍五入.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBox四舍五入.Text = "四舍五入"
        Me.CheckBox四舍五入.UseVisualStyleBackColor = True
        '
        'CheckBoxComparisonOnlyQtqCorrctCheck
        '
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.Location = New System.Drawing.Point(12, 56)
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.Name = "CheckBoxComparisonOnlyQtqCorrctCheck"
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.Size = New System.Drawing.Size(285, 16)
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.TabIndex = 1179
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.Tag = "i18nComparisonOrderCompleteReadonly"
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.Text = "点货数量正确才打勾"
        Me.CheckBoxComparisonOnlyQtqCorrctCheck.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 232)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(300, 16)
        Me.CheckBox1.TabIndex = 1188
        Me.CheckBox1.Tag = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FormPriceComparisonConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 380)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBoxComparisonOnlyQtqCorrctCheck)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDownPrice)
        Me.Controls.Add(Me.CheckBox四舍五入)
        Me.Controls.Add(Me.CheckBox毛利率公式II)
        Me.Controls.Add(Me.CheckBox调用供应商的销售价公式)
        Me.Controls.Add(Me.CheckBoxComparisonDefaultAdditionalQuantity)
        Me.Controls.Add(Me.CheckBoxComparisonUnitpriceAuto1)
        Me.Controls.Add(Me.CheckBoxComparisonPurchasePriceAddTax)
        Me.Controls.Add(Me.CheckBoxComparisonOrderSuperAlert)
        Me.Controls.Add(Me.CheckBoxComparisonOrderCompleteReadonly)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPriceComparisonConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "选项"
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckBoxComparisonOrderSuperAlert As CheckBox
    Friend WithEvents CheckBoxComparisonOrderCompleteReadonly As CheckBox
    Friend WithEvents CheckBoxComparisonPurchasePriceAddTax As CheckBox
    Friend WithEvents CheckBoxComparisonUnitpriceAuto1 As CheckBox
    Friend WithEvents CheckBoxComparisonDefaultAdditionalQuantity As CheckBox
    Friend WithEvents NumericUpDownPrice As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBox调用供应商的销售价公式 As CheckBox
    Friend WithEvents CheckBox毛利率公式II As CheckBox
    Friend WithEvents CheckBox四舍五入 As CheckBox
    Friend WithEvents CheckBoxComparisonOnlyQtqCorrctCheck As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
End Class
End Namespace
