Namespace tienda_Sql
Partial Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.CheckBox139.Checked = My.MySettings.Default.ManualActivateFacturaID3
        Me.CheckBox139.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ManualActivateFacturaID3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox139.Location = New System.Drawing.Point(460, 57)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(146, 34)
        Me.CheckBox139.TabIndex = 196
        Me.CheckBox139.Text = "手动启动指定客户" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "发票编号序列"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(32, 62)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(157, 15)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "指定客户发票编号前缀"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(30, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(227, 15)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Visa付款/默认客户发票编号前缀"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "F3_Txt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(301, 59)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(123, 24)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = My.MySettings.Default.F3_Txt
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "F2_Txt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(300, 27)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(124, 24)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Text = My.MySettings.Default.F2_Txt
        '
        'TabPageAlmacen
        '
        Me.TabPageAlmacen.BackColor = System.Drawing.Color.White
        Me.TabPageAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageAlmacen.Controls.Add(Me.CheckBoxStrictMode)
        Me.TabPageAlmacen.Controls.Add(Me.CheckBox104)
        Me.TabPageAlmacen.Controls.Add(Me.LinkLabel9)
        Me.TabPageAlmacen.Controls.Add(Me.ComboBoxDefaultAlmacen)
        Me.TabPageAlmacen.Controls.Add(Me.CheckBox24)
        Me.TabPageAlmacen.Controls.Add(Me.B0017_V_Stock_CheckBox)
        Me.TabPageAlmacen.Controls.Add(Me.CheckBox35)
        Me.TabPageAlmacen.Controls.Add(Me.CheckBoxFacturaNoStock)
        Me.TabPageAlmacen.Controls.Add(Me.CheckBox50)
        Me.TabPageAlmacen.Location = New System.Drawing.Point(4, 24)
        Me.TabPageAlmacen.Name = "TabPageAlmacen"
        Me.TabPageAlmacen.Size = New System.Drawing.Size(713, 516)
        Me.TabPageAlmacen.TabIndex = 4
        Me.TabPageAlmacen.Text = "库位/库存"
        Me.TabPageAlmacen.UseVisualStyleBackColor = True
        '
        'CheckBoxStrictMode
        '
        Me.CheckBoxStrictMode.AutoSize = True
        Me.CheckBoxStrictMode.ForeColor = System.Drawing.Color.Navy
        Me.CheckBoxStrictMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxStrictMode.Location = New System.Drawing.Point(30, 177)
        Me.CheckBoxStrictMode.Name = "CheckBoxStrictMode"
        Me.CheckBoxStrictMode.Size = New System.Drawing.Size(116, 19)
        Me.CheckBoxStrictMode.TabIndex = 179
        Me.CheckBoxStrictMode.Text = "数据严格模式"
        Me.CheckBoxStrictMode.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Checked = My.MySettings.Default.OrderCountNegativeIsBroken
        Me.CheckBox104.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderCountNegativeIsBroken", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox104.Location = New System.Drawing.Point(30, 152)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(387, 19)
        Me.CheckBox104.TabIndex = 178
        Me.CheckBox104.Text = "销售输入负数提示退货或者报损(报损数量不退回库存)"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel9.Location = New System.Drawing.Point(368, 26)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(67, 15)
        Me.LinkLabel9.TabIndex = 177
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "设置库位"
        '
        'ComboBoxDefaultAlmacen
        '
        Me.ComboBoxDefaultAlmacen.DisplayMember = "stock_ID"
        Me.ComboBoxDefaultAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBoxDefaultAlmacen.FormattingEnabled = True
        Me.ComboBoxDefaultAlmacen.Location = New System.Drawing.Point(199, 23)
        Me.ComboBoxDefaultAlmacen.Name = "ComboBoxDefaultAlmacen"
        Me.ComboBoxDefaultAlmacen.Size = New System.Drawing.Size(152, 23)
        Me.ComboBoxDefaultAlmacen.TabIndex = 167
        Me.ComboBoxDefaultAlmacen.ValueMember = "id"
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = My.MySettings.Default.OrderCheckStockInDefaultAlmacen
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderCheckStockInDefaultAlmacen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox24.Location = New System.Drawing.Point(30, 30)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(154, 16)
        Me.CheckBox24.TabIndex = 169
        Me.CheckBox24.Text = "销售查询默认库位库存"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'B0017_V_Stock_CheckBox
        '
        Me.B0017_V_Stock_CheckBox.AutoSize = True
        Me.B0017_V_Stock_CheckBox.Checked = My.MySettings.Default.V_Stock
        Me.B0017_V_Stock_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "V_Stock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0017_V_Stock_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0017_V_Stock_CheckBox.Location = New System.Drawing.Point(30, 127)
        Me.B0017_V_Stock_CheckBox.Name = "B0017_V_Stock_CheckBox"
        Me.B0017_V_Stock_CheckBox.Size = New System.Drawing.Size(199, 19)
        Me.B0017_V_Stock_CheckBox.TabIndex = 66
        Me.B0017_V_Stock_CheckBox.Text = "主界面-商品显示库位管理"
        Me.B0017_V_Stock_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = My.MySettings.Default.OrderCheckStock
        Me.CheckBox35.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderCheckStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox35.Location = New System.Drawing.Point(30, 52)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox35.TabIndex = 170
        Me.CheckBox35.Text = "查询库存"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBoxFacturaNoStock
        '
        Me.CheckBoxFacturaNoStock.AutoSize = True
        Me.CheckBoxFacturaNoStock.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxFacturaNoStock.Checked = My.MySettings.Default.FacturaNoStock
        Me.CheckBoxFacturaNoStock.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FacturaNoStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxFacturaNoStock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFacturaNoStock.Location = New System.Drawing.Point(30, 102)
        Me.CheckBoxFacturaNoStock.Name = "CheckBoxFacturaNoStock"
        Me.CheckBoxFacturaNoStock.Size = New System.Drawing.Size(341, 19)
        Me.CheckBoxFacturaNoStock.TabIndex = 40
        Me.CheckBoxFacturaNoStock.Text = "打印发票不扣库存＊打勾系统将会转成手工作账"
        Me.CheckBoxFacturaNoStock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxFacturaNoStock.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = My.MySettings.Default.OrderNOPerStockF
        Me.CheckBox50.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderNOPerStockF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox50.Location = New System.Drawing.Point(30, 77)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(101, 19)
        Me.CheckBox50.TabIndex = 176
        Me.CheckBox50.Text = "禁止负库存"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.CheckBox148)
        Me.TabPage1.Controls.Add(Me.CheckBox147)
        Me.TabPage1.Controls.Add(Me.CheckBox145)
        Me.TabPage1.Controls.Add(Me.btnPrnTest)
        Me.TabPage1.Controls.Add(Me.Label99)
        Me.TabPage1.Controls.Add(Me.BoxPrinterED)
        Me.TabPage1.Controls.Add(Me.CheckBox143)
        Me.TabPage1.Controls.Add(Me.CheckBox142)
        Me.TabPage1.Controls.Add(Me.CheckBox134)
        Me.TabPage1.Controls.Add(Me.CheckBox133)
        Me.TabPage1.Controls.Add(Me.CheckBox103)
        Me.TabPage1.Controls.Add(Me.CheckBox100)
        Me.TabPage1.Controls.Add(Me.CheckBoxPuntoEnCode)
        Me.TabPage1.Controls.Add(Me.CheckBox40)
        Me.TabPage1.Controls.Add(Me.CheckBox65)
        Me.TabPage1.Controls.Add(Me.LinkLabel7)
        Me.TabPage1.Controls.Add(Me.CheckBox51)
        Me.TabPage1.Controls.Add(Me.CheckBox54)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(713, 516)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "客户"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Checked = My.MySettings.Default.UseLocalPrinter
        Me.CheckBox148.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseLocalPrinter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox148.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox148.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox148.Location = New System.Drawing.Point(352, 357)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox148.TabIndex = 213
        Me.CheckBox148.Text = "使用本地打印机"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox147.Checked = My.MySettings.Default.OrdersAutoPrintEDticket
        Me.CheckBox147.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersAutoPrintEDticket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox147.Location = New System.Drawing.Point(30, 329)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(176, 19)
        Me.CheckBox147.TabIndex = 212
        Me.CheckBox147.Text = "自动打印推销员折扣单"
        Me.CheckBox147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox145.Checked = My.MySettings.Default.OrderForceSelectClient
        Me.CheckBox145.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderForceSelectClient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox145.Location = New System.Drawing.Point(30, 355)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(191, 19)
        Me.CheckBox145.TabIndex = 211
        Me.CheckBox145.Text = "销售开单前强制选择客户"
        Me.CheckBox145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'btnPrnTest
        '
        Me.btnPrnTest.BackColor = System.Drawing.Color.DarkGray
        Me.btnPrnTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrnTest.ForeColor = System.Drawing.Color.White
        Me.btnPrnTest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPrnTest.Location = New System.Drawing.Point(609, 322)
        Me.btnPrnTest.Name = "btnPrnTest"
        Me.btnPrnTest.Size = New System.Drawing.Size(75, 33)
        Me.btnPrnTest.TabIndex = 210
        Me.btnPrnTest.Text = "测试"
        Me.btnPrnTest.UseVisualStyleBackColor = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(238, 331)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(98, 15)
        Me.Label99.TabIndex = 209
        Me.Label99.Text = "ED折扣打印机"
        '
        'BoxPrinterED
        '
        Me.BoxPrinterED.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PrinterED", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BoxPrinterED.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BoxPrinterED.FormattingEnabled = True
        Me.BoxPrinterED.Location = New System.Drawing.Point(352, 328)
        Me.BoxPrinterED.Name = "BoxPrinterED"
        Me.BoxPrinterED.Size = New System.Drawing.Size(232, 23)
        Me.BoxPrinterED.TabIndex = 208
        Me.BoxPrinterED.Text = My.MySettings.Default.PrinterED
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Checked = My.MySettings.Default.LockTaxStyle
        Me.CheckBox143.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockTaxStyle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox143.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "UseEmployyeComisionWithBase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox143.Enabled = My.MySettings.Default.UseEmployyeComisionWithBase
        Me.CheckBox143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox143.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox143.Location = New System.Drawing.Point(51, 279)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(147, 16)
        Me.CheckBox143.TabIndex = 207
        Me.CheckBox143.Text = "*锁定税收机制必须启用"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox142.Checked = My.MySettings.Default.UseEDx
        Me.CheckBox142.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseEDx", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox142.Location = New System.Drawing.Point(30, 305)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox142.TabIndex = 206
        Me.CheckBox142.Text = "推销员折扣相乘"
        Me.CheckBox142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Checked = My.MySettings.Default.CheckBoxTaxDetailsAlb
        Me.CheckBox134.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxTaxDetailsAlb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox134.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "UseEmployyeComisionWithBase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox134.Enabled = My.MySettings.Default.UseEmployyeComisionWithBase
        Me.CheckBox134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox134.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox134.Location = New System.Drawing.Point(51, 257)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(117, 16)
        Me.CheckBox134.TabIndex = 205
        Me.CheckBox134.Text = "*ALB税率必须启用"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Checked = My.MySettings.Default.UseEmployyeComisionWithBase
        Me.CheckBox133.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseEmployyeComisionWithBase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox133.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "UseEmployyeComision", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox133.Enabled = My.MySettings.Default.UseEmployyeComision
        Me.CheckBox133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox133.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox133.Location = New System.Drawing.Point(51, 235)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(153, 16)
        Me.CheckBox133.TabIndex = 204
        Me.CheckBox133.Text = "使用base计算销售员提成"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox103.Checked = My.MySettings.Default.UseEmployyeComision
        Me.CheckBox103.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseEmployyeComision", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox103.Location = New System.Drawing.Point(30, 210)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox103.TabIndex = 201
        Me.CheckBox103.Text = "启用销售员提成"
        Me.CheckBox103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox100.Checked = My.MySettings.Default.CusPriceTrack
        Me.CheckBox100.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CusPriceTrack", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox100.Location = New System.Drawing.Point(30, 155)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox100.TabIndex = 200
        Me.CheckBox100.Text = "启用价格跟踪"
        Me.CheckBox100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBoxPuntoEnCode
        '
        Me.CheckBoxPuntoEnCode.AutoSize = True
        Me.CheckBoxPuntoEnCode.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxPuntoEnCode.Checked = My.MySettings.Default.PuntoEnCode
        Me.CheckBoxPuntoEnCode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PuntoEnCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPuntoEnCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPuntoEnCode.Location = New System.Drawing.Point(30, 130)
        Me.CheckBoxPuntoEnCode.Name = "CheckBoxPuntoEnCode"
        Me.CheckBoxPuntoEnCode.Size = New System.Drawing.Size(116, 19)
        Me.CheckBoxPuntoEnCode.TabIndex = 199
        Me.CheckBoxPuntoEnCode.Text = "启用积分加密"
        Me.CheckBoxPuntoEnCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxPuntoEnCode.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Checked = My.MySettings.Default.CusAlwaysDelEnable
        Me.CheckBox40.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CusAlwaysDelEnable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox40.Location = New System.Drawing.Point(30, 80)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox40.TabIndex = 198
        Me.CheckBox40.Text = "强制删除带账目客户"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox65.Checked = My.MySettings.Default.log_showprosecc
        Me.CheckBox65.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "log_showprosecc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox65.Location = New System.Drawing.Point(30, 105)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(146, 19)
        Me.CheckBox65.TabIndex = 197
        Me.CheckBox65.Text = "销售显示结账进程"
        Me.CheckBox65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel7.Location = New System.Drawing.Point(50, 181)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(101, 15)
        Me.LinkLabel7.TabIndex = 196
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "HTTP/FTP设置"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Checked = My.MySettings.Default.CusLogModiDelOldLog
        Me.CheckBox51.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CusLogModiDelOldLog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox51.Location = New System.Drawing.Point(30, 55)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(206, 19)
        Me.CheckBox51.TabIndex = 195
        Me.CheckBox51.Text = "编辑单据删除旧的流水记录"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = My.MySettings.Default.CusLogEnable
        Me.CheckBox54.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CusLogEnable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox54.Location = New System.Drawing.Point(30, 30)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(146, 19)
        Me.CheckBox54.TabIndex = 194
        Me.CheckBox54.Text = "启用客户流水记录"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox140)
        Me.TabPage2.Controls.Add(Me.Label107)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA2)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA11)
        Me.TabPage2.Controls.Add(Me.LinkLabel18)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA21)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA31)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA1)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA3)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA01)
        Me.TabPage2.Controls.Add(Me.textboxOrdersDtoLevelA0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(713, 516)
        Me.TabPage2.TabIndex = 9
        Me.TabPage2.Text = "其他"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Checked = My.MySettings.Default.OrdersDtoLevelA0
        Me.CheckBox140.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDtoLevelA0", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox140.Location = New System.Drawing.Point(145, 30)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox140.TabIndex = 1177
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(31, 30)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(119, 12)
        Me.Label107.TabIndex = 1168
        Me.Label107.Text = "折扣=单据金额>定额 "
        '
        'textboxOrdersDtoLevelA2
        '
        Me.textboxOrdersDtoLevelA2.BackColor = System.Drawing.Color.Orange
        Me.textboxOrdersDtoLevelA2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA2.Location = New System.Drawing.Point(347, 27)
        Me.textboxOrdersDtoLevelA2.Name = "textboxOrdersDtoLevelA2"
        Me.textboxOrdersDtoLevelA2.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA2.TabIndex = 1172
        Me.textboxOrdersDtoLevelA2.Text = "100"
        Me.textboxOrdersDtoLevelA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA11
        '
        Me.textboxOrdersDtoLevelA11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA11.Location = New System.Drawing.Point(305, 27)
        Me.textboxOrdersDtoLevelA11.Name = "textboxOrdersDtoLevelA11"
        Me.textboxOrdersDtoLevelA11.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA11.TabIndex = 1171
        Me.textboxOrdersDtoLevelA11.Text = "0"
        Me.textboxOrdersDtoLevelA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.LinkLabel18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel18.Location = New System.Drawing.Point(524, 30)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel18.TabIndex = 1176
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "测试"
        '
        'textboxOrdersDtoLevelA21
        '
        Me.textboxOrdersDtoLevelA21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA21.Location = New System.Drawing.Point(389, 27)
        Me.textboxOrdersDtoLevelA21.Name = "textboxOrdersDtoLevelA21"
        Me.textboxOrdersDtoLevelA21.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA21.TabIndex = 1173
        Me.textboxOrdersDtoLevelA21.Text = "0"
        Me.textboxOrdersDtoLevelA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA31
        '
        Me.textboxOrdersDtoLevelA31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA31.Location = New System.Drawing.Point(473, 27)
        Me.textboxOrdersDtoLevelA31.Name = "textboxOrdersDtoLevelA31"
        Me.textboxOrdersDtoLevelA31.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA31.TabIndex = 1175
        Me.textboxOrdersDtoLevelA31.Text = "0"
        Me.textboxOrdersDtoLevelA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA1
        '
        Me.textboxOrdersDtoLevelA1.BackColor = System.Drawing.Color.Orange
        Me.textboxOrdersDtoLevelA1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA1.Location = New System.Drawing.Point(263, 27)
        Me.textboxOrdersDtoLevelA1.Name = "textboxOrdersDtoLevelA1"
        Me.textboxOrdersDtoLevelA1.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA1.TabIndex = 1170
        Me.textboxOrdersDtoLevelA1.Text = "50"
        Me.textboxOrdersDtoLevelA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA3
        '
        Me.textboxOrdersDtoLevelA3.BackColor = System.Drawing.Color.Orange
        Me.textboxOrdersDtoLevelA3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA3.Location = New System.Drawing.Point(431, 27)
        Me.textboxOrdersDtoLevelA3.Name = "textboxOrdersDtoLevelA3"
        Me.textboxOrdersDtoLevelA3.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA3.TabIndex = 1174
        Me.textboxOrdersDtoLevelA3.Text = "200"
        Me.textboxOrdersDtoLevelA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA01
        '
        Me.textboxOrdersDtoLevelA01.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA01.Location = New System.Drawing.Point(221, 27)
        Me.textboxOrdersDtoLevelA01.Name = "textboxOrdersDtoLevelA01"
        Me.textboxOrdersDtoLevelA01.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA01.TabIndex = 1169
        Me.textboxOrdersDtoLevelA01.Text = "0"
        Me.textboxOrdersDtoLevelA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textboxOrdersDtoLevelA0
        '
        Me.textboxOrdersDtoLevelA0.BackColor = System.Drawing.Color.Orange
        Me.textboxOrdersDtoLevelA0.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.textboxOrdersDtoLevelA0.Location = New System.Drawing.Point(179, 27)
        Me.textboxOrdersDtoLevelA0.Name = "textboxOrdersDtoLevelA0"
        Me.textboxOrdersDtoLevelA0.Size = New System.Drawing.Size(35, 21)
        Me.textboxOrdersDtoLevelA0.TabIndex = 1167
        Me.textboxOrdersDtoLevelA0.Text = "20"
        Me.textboxOrdersDtoLevelA0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UcOrdersSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.B00TabControlSale)
        Me.Name = "UcOrdersSettings"
        Me.Size = New System.Drawing.Size(721, 544)
        Me.B00TabControlSale.ResumeLayout(False)
        Me.B001TabPageInterFace.ResumeLayout(False)
        Me.B001TabPageInterFace.PerformLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B00231_AutoSaveOrderingInv_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B0013_MainSaleDiamelBits_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B0014_TicketCantDemil_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePrinterA4.ResumeLayout(False)
        Me.TabPagePrinterA4.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDownFacturaP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAlbaranP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePrinterTicket.ResumeLayout(False)
        Me.TabPagePrinterTicket.PerformLayout()
        Me.TabPageVenta.ResumeLayout(False)
        Me.TabPageVenta.PerformLayout()
        Me.TabPageInput.ResumeLayout(False)
        Me.TabPageInput.PerformLayout()
        Me.TabPageDto.ResumeLayout(False)
        Me.TabPageDto.PerformLayout()
        CType(Me.NumericUpDownOrderValeUseDateLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageReport.ResumeLayout(False)
        Me.TabPageReport.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPageAlmacen.ResumeLayout(False)
        Me.TabPageAlmacen.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
