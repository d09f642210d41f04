Namespace tienda_Sql
Partial Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.TabPageInput.Controls.Add(Me.Label35)
        Me.TabPageInput.Controls.Add(Me.Label3)
        Me.TabPageInput.Controls.Add(Me.Label41)
        Me.TabPageInput.Controls.Add(Me.Label39)
        Me.TabPageInput.Controls.Add(Me.Label38)
        Me.TabPageInput.Location = New System.Drawing.Point(4, 24)
        Me.TabPageInput.Name = "TabPageInput"
        Me.TabPageInput.Size = New System.Drawing.Size(713, 516)
        Me.TabPageInput.TabIndex = 3
        Me.TabPageInput.Text = "输入停留"
        Me.TabPageInput.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(29, 293)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(385, 30)
        Me.Label92.TabIndex = 178
        Me.Label92.Text = "说明:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "销售员的[进货/成本/店长]权限关闭才能启用[只读]功能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBoxFixYDiscount
        '
        Me.CheckBoxFixYDiscount.AutoSize = True
        Me.CheckBoxFixYDiscount.Checked = My.MySettings.Default.CheckBoxFixYDiscount
        Me.CheckBoxFixYDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxFixYDiscount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxFixYDiscount.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxFixYDiscount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFixYDiscount.Location = New System.Drawing.Point(199, 247)
        Me.CheckBoxFixYDiscount.Name = "CheckBoxFixYDiscount"
        Me.CheckBoxFixYDiscount.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxFixYDiscount.TabIndex = 177
        Me.CheckBoxFixYDiscount.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(29, 246)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 15)
        Me.Label97.TabIndex = 176
        Me.Label97.Text = "列固定"
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Checked = My.MySettings.Default.ShowLineNumberOrder
        Me.CheckBox116.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowLineNumberOrder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox116.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox116.Location = New System.Drawing.Point(108, 442)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox116.TabIndex = 175
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(29, 442)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(67, 15)
        Me.Label95.TabIndex = 174
        Me.Label95.Text = "显示行号"
        '
        'CheckBoxOnlyReadUnitPriceExceptManager
        '
        Me.CheckBoxOnlyReadUnitPriceExceptManager.AutoSize = True
        Me.CheckBoxOnlyReadUnitPriceExceptManager.Checked = My.MySettings.Default.OnlyReadUnitPriceExceptManager
        Me.CheckBoxOnlyReadUnitPriceExceptManager.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadUnitPriceExceptManager", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOnlyReadUnitPriceExceptManager.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxOnlyReadUnitPriceExceptManager.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOnlyReadUnitPriceExceptManager.Location = New System.Drawing.Point(152, 194)
        Me.CheckBoxOnlyReadUnitPriceExceptManager.Name = "CheckBoxOnlyReadUnitPriceExceptManager"
        Me.CheckBoxOnlyReadUnitPriceExceptManager.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxOnlyReadUnitPriceExceptManager.TabIndex = 173
        Me.CheckBoxOnlyReadUnitPriceExceptManager.UseVisualStyleBackColor = True
        '
        'CheckBoxOnlyReadDiscountExceptManager
        '
        Me.CheckBoxOnlyReadDiscountExceptManager.AutoSize = True
        Me.CheckBoxOnlyReadDiscountExceptManager.Checked = My.MySettings.Default.OnlyReadDiscountExceptManager
        Me.CheckBoxOnlyReadDiscountExceptManager.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadDiscountExceptManager", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOnlyReadDiscountExceptManager.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxOnlyReadDiscountExceptManager.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOnlyReadDiscountExceptManager.Location = New System.Drawing.Point(199, 194)
        Me.CheckBoxOnlyReadDiscountExceptManager.Name = "CheckBoxOnlyReadDiscountExceptManager"
        Me.CheckBoxOnlyReadDiscountExceptManager.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxOnlyReadDiscountExceptManager.TabIndex = 172
        Me.CheckBoxOnlyReadDiscountExceptManager.UseVisualStyleBackColor = True
        '
        'CheckBoxOnlyReadQuantityExceptManager
        '
        Me.CheckBoxOnlyReadQuantityExceptManager.AutoSize = True
        Me.CheckBoxOnlyReadQuantityExceptManager.Checked = My.MySettings.Default.OnlyReadQuantityExceptManager
        Me.CheckBoxOnlyReadQuantityExceptManager.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadQuantityExceptManager", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOnlyReadQuantityExceptManager.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxOnlyReadQuantityExceptManager.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOnlyReadQuantityExceptManager.Location = New System.Drawing.Point(108, 194)
        Me.CheckBoxOnlyReadQuantityExceptManager.Name = "CheckBoxOnlyReadQuantityExceptManager"
        Me.CheckBoxOnlyReadQuantityExceptManager.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxOnlyReadQuantityExceptManager.TabIndex = 171
        Me.CheckBoxOnlyReadQuantityExceptManager.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(29, 188)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(67, 30)
        Me.Label94.TabIndex = 170
        Me.Label94.Text = "单行只读" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "店长例外"
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Checked = My.MySettings.Default.OrderStopUse3Units
        Me.CheckBox111.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderStopUse3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox111.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox111.Location = New System.Drawing.Point(424, 54)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox111.TabIndex = 169
        Me.CheckBox111.Text = "停"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Checked = My.MySettings.Default.OrderStopDoubleUnits
        Me.CheckBox110.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderStopDoubleUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox110.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox110.Location = New System.Drawing.Point(312, 54)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox110.TabIndex = 168
        Me.CheckBox110.Text = "停"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Checked = My.MySettings.Default.OrderShowDtoPrice
        Me.CheckBox108.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderShowDtoPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox108.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox108.Location = New System.Drawing.Point(506, 56)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox108.TabIndex = 164
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox3Units
        '
        Me.CheckBox3Units.AutoSize = True
        Me.CheckBox3Units.Checked = My.MySettings.Default.Use3Units
        Me.CheckBox3Units.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3Units.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox3Units.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3Units.Location = New System.Drawing.Point(394, 56)
        Me.CheckBox3Units.Name = "CheckBox3Units"
        Me.CheckBox3Units.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3Units.TabIndex = 156
        Me.CheckBox3Units.UseVisualStyleBackColor = True
        '
        'CheckBoxDoubleUnits
        '
        Me.CheckBoxDoubleUnits.AutoSize = True
        Me.CheckBoxDoubleUnits.Checked = My.MySettings.Default.DoubleUnits
        Me.CheckBoxDoubleUnits.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DoubleUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDoubleUnits.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxDoubleUnits.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDoubleUnits.Location = New System.Drawing.Point(284, 56)
        Me.CheckBoxDoubleUnits.Name = "CheckBoxDoubleUnits"
        Me.CheckBoxDoubleUnits.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxDoubleUnits.TabIndex = 155
        Me.CheckBoxDoubleUnits.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Checked = My.MySettings.Default.HideDiscount
        Me.CheckBox109.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HideDiscount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox109.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox109.Location = New System.Drawing.Point(200, 144)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox109.TabIndex = 167
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = My.MySettings.Default.OnlyReadUnitPrice
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadUnitPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox13.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox13.Location = New System.Drawing.Point(152, 98)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 163
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Checked = My.MySettings.Default.OnlyReadDiscount
        Me.CheckBox105.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadDiscount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox105.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox105.Location = New System.Drawing.Point(199, 98)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox105.TabIndex = 162
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Checked = My.MySettings.Default.OnlyReadQuantity
        Me.CheckBox106.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyReadQuantity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox106.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox106.Location = New System.Drawing.Point(108, 98)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox106.TabIndex = 161
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBoxUnitPrice
        '
        Me.CheckBoxUnitPrice.AutoSize = True
        Me.CheckBoxUnitPrice.Checked = My.MySettings.Default.UnitPrice
        Me.CheckBoxUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UnitPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUnitPrice.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxUnitPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxUnitPrice.Location = New System.Drawing.Point(152, 56)
        Me.CheckBoxUnitPrice.Name = "CheckBoxUnitPrice"
        Me.CheckBoxUnitPrice.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxUnitPrice.TabIndex = 12
        Me.CheckBoxUnitPrice.UseVisualStyleBackColor = True
        '
        'CheckBoxDiscount
        '
        Me.CheckBoxDiscount.AutoSize = True
        Me.CheckBoxDiscount.Checked = My.MySettings.Default.Discount
        Me.CheckBoxDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Discount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDiscount.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxDiscount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDiscount.Location = New System.Drawing.Point(199, 56)
        Me.CheckBoxDiscount.Name = "CheckBoxDiscount"
        Me.CheckBoxDiscount.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxDiscount.TabIndex = 11
        Me.CheckBoxDiscount.UseVisualStyleBackColor = True
        '
        'CheckBoxQuantity
        '
        Me.CheckBoxQuantity.AutoSize = True
        Me.CheckBoxQuantity.Checked = My.MySettings.Default.Quantity
        Me.CheckBoxQuantity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQuantity.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Quantity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxQuantity.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxQuantity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxQuantity.Location = New System.Drawing.Point(108, 56)
        Me.CheckBoxQuantity.Name = "CheckBoxQuantity"
        Me.CheckBoxQuantity.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxQuantity.TabIndex = 2
        Me.CheckBoxQuantity.UseVisualStyleBackColor = True
        '
        'CheckBoxSaleBuFix
        '
        Me.CheckBoxSaleBuFix.AutoSize = True
        Me.CheckBoxSaleBuFix.Checked = My.MySettings.Default.DoubleUnitsFixRule
        Me.CheckBoxSaleBuFix.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DoubleUnitsFixRule", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSaleBuFix.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "DoubleUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSaleBuFix.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBoxSaleBuFix.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSaleBuFix.Location = New System.Drawing.Point(284, 98)
        Me.CheckBoxSaleBuFix.Name = "CheckBoxSaleBuFix"
        Me.CheckBoxSaleBuFix.Size = New System.Drawing.Size(193, 19)
        Me.CheckBoxSaleBuFix.TabIndex = 159
        Me.CheckBoxSaleBuFix.Text = "*使用固定'包/件'规则。"
        Me.CheckBoxSaleBuFix.UseVisualStyleBackColor = True
        Me.CheckBoxSaleBuFix.Visible = My.MySettings.Default.DoubleUnits
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(29, 144)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(37, 15)
        Me.Label81.TabIndex = 166
        Me.Label81.Text = "隐藏"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(484, 30)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(82, 15)
        Me.Label80.TabIndex = 165
        Me.Label80.Text = "显示折后价"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(29, 98)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(37, 15)
        Me.Label65.TabIndex = 160
        Me.Label65.Text = "只读"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(372, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(98, 15)
        Me.Label51.TabIndex = 158
        Me.Label51.Text = "使用单位""箱"""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(98, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 15)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "数量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(256, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 15)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "使用单位""包"""
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(29, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(37, 15)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "销售"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(145, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "单价"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(192, 30)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 15)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "折扣"
        '
        'TabPageDto
        '
        Me.TabPageDto.BackColor = System.Drawing.Color.White
        Me.TabPageDto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageDto.Controls.Add(Me.LinkLabel11)
        Me.TabPageDto.Controls.Add(Me.CheckBoxEmployEditVIPID)
        Me.TabPageDto.Controls.Add(Me.CheckBoxOrderReturnToPrepago)
        Me.TabPageDto.Controls.Add(Me.LinkLabel16)
        Me.TabPageDto.Controls.Add(Me.LinkLabel10)
        Me.TabPageDto.Controls.Add(Me.Label34)
        Me.TabPageDto.Controls.Add(Me.TextBox12)
        Me.TabPageDto.Controls.Add(Me.Label78)
        Me.TabPageDto.Controls.Add(Me.PUNTOServer_TextBox10)
        Me.TabPageDto.Controls.Add(Me.String1TextBox)
        Me.TabPageDto.Controls.Add(Me.TextBox8)
        Me.TabPageDto.Controls.Add(Me.Label75)
        Me.TabPageDto.Controls.Add(Me.Label24)
        Me.TabPageDto.Controls.Add(Me.CheckBox12)
        Me.TabPageDto.Controls.Add(Me.Label14)
        Me.TabPageDto.Controls.Add(Me.Label47)
        Me.TabPageDto.Controls.Add(Me.Label74)
        Me.TabPageDto.Controls.Add(Me.CheckBoxPuntoRemoteUse)
        Me.TabPageDto.Controls.Add(Me.CheckBox99)
        Me.TabPageDto.Controls.Add(Me.CheckBoxvale)
        Me.TabPageDto.Controls.Add(Me.NumericUpDownOrderValeUseDateLimit)
        Me.TabPageDto.Controls.Add(Me.NumericUpDown2)
        Me.TabPageDto.Controls.Add(Me.CheckBoxOrdersPunto1)
        Me.TabPageDto.Controls.Add(Me.CheckBox45)
        Me.TabPageDto.Controls.Add(Me.CheckBox67)
        Me.TabPageDto.Controls.Add(Me.RemotePunto_CheckBox66)
        Me.TabPageDto.Controls.Add(Me.PUNTOServerDDNS_CheckBox65)
        Me.TabPageDto.Controls.Add(Me.NumericUpDown19)
        Me.TabPageDto.Controls.Add(Me.Orders_CheckBoxDtoOnTicket)
        Me.TabPageDto.Controls.Add(Me.NumericUpDown16)
        Me.TabPageDto.Controls.Add(Me.CheckBox62)
        Me.TabPageDto.Controls.Add(Me.CheckBox60)
        Me.TabPageDto.Controls.Add(Me.NumericUpDown7)
        Me.TabPageDto.Controls.Add(Me.CheckBox58)
        Me.TabPageDto.Controls.Add(Me.CheckBox11)
        Me.TabPageDto.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDto.Name = "TabPageDto"
        Me.TabPageDto.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDto.Size = New System.Drawing.Size(713, 516)
        Me.TabPageDto.TabIndex = 0
        Me.TabPageDto.Text = "折扣/积分"
        Me.TabPageDto.UseVisualStyleBackColor = True
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel11.Location = New System.Drawing.Point(570, 31)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(97, 15)
        Me.LinkLabel11.TabIndex = 1071
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "销售折扣规则"
        '
        'CheckBoxEmployEditVIPID
        '
        Me.CheckBoxEmployEditVIPID.AutoSize = True
        Me.CheckBoxEmployEditVIPID.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "RemotePunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxEmployEditVIPID.Enabled = My.MySettings.Default.RemotePunto
        Me.CheckBoxEmployEditVIPID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxEmployEditVIPID.Location = New System.Drawing.Point(450, 453)
        Me.CheckBoxEmployEditVIPID.Name = "CheckBoxEmployEditVIPID"
        Me.CheckBoxEmployEditVIPID.Size = New System.Drawing.Size(260, 19)
        Me.CheckBoxEmployEditVIPID.TabIndex = 1070
        Me.CheckBoxEmployEditVIPID.Text = "无编辑权限销售员可以编辑VIP编号"
        Me.CheckBoxEmployEditVIPID.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderReturnToPrepago
        '
        Me.CheckBoxOrderReturnToPrepago.AutoSize = True
        Me.CheckBoxOrderReturnToPrepago.Checked = My.MySettings.Default.OrderReturnToPrepago
        Me.CheckBoxOrderReturnToPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReturnToPrepago", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderReturnToPrepago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderReturnToPrepago.Location = New System.Drawing.Point(461, 244)
        Me.CheckBoxOrderReturnToPrepago.Name = "CheckBoxOrderReturnToPrepago"
        Me.CheckBoxOrderReturnToPrepago.Size = New System.Drawing.Size(245, 19)
        Me.CheckBoxOrderReturnToPrepago.TabIndex = 1069
        Me.CheckBoxOrderReturnToPrepago.Text = "退款显示选项""退至VIP预付款"""
        Me.CheckBoxOrderReturnToPrepago.UseVisualStyleBackColor = True
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel16.Location = New System.Drawing.Point(333, 300)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(83, 15)
        Me.LinkLabel16.TabIndex = 1068
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "[链接助手]"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.LinkLabel10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel10.Location = New System.Drawing.Point(592, 217)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel10.TabIndex = 1066
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "测试积分"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(30, 424)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(175, 15)
        Me.Label34.TabIndex = 1061
        Me.Label34.Text = "VALE单最长使用期限(天)"
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "VIP_Dto_WZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Location = New System.Drawing.Point(93, 184)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(29, 24)
        Me.TextBox12.TabIndex = 58
        Me.TextBox12.Text = My.MySettings.Default.VIP_Dto_WZ
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(30, 395)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(37, 15)
        Me.Label78.TabIndex = 1056
        Me.Label78.Text = "超时"
        '
        'PUNTOServer_TextBox10
        '
        Me.PUNTOServer_TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PUNTOServer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PUNTOServer_TextBox10.Location = New System.Drawing.Point(30, 324)
        Me.PUNTOServer_TextBox10.Multiline = True
        Me.PUNTOServer_TextBox10.Name = "PUNTOServer_TextBox10"
        Me.PUNTOServer_TextBox10.Size = New System.Drawing.Size(662, 38)
        Me.PUNTOServer_TextBox10.TabIndex = 245
        Me.PUNTOServer_TextBox10.Text = My.MySettings.Default.PUNTOServer
        '
        'String1TextBox
        '
        Me.String1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Cus_Dto_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.String1TextBox.Location = New System.Drawing.Point(231, 130)
        Me.String1TextBox.Name = "String1TextBox"
        Me.String1TextBox.Size = New System.Drawing.Size(100, 24)
        Me.String1TextBox.TabIndex = 2
        Me.String1TextBox.Text = My.MySettings.Default.Cus_Dto_1
        Me.String1TextBox.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProductCanNotDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(231, 159)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 24)
        Me.TextBox8.TabIndex = 49
        Me.TextBox8.Text = My.MySettings.Default.ProductCanNotDto
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(60, 162)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(112, 15)
        Me.Label75.TabIndex = 48
        Me.Label75.Text = "非打折商品前缀"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(60, 135)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "客户自定义折扣卡前缀"
        Me.Label24.Visible = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox12.Location = New System.Drawing.Point(30, 85)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(306, 19)
        Me.CheckBox12.TabIndex = 24
        Me.CheckBox12.Text = "启用VIP折扣(在客户信息里设置对应折扣)"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(60, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(229, 15)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "VIP     %折扣对非打折商品无效"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(197, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(107, 15)
        Me.Label47.TabIndex = 23
        Me.Label47.Text = "(0.8既为八折)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(236, 216)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(92, 15)
        Me.Label74.TabIndex = 169
        Me.Label74.Text = " 元= 1 积分"
        '
        'CheckBoxPuntoRemoteUse
        '
        Me.CheckBoxPuntoRemoteUse.AutoSize = True
        Me.CheckBoxPuntoRemoteUse.Checked = My.MySettings.Default.PuntoRemoteUse
        Me.CheckBoxPuntoRemoteUse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPuntoRemoteUse.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PuntoRemoteUse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPuntoRemoteUse.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "RemotePunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPuntoRemoteUse.Enabled = My.MySettings.Default.RemotePunto
        Me.CheckBoxPuntoRemoteUse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPuntoRemoteUse.Location = New System.Drawing.Point(461, 274)
        Me.CheckBoxPuntoRemoteUse.Name = "CheckBoxPuntoRemoteUse"
        Me.CheckBoxPuntoRemoteUse.Size = New System.Drawing.Size(146, 19)
        Me.CheckBoxPuntoRemoteUse.TabIndex = 1067
        Me.CheckBoxPuntoRemoteUse.Text = "积分可与跨店使用"
        Me.CheckBoxPuntoRemoteUse.UseVisualStyleBackColor = True
        Me.CheckBoxPuntoRemoteUse.Visible = False
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Checked = My.MySettings.Default.OrderValeNoIncStarProducts
        Me.CheckBox99.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderValeNoIncStarProducts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox99.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.CheckBox99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox99.Location = New System.Drawing.Point(443, 218)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(143, 15)
        Me.CheckBox99.TabIndex = 1065
        Me.CheckBox99.Text = "不包含特殊/Oferta商品"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBoxvale
        '
        Me.CheckBoxvale.AutoSize = True
        Me.CheckBoxvale.Checked = My.MySettings.Default.printOrdersVale
        Me.CheckBoxvale.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "printOrdersVale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxvale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxvale.Location = New System.Drawing.Point(33, 453)
        Me.CheckBoxvale.Name = "CheckBoxvale"
        Me.CheckBoxvale.Size = New System.Drawing.Size(163, 19)
        Me.CheckBoxvale.TabIndex = 1064
        Me.CheckBoxvale.Text = "普通客户打印Vale单"
        Me.CheckBoxvale.UseVisualStyleBackColor = True
        '
        'NumericUpDownOrderValeUseDateLimit
        '
        Me.NumericUpDownOrderValeUseDateLimit.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderValeUseDateLimit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownOrderValeUseDateLimit.Location = New System.Drawing.Point(211, 420)
        Me.NumericUpDownOrderValeUseDateLimit.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownOrderValeUseDateLimit.Name = "NumericUpDownOrderValeUseDateLimit"
        Me.NumericUpDownOrderValeUseDateLimit.Size = New System.Drawing.Size(65, 24)
        Me.NumericUpDownOrderValeUseDateLimit.TabIndex = 1060
        Me.NumericUpDownOrderValeUseDateLimit.Value = My.MySettings.Default.OrderValeUseDateLimit
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "RemoteConnectTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown2.Location = New System.Drawing.Point(74, 393)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(71, 24)
        Me.NumericUpDown2.TabIndex = 1057
        Me.NumericUpDown2.Value = My.MySettings.Default.RemoteConnectTimeOut
        '
        'CheckBoxOrdersPunto1
        '
        Me.CheckBoxOrdersPunto1.AutoSize = True
        Me.CheckBoxOrdersPunto1.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "OrdersPunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrdersPunto1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPuntoDecimal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrdersPunto1.Enabled = My.MySettings.Default.OrdersPunto
        Me.CheckBoxOrdersPunto1.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.CheckBoxOrdersPunto1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrdersPunto1.Location = New System.Drawing.Point(358, 218)
        Me.CheckBoxOrdersPunto1.Name = "CheckBoxOrdersPunto1"
        Me.CheckBoxOrdersPunto1.Size = New System.Drawing.Size(79, 15)
        Me.CheckBoxOrdersPunto1.TabIndex = 251
        Me.CheckBoxOrdersPunto1.Text = "转两位小数"
        Me.CheckBoxOrdersPunto1.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Checked = My.MySettings.Default.OrderPuntoSaveToPreNoIncOthers
        Me.CheckBox45.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPuntoSaveToPreNoIncOthers", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox45.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.CheckBox45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox45.Location = New System.Drawing.Point(282, 274)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(124, 15)
        Me.CheckBox45.TabIndex = 250
        Me.CheckBox45.Text = "[其他]不存为预付款"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Checked = My.MySettings.Default.PUNTOSqlLocal
        Me.CheckBox67.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox67.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PUNTOSqlLocal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox67.Location = New System.Drawing.Point(30, 368)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(155, 19)
        Me.CheckBox67.TabIndex = 249
        Me.CheckBox67.Text = "优先查询本地VIP库"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'RemotePunto_CheckBox66
        '
        Me.RemotePunto_CheckBox66.AutoSize = True
        Me.RemotePunto_CheckBox66.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RemotePunto_CheckBox66.Checked = My.MySettings.Default.RemotePunto
        Me.RemotePunto_CheckBox66.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RemotePunto_CheckBox66.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemotePunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemotePunto_CheckBox66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RemotePunto_CheckBox66.Location = New System.Drawing.Point(30, 274)
        Me.RemotePunto_CheckBox66.Name = "RemotePunto_CheckBox66"
        Me.RemotePunto_CheckBox66.Size = New System.Drawing.Size(215, 19)
        Me.RemotePunto_CheckBox66.TabIndex = 248
        Me.RemotePunto_CheckBox66.Text = "启用远程积分以及VIP数据库"
        Me.RemotePunto_CheckBox66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RemotePunto_CheckBox66.UseVisualStyleBackColor = True
        '
        'PUNTOServerDDNS_CheckBox65
        '
        Me.PUNTOServerDDNS_CheckBox65.AutoSize = True
        Me.PUNTOServerDDNS_CheckBox65.Checked = My.MySettings.Default.PUNTOServerDDNS
        Me.PUNTOServerDDNS_CheckBox65.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PUNTOServerDDNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PUNTOServerDDNS_CheckBox65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PUNTOServerDDNS_CheckBox65.Location = New System.Drawing.Point(30, 299)
        Me.PUNTOServerDDNS_CheckBox65.Name = "PUNTOServerDDNS_CheckBox65"
        Me.PUNTOServerDDNS_CheckBox65.Size = New System.Drawing.Size(265, 19)
        Me.PUNTOServerDDNS_CheckBox65.TabIndex = 247
        Me.PUNTOServerDDNS_CheckBox65.Text = "DDNS. 例 : shop01.example,jalvitia,1433"
        Me.PUNTOServerDDNS_CheckBox65.UseVisualStyleBackColor = True
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderAllDtoPersent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown19.Location = New System.Drawing.Point(151, 55)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(43, 24)
        Me.NumericUpDown19.TabIndex = 173
        Me.NumericUpDown19.Value = My.MySettings.Default.OrderAllDtoPersent
        '
        'Orders_CheckBoxDtoOnTicket
        '
        Me.Orders_CheckBoxDtoOnTicket.AutoSize = True
        Me.Orders_CheckBoxDtoOnTicket.Checked = My.MySettings.Default.DtoOneTicket
        Me.Orders_CheckBoxDtoOnTicket.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Orders_CheckBoxDtoOnTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DtoOneTicket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Orders_CheckBoxDtoOnTicket.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Orders_CheckBoxDtoOnTicket.Location = New System.Drawing.Point(30, 30)
        Me.Orders_CheckBoxDtoOnTicket.Name = "Orders_CheckBoxDtoOnTicket"
        Me.Orders_CheckBoxDtoOnTicket.Size = New System.Drawing.Size(116, 19)
        Me.Orders_CheckBoxDtoOnTicket.TabIndex = 46
        Me.Orders_CheckBoxDtoOnTicket.Text = "启用整单折扣"
        Me.Orders_CheckBoxDtoOnTicket.UseVisualStyleBackColor = True
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderPuntoSaveToPreRate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown16.DecimalPlaces = 2
        Me.NumericUpDown16.Location = New System.Drawing.Point(165, 244)
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(65, 24)
        Me.NumericUpDown16.TabIndex = 172
        Me.NumericUpDown16.Value = My.MySettings.Default.OrderPuntoSaveToPreRate
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Checked = My.MySettings.Default.OrderPuntoSaveToPre
        Me.CheckBox62.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPuntoSaveToPre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox62.Location = New System.Drawing.Point(30, 244)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(334, 19)
        Me.CheckBox62.TabIndex = 171
        Me.CheckBox62.Text = "VIP账单金额的            %直接存为预付款"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.Checked = My.MySettings.Default.OrderProductUseP4Dto
        Me.CheckBox60.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderProductUseP4Dto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox60.Location = New System.Drawing.Point(30, 110)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(205, 22)
        Me.CheckBox60.TabIndex = 47
        Me.CheckBox60.Text = "启用商品售价4作为优惠价"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderPuntoRate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown7.Location = New System.Drawing.Point(165, 214)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(65, 24)
        Me.NumericUpDown7.TabIndex = 166
        Me.NumericUpDown7.Value = My.MySettings.Default.OrderPuntoRate
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Checked = My.MySettings.Default.OrdersPunto
        Me.CheckBox58.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersPunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox58.Location = New System.Drawing.Point(30, 215)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(110, 19)
        Me.CheckBox58.TabIndex = 167
        Me.CheckBox58.Text = "VIP打印积分"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = My.MySettings.Default.OrderUseAllDto
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUseAllDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox11.Location = New System.Drawing.Point(30, 58)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox11.TabIndex = 21
        Me.CheckBox11.Text = "启用全场打折"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'TabPageReport
        '
        Me.TabPageReport.BackColor = System.Drawing.Color.White
        Me.TabPageReport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageReport.Controls.Add(Me.CheckBoxArqueo)
        Me.TabPageReport.Controls.Add(Me.CheckBoxOrderNumberResetFromZero)
        Me.TabPageReport.Controls.Add(Me.CheckBoxOrderInvoiceNumberResetFromZeroYear)
        Me.TabPageReport.Controls.Add(Me.CheckBoxOrderInvoiceNumberResetFromZero)
        Me.TabPageReport.Controls.Add(Me.CheckBox101)
        Me.TabPageReport.Controls.Add(Me.CheckBox8)
        Me.TabPageReport.Controls.Add(Me.CheckBox28)
        Me.TabPageReport.Controls.Add(Me.CheckBox77)
        Me.TabPageReport.Controls.Add(Me.CheckBox56)
        Me.TabPageReport.Controls.Add(Me.B00221_ReportAM_Label)
        Me.TabPageReport.Controls.Add(Me.B00221_ReportAM_TextBox)
        Me.TabPageReport.Controls.Add(Me.GroupBox5)
        Me.TabPageReport.Location = New System.Drawing.Point(4, 24)
        Me.TabPageReport.Name = "TabPageReport"
        Me.TabPageReport.Size = New System.Drawing.Size(713, 516)
        Me.TabPageReport.TabIndex = 2
        Me.TabPageReport.Text = "报表"
        Me.TabPageReport.UseVisualStyleBackColor = True
        '
        'CheckBoxArqueo
        '
        Me.CheckBoxArqueo.AutoSize = True
        Me.CheckBoxArqueo.Checked = My.MySettings.Default.Arqueo
        Me.CheckBoxArqueo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Arqueo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxArqueo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxArqueo.Location = New System.Drawing.Point(30, 356)
        Me.CheckBoxArqueo.Name = "CheckBoxArqueo"
        Me.CheckBoxArqueo.Size = New System.Drawing.Size(267, 19)
        Me.CheckBoxArqueo.TabIndex = 195
        Me.CheckBoxArqueo.Text = "打印日报表编码 Numero de arqueo"
        Me.CheckBoxArqueo.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderNumberResetFromZero
        '
        Me.CheckBoxOrderNumberResetFromZero.AutoSize = True
        Me.CheckBoxOrderNumberResetFromZero.Checked = My.MySettings.Default.OrderNumberResetFromZero
        Me.CheckBoxOrderNumberResetFromZero.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderNumberResetFromZero", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderNumberResetFromZero.Enabled = False
        Me.CheckBoxOrderNumberResetFromZero.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderNumberResetFromZero.Location = New System.Drawing.Point(30, 331)
        Me.CheckBoxOrderNumberResetFromZero.Name = "CheckBoxOrderNumberResetFromZero"
        Me.CheckBoxOrderNumberResetFromZero.Size = New System.Drawing.Size(206, 19)
        Me.CheckBoxOrderNumberResetFromZero.TabIndex = 194
        Me.CheckBoxOrderNumberResetFromZero.Text = "订单号码每天从零开始排列"
        Me.CheckBoxOrderNumberResetFromZero.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderInvoiceNumberResetFromZeroYear
        '
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.AutoSize = True
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Checked = My.MySettings.Default.OrderInvoiceNumberResetFromZeroYear
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderInvoiceNumberResetFromZeroYear", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Enabled = False
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Location = New System.Drawing.Point(30, 306)
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Name = "CheckBoxOrderInvoiceNumberResetFromZeroYear"
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Size = New System.Drawing.Size(206, 19)
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.TabIndex = 193
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.Text = "发票号码每年从零开始排列"
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderInvoiceNumberResetFromZero
        '
        Me.CheckBoxOrderInvoiceNumberResetFromZero.AutoSize = True
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Checked = My.MySettings.Default.OrderInvoiceNumberResetFromZero
        Me.CheckBoxOrderInvoiceNumberResetFromZero.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderInvoiceNumberResetFromZero", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Enabled = False
        Me.CheckBoxOrderInvoiceNumberResetFromZero.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Location = New System.Drawing.Point(30, 281)
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Name = "CheckBoxOrderInvoiceNumberResetFromZero"
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Size = New System.Drawing.Size(206, 19)
        Me.CheckBoxOrderInvoiceNumberResetFromZero.TabIndex = 192
        Me.CheckBoxOrderInvoiceNumberResetFromZero.Text = "发票号码每月从零开始排列"
        Me.CheckBoxOrderInvoiceNumberResetFromZero.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Checked = My.MySettings.Default.OrderExactCalcProfit
        Me.CheckBox101.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderExactCalcProfit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox101.Location = New System.Drawing.Point(30, 256)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox101.TabIndex = 191
        Me.CheckBox101.Text = "销售单精确计算利润"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = My.MySettings.Default.A4_format2011
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4_format2011", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(30, 114)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox8.TabIndex = 190
        Me.CheckBox8.Text = "使用新报表路径"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox28.Checked = My.MySettings.Default.OrderReportFillAll
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReportFillAll", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox28.Location = New System.Drawing.Point(30, 55)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox28.TabIndex = 68
        Me.CheckBox28.Text = "日报表显示全部单据"
        Me.CheckBox28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Checked = My.MySettings.Default.OrderListShowEmplyye
        Me.CheckBox77.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderListShowEmplyye", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox77.Location = New System.Drawing.Point(30, 30)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox77.TabIndex = 60
        Me.CheckBox77.Text = "销售列表显示销售员"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Checked = My.MySettings.Default.Use3SerialFacturaID
        Me.CheckBox56.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3SerialFacturaID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox56.Location = New System.Drawing.Point(30, 139)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(154, 19)
        Me.CheckBox56.TabIndex = 0
        Me.CheckBox56.Text = "使用两套发票号码:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'B00221_ReportAM_Label
        '
        Me.B00221_ReportAM_Label.AutoSize = True
        Me.B00221_ReportAM_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00221_ReportAM_Label.Location = New System.Drawing.Point(27, 87)
        Me.B00221_ReportAM_Label.Name = "B00221_ReportAM_Label"
        Me.B00221_ReportAM_Label.Size = New System.Drawing.Size(127, 15)
        Me.B00221_ReportAM_Label.TabIndex = 188
        Me.B00221_ReportAM_Label.Text = "上午报表截止时间"
        '
        'B00221_ReportAM_TextBox
        '
        Me.B00221_ReportAM_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReportAM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00221_ReportAM_TextBox.Location = New System.Drawing.Point(324, 84)
        Me.B00221_ReportAM_TextBox.Name = "B00221_ReportAM_TextBox"
        Me.B00221_ReportAM_TextBox.Size = New System.Drawing.Size(59, 24)
        Me.B00221_ReportAM_TextBox.TabIndex = 189
        Me.B00221_ReportAM_TextBox.Text = My.MySettings.Default.ReportAM
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox139)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Location = New System.Drawing.Point(24, 144)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(657, 106)
        Me.GroupBox5.TabIndex = 42
        Me.GroupBox5.TabStop = False
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
    End Sub

End Class
End Namespace
