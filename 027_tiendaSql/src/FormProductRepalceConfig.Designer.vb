Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductRepalceConfig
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductRepalceConfig))
        Me.NumericUpDownPrice = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxProductUpdateOnlyPriceNoSame = New System.Windows.Forms.CheckBox()
        Me.CheckBoxProductUpdateTimeOutDirect = New System.Windows.Forms.CheckBox()
        Me.CheckBoxProductUpdateLowPrice = New System.Windows.Forms.CheckBox()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDownPrice
        '
        Me.NumericUpDownPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PPPPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPrice.DecimalPlaces = 2
        Me.NumericUpDownPrice.Location = New System.Drawing.Point(232, 138)
        Me.NumericUpDownPrice.Name = "NumericUpDownPrice"
        Me.NumericUpDownPrice.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDownPrice.TabIndex = 111
        Me.NumericUpDownPrice.Value = My.MySettings.Default.PPPPrice
        '
        'CheckBoxPrice
        '
        Me.CheckBoxPrice.AutoSize = True
        Me.CheckBoxPrice.Checked = My.MySettings.Default.PPP
        Me.CheckBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PPP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPrice.Location = New System.Drawing.Point(40, 140)
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.Size = New System.Drawing.Size(192, 16)
        Me.CheckBoxPrice.TabIndex = 112
        Me.CheckBoxPrice.Text = "根据成本价插入价格＝成本价＊"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(128, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 12)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "秒内没有操作，自动更新"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ProductUpdateTimeOutDirectTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(88, 70)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown1.TabIndex = 109
        Me.NumericUpDown1.Value = My.MySettings.Default.ProductUpdateTimeOutDirectTime
        '
        'CheckBoxProductUpdateOnlyPriceNoSame
        '
        Me.CheckBoxProductUpdateOnlyPriceNoSame.AutoSize = True
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Checked = My.MySettings.Default.ProductUpdateOnlyPriceNoSame
        Me.CheckBoxProductUpdateOnlyPriceNoSame.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateOnlyPriceNoSame", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Location = New System.Drawing.Point(40, 37)
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Name = "CheckBoxProductUpdateOnlyPriceNoSame"
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Size = New System.Drawing.Size(156, 16)
        Me.CheckBoxProductUpdateOnlyPriceNoSame.TabIndex = 108
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Text = "仅更新价格有差异的商品"
        Me.CheckBoxProductUpdateOnlyPriceNoSame.UseVisualStyleBackColor = True
        '
        'CheckBoxProductUpdateTimeOutDirect
        '
        Me.CheckBoxProductUpdateTimeOutDirect.AutoSize = True
        Me.CheckBoxProductUpdateTimeOutDirect.Checked = My.MySettings.Default.ProductUpdateTimeOutDirect
        Me.CheckBoxProductUpdateTimeOutDirect.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateTimeOutDirect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateTimeOutDirect.Location = New System.Drawing.Point(40, 72)
        Me.CheckBoxProductUpdateTimeOutDirect.Name = "CheckBoxProductUpdateTimeOutDirect"
        Me.CheckBoxProductUpdateTimeOutDirect.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxProductUpdateTimeOutDirect.TabIndex = 107
        Me.CheckBoxProductUpdateTimeOutDirect.Text = "如果"
        Me.CheckBoxProductUpdateTimeOutDirect.UseVisualStyleBackColor = True
        '
        'CheckBoxProductUpdateLowPrice
        '
        Me.CheckBoxProductUpdateLowPrice.AutoSize = True
        Me.CheckBoxProductUpdateLowPrice.Checked = My.MySettings.Default.ProductUpdateLowPrice
        Me.CheckBoxProductUpdateLowPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateLowPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateLowPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxProductUpdateLowPrice.Location = New System.Drawing.Point(40, 103)
        Me.CheckBoxProductUpdateLowPrice.Name = "CheckBoxProductUpdateLowPrice"
        Me.CheckBoxProductUpdateLowPrice.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxProductUpdateLowPrice.TabIndex = 106
        Me.CheckBoxProductUpdateLowPrice.Text = "取最低价"
        Me.CheckBoxProductUpdateLowPrice.UseVisualStyleBackColor = True
        '
        'FormProductRepalceConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 219)
        Me.Controls.Add(Me.NumericUpDownPrice)
        Me.Controls.Add(Me.CheckBoxPrice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.CheckBoxProductUpdateOnlyPriceNoSame)
        Me.Controls.Add(Me.CheckBoxProductUpdateTimeOutDirect)
        Me.Controls.Add(Me.CheckBoxProductUpdateLowPrice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormProductRepalceConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "选项"
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NumericUpDownPrice As Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxPrice As Windows.Forms.CheckBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxProductUpdateOnlyPriceNoSame As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductUpdateTimeOutDirect As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductUpdateLowPrice As Windows.Forms.CheckBox
End Class
End Namespace
