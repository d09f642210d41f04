Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductRepalce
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
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As Label
        Dim Label5 As Label
        Dim PricePurchaseLabel As Label
        Dim UnitPriceLabel As Label
        Dim ProductNameLabel As Label
        Dim ProductName3Label As Label
        Dim BarCodeLabel As Label
        Dim UserCodeLabel As Label
        Dim UnitPrice4Label As Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductRepalce))
        Dim Label2 As Label
        Me.btn退出 = New System.Windows.Forms.Button()
        Me.btn使用新价格更新 = New System.Windows.Forms.Button()
        Me.btn保留 = New System.Windows.Forms.Button()
        Me.btn更新 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProductNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb新进货价 = New System.Windows.Forms.TextBox()
        Me.tb新销售价 = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductName3TextBox = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.UnitPrice4TextBox = New System.Windows.Forms.TextBox()
        Me.tb进货价 = New System.Windows.Forms.TextBox()
        Me.tb销售价 = New System.Windows.Forms.TextBox()
        Me.TimerPRG = New System.Windows.Forms.Timer(Me.components)
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.TimerTimeOut = New System.Windows.Forms.Timer(Me.components)
        Me.btn停止更新 = New System.Windows.Forms.Button()
        Me.btn设置 = New System.Windows.Forms.Button()
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDownPrice = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxProductUpdateOnlyPriceNoSame = New System.Windows.Forms.CheckBox()
        Me.CheckBoxProductUpdateTimeOutDirect = New System.Windows.Forms.CheckBox()
        Me.CheckBoxProductUpdateLowPrice = New System.Windows.Forms.CheckBox()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        PricePurchaseLabel = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        ProductName3Label = New System.Windows.Forms.Label()
        BarCodeLabel = New System.Windows.Forms.Label()
        UserCodeLabel = New System.Windows.Forms.Label()
        UnitPrice4Label = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(34, 92)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(47, 12)
        Label4.TabIndex = 82
        Label4.Text = "进货价:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(34, 116)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(47, 12)
        Label5.TabIndex = 84
        Label5.Text = "销售价:"
        '
        'PricePurchaseLabel
        '
        PricePurchaseLabel.AutoSize = True
        PricePurchaseLabel.Location = New System.Drawing.Point(16, 22)
        PricePurchaseLabel.Name = "PricePurchaseLabel"
        PricePurchaseLabel.Size = New System.Drawing.Size(47, 12)
        PricePurchaseLabel.TabIndex = 45
        PricePurchaseLabel.Text = "进货价:"
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.Location = New System.Drawing.Point(16, 46)
        UnitPriceLabel.Name = "UnitPriceLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(47, 12)
        UnitPriceLabel.TabIndex = 47
        UnitPriceLabel.Text = "销售价:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.Location = New System.Drawing.Point(34, 26)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(59, 12)
        ProductNameLabel.TabIndex = 67
        ProductNameLabel.Text = "商品名称:"
        '
        'ProductName3Label
        '
        ProductName3Label.AutoSize = True
        ProductName3Label.Location = New System.Drawing.Point(370, 48)
        ProductName3Label.Name = "ProductName3Label"
        ProductName3Label.Size = New System.Drawing.Size(59, 12)
        ProductName3Label.TabIndex = 69
        ProductName3Label.Text = "更新日期:"
        '
        'BarCodeLabel
        '
        BarCodeLabel.AutoSize = True
        BarCodeLabel.Location = New System.Drawing.Point(34, 48)
        BarCodeLabel.Name = "BarCodeLabel"
        BarCodeLabel.Size = New System.Drawing.Size(47, 12)
        BarCodeLabel.TabIndex = 73
        BarCodeLabel.Text = "条形码:"
        '
        'UserCodeLabel
        '
        UserCodeLabel.AutoSize = True
        UserCodeLabel.Location = New System.Drawing.Point(34, 70)
        UserCodeLabel.Name = "UserCodeLabel"
        UserCodeLabel.Size = New System.Drawing.Size(59, 12)
        UserCodeLabel.TabIndex = 75
        UserCodeLabel.Text = "用户编号:"
        '
        'UnitPrice4Label
        '
        UnitPrice4Label.AutoSize = True
        UnitPrice4Label.Location = New System.Drawing.Point(370, 74)
        UnitPrice4Label.Name = "UnitPrice4Label"
        UnitPrice4Label.Size = New System.Drawing.Size(53, 12)
        UnitPrice4Label.TabIndex = 77
        UnitPrice4Label.Text = "成本价2:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(16, 77)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(59, 12)
        Label2.TabIndex = 68
        Label2.Text = "商品名称:"
        '
        'btn退出
        '
        Me.btn退出.Location = New System.Drawing.Point(664, 251)
        Me.btn退出.Name = "btn退出"
        Me.btn退出.Size = New System.Drawing.Size(120, 37)
        Me.btn退出.TabIndex = 87
        Me.btn退出.Text = "退出"
        Me.btn退出.UseVisualStyleBackColor = True
        '
        'btn使用新价格更新
        '
        Me.btn使用新价格更新.Location = New System.Drawing.Point(184, 251)
        Me.btn使用新价格更新.Name = "btn使用新价格更新"
        Me.btn使用新价格更新.Size = New System.Drawing.Size(120, 37)
        Me.btn使用新价格更新.TabIndex = 86
        Me.btn使用新价格更新.Text = "使用新价格更新"
        Me.btn使用新价格更新.UseVisualStyleBackColor = True
        '
        'btn保留
        '
        Me.btn保留.Location = New System.Drawing.Point(24, 251)
        Me.btn保留.Name = "btn保留"
        Me.btn保留.Size = New System.Drawing.Size(120, 37)
        Me.btn保留.TabIndex = 85
        Me.btn保留.Text = "保留"
        Me.btn保留.UseVisualStyleBackColor = True
        '
        'btn更新
        '
        Me.btn更新.Location = New System.Drawing.Point(344, 251)
        Me.btn更新.Name = "btn更新"
        Me.btn更新.Size = New System.Drawing.Size(120, 37)
        Me.btn更新.TabIndex = 83
        Me.btn更新.Text = "更新"
        Me.btn更新.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProductNameTextBox2)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(PricePurchaseLabel)
        Me.GroupBox1.Controls.Add(UnitPriceLabel)
        Me.GroupBox1.Controls.Add(Me.tb新进货价)
        Me.GroupBox1.Controls.Add(Me.tb新销售价)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 92)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "新价格"
        '
        'ProductNameTextBox2
        '
        Me.ProductNameTextBox2.Location = New System.Drawing.Point(112, 68)
        Me.ProductNameTextBox2.Name = "ProductNameTextBox2"
        Me.ProductNameTextBox2.ReadOnly = True
        Me.ProductNameTextBox2.Size = New System.Drawing.Size(431, 21)
        Me.ProductNameTextBox2.TabIndex = 69
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(256, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 12)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "单击你要输入的价格" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tb新进货价
        '
        Me.tb新进货价.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb新进货价.Location = New System.Drawing.Point(112, 22)
        Me.tb新进货价.Name = "tb新进货价"
        Me.tb新进货价.Size = New System.Drawing.Size(104, 21)
        Me.tb新进货价.TabIndex = 56
        '
        'tb新销售价
        '
        Me.tb新销售价.Location = New System.Drawing.Point(112, 44)
        Me.tb新销售价.Name = "tb新销售价"
        Me.tb新销售价.ReadOnly = True
        Me.tb新销售价.Size = New System.Drawing.Size(104, 21)
        Me.tb新销售价.TabIndex = 57
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(130, 18)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(440, 21)
        Me.ProductNameTextBox.TabIndex = 68
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductName3TextBox
        '
        Me.ProductName3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName3", True))
        Me.ProductName3TextBox.Location = New System.Drawing.Point(466, 46)
        Me.ProductName3TextBox.Name = "ProductName3TextBox"
        Me.ProductName3TextBox.ReadOnly = True
        Me.ProductName3TextBox.Size = New System.Drawing.Size(104, 21)
        Me.ProductName3TextBox.TabIndex = 70
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        Me.BarCodeTextBox.Location = New System.Drawing.Point(130, 42)
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.Size = New System.Drawing.Size(184, 21)
        Me.BarCodeTextBox.TabIndex = 74
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        Me.UserCodeTextBox.Location = New System.Drawing.Point(130, 66)
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.Size = New System.Drawing.Size(184, 21)
        Me.UserCodeTextBox.TabIndex = 76
        '
        'UnitPrice4TextBox
        '
        Me.UnitPrice4TextBox.Location = New System.Drawing.Point(466, 71)
        Me.UnitPrice4TextBox.Name = "UnitPrice4TextBox"
        Me.UnitPrice4TextBox.ReadOnly = True
        Me.UnitPrice4TextBox.Size = New System.Drawing.Size(104, 21)
        Me.UnitPrice4TextBox.TabIndex = 78
        '
        'tb进货价
        '
        Me.tb进货价.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        Me.tb进货价.Location = New System.Drawing.Point(130, 90)
        Me.tb进货价.Name = "tb进货价"
        Me.tb进货价.Size = New System.Drawing.Size(104, 21)
        Me.tb进货价.TabIndex = 79
        '
        'tb销售价
        '
        Me.tb销售价.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        Me.tb销售价.Location = New System.Drawing.Point(130, 114)
        Me.tb销售价.Name = "tb销售价"
        Me.tb销售价.Size = New System.Drawing.Size(104, 21)
        Me.tb销售价.TabIndex = 80
        '
        'TimerPRG
        '
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
        Me.ImagePictureBox.Location = New System.Drawing.Point(600, 15)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(192, 229)
        Me.ImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagePictureBox.TabIndex = 89
        Me.ImagePictureBox.TabStop = False
        '
        'TimerTimeOut
        '
        '
        'btn停止更新
        '
        Me.btn停止更新.Location = New System.Drawing.Point(504, 251)
        Me.btn停止更新.Name = "btn停止更新"
        Me.btn停止更新.Size = New System.Drawing.Size(120, 37)
        Me.btn停止更新.TabIndex = 93
        Me.btn停止更新.Text = "停止更新"
        Me.btn停止更新.UseVisualStyleBackColor = True
        '
        'btn设置
        '
        Me.btn设置.Location = New System.Drawing.Point(466, 104)
        Me.btn设置.Name = "btn设置"
        Me.btn设置.Size = New System.Drawing.Size(104, 37)
        Me.btn设置.TabIndex = 94
        Me.btn设置.Text = "设置"
        Me.btn设置.UseVisualStyleBackColor = True
        '
        'CheckBoxPrice
        '
        Me.CheckBoxPrice.AutoSize = True
        Me.CheckBoxPrice.Checked = My.MySettings.Default.PPP
        Me.CheckBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PPP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPrice.Location = New System.Drawing.Point(504, 318)
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.Size = New System.Drawing.Size(192, 16)
        Me.CheckBoxPrice.TabIndex = 105
        Me.CheckBoxPrice.Text = "根据成本价插入价格＝成本价＊"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 319)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 12)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "秒内没有操作，自动更新"
        '
        'NumericUpDownPrice
        '
        Me.NumericUpDownPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PPPPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPrice.DecimalPlaces = 2
        Me.NumericUpDownPrice.Location = New System.Drawing.Point(696, 316)
        Me.NumericUpDownPrice.Name = "NumericUpDownPrice"
        Me.NumericUpDownPrice.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDownPrice.TabIndex = 104
        Me.NumericUpDownPrice.Value = My.MySettings.Default.PPPPrice
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ProductUpdateTimeOutDirectTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(232, 316)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown1.TabIndex = 102
        Me.NumericUpDown1.Value = My.MySettings.Default.ProductUpdateTimeOutDirectTime
        '
        'CheckBoxProductUpdateOnlyPriceNoSame
        '
        Me.CheckBoxProductUpdateOnlyPriceNoSame.AutoSize = True
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Checked = My.MySettings.Default.ProductUpdateOnlyPriceNoSame
        Me.CheckBoxProductUpdateOnlyPriceNoSame.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateOnlyPriceNoSame", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Location = New System.Drawing.Point(24, 318)
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Name = "CheckBoxProductUpdateOnlyPriceNoSame"
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Size = New System.Drawing.Size(156, 16)
        Me.CheckBoxProductUpdateOnlyPriceNoSame.TabIndex = 101
        Me.CheckBoxProductUpdateOnlyPriceNoSame.Text = "仅更新价格有差异的商品"
        Me.CheckBoxProductUpdateOnlyPriceNoSame.UseVisualStyleBackColor = True
        '
        'CheckBoxProductUpdateTimeOutDirect
        '
        Me.CheckBoxProductUpdateTimeOutDirect.AutoSize = True
        Me.CheckBoxProductUpdateTimeOutDirect.Checked = My.MySettings.Default.ProductUpdateTimeOutDirect
        Me.CheckBoxProductUpdateTimeOutDirect.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateTimeOutDirect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateTimeOutDirect.Location = New System.Drawing.Point(184, 318)
        Me.CheckBoxProductUpdateTimeOutDirect.Name = "CheckBoxProductUpdateTimeOutDirect"
        Me.CheckBoxProductUpdateTimeOutDirect.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxProductUpdateTimeOutDirect.TabIndex = 100
        Me.CheckBoxProductUpdateTimeOutDirect.Text = "如果"
        Me.CheckBoxProductUpdateTimeOutDirect.UseVisualStyleBackColor = True
        '
        'CheckBoxProductUpdateLowPrice
        '
        Me.CheckBoxProductUpdateLowPrice.AutoSize = True
        Me.CheckBoxProductUpdateLowPrice.Checked = My.MySettings.Default.ProductUpdateLowPrice
        Me.CheckBoxProductUpdateLowPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductUpdateLowPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductUpdateLowPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxProductUpdateLowPrice.Location = New System.Drawing.Point(424, 318)
        Me.CheckBoxProductUpdateLowPrice.Name = "CheckBoxProductUpdateLowPrice"
        Me.CheckBoxProductUpdateLowPrice.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxProductUpdateLowPrice.TabIndex = 99
        Me.CheckBoxProductUpdateLowPrice.Text = "取最低价"
        Me.CheckBoxProductUpdateLowPrice.UseVisualStyleBackColor = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FormProductRepalce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 347)
        Me.Controls.Add(Me.NumericUpDownPrice)
        Me.Controls.Add(Me.CheckBoxPrice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.CheckBoxProductUpdateOnlyPriceNoSame)
        Me.Controls.Add(Me.CheckBoxProductUpdateTimeOutDirect)
        Me.Controls.Add(Me.CheckBoxProductUpdateLowPrice)
        Me.Controls.Add(Me.btn设置)
        Me.Controls.Add(Me.btn停止更新)
        Me.Controls.Add(Me.ImagePictureBox)
        Me.Controls.Add(Me.btn退出)
        Me.Controls.Add(Me.btn使用新价格更新)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.btn保留)
        Me.Controls.Add(Me.btn更新)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(ProductNameLabel)
        Me.Controls.Add(Me.ProductNameTextBox)
        Me.Controls.Add(ProductName3Label)
        Me.Controls.Add(Me.ProductName3TextBox)
        Me.Controls.Add(BarCodeLabel)
        Me.Controls.Add(Me.BarCodeTextBox)
        Me.Controls.Add(UserCodeLabel)
        Me.Controls.Add(Me.UserCodeTextBox)
        Me.Controls.Add(UnitPrice4Label)
        Me.Controls.Add(Me.UnitPrice4TextBox)
        Me.Controls.Add(Me.tb进货价)
        Me.Controls.Add(Me.tb销售价)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormProductRepalce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品信息更新[冲突处理]"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn退出 As System.Windows.Forms.Button
    Friend WithEvents btn使用新价格更新 As System.Windows.Forms.Button
    Friend WithEvents btn保留 As System.Windows.Forms.Button
    Friend WithEvents btn更新 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb新进货价 As System.Windows.Forms.TextBox
    Friend WithEvents tb新销售价 As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductName3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BarCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tb进货价 As System.Windows.Forms.TextBox
    Friend WithEvents tb销售价 As System.Windows.Forms.TextBox
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents TimerPRG As System.Windows.Forms.Timer
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TimerTimeOut As System.Windows.Forms.Timer
    Friend WithEvents btn停止更新 As System.Windows.Forms.Button
    Friend WithEvents btn设置 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPrice As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxProductUpdateOnlyPriceNoSame As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductUpdateTimeOutDirect As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductUpdateLowPrice As System.Windows.Forms.CheckBox
    Friend WithEvents ProductNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
