Namespace tienda_Sql
Partial Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Label46 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.TabPagePrinterTicket.Controls.Add(Label46)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBoxValeUseOtherTicket)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox95)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox94)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox42)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox_OrderUseSerialValeNO)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox17)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox81)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox7)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox76)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox83)
        Me.TabPagePrinterTicket.Controls.Add(Me.PrintTaxDetailsCheckBox)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox9)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox20)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox21)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox73)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox22)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox25)
        Me.TabPagePrinterTicket.Location = New System.Drawing.Point(4, 24)
        Me.TabPagePrinterTicket.Name = "TabPagePrinterTicket"
        Me.TabPagePrinterTicket.Size = New System.Drawing.Size(713, 516)
        Me.TabPagePrinterTicket.TabIndex = 7
        Me.TabPagePrinterTicket.Text = "小票打印"
        Me.TabPagePrinterTicket.UseVisualStyleBackColor = True
        '
        'LinkLabel图片工具下载
        '
        Me.LinkLabel图片工具下载.AutoSize = True
        Me.LinkLabel图片工具下载.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.LinkLabel图片工具下载.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel图片工具下载.Location = New System.Drawing.Point(359, 259)
        Me.LinkLabel图片工具下载.Name = "LinkLabel图片工具下载"
        Me.LinkLabel图片工具下载.Size = New System.Drawing.Size(113, 12)
        Me.LinkLabel图片工具下载.TabIndex = 178
        Me.LinkLabel图片工具下载.TabStop = True
        Me.LinkLabel图片工具下载.Text = "NvLogo图片工具下载"
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Checked = My.MySettings.Default.prnTicketFootNvLogo
        Me.CheckBox127.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketFootNvLogo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox127.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox127.Location = New System.Drawing.Point(237, 255)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox127.TabIndex = 177
        Me.CheckBox127.Text = "票脚打印图片"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Checked = My.MySettings.Default.PrnTicketWithClientInfoAlways
        Me.CheckBox126.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketWithClientInfoAlways", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox126.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox126.Location = New System.Drawing.Point(447, 30)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(176, 19)
        Me.CheckBox126.TabIndex = 176
        Me.CheckBox126.Text = "票头始终打印客户信息"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Checked = My.MySettings.Default.TicketNew2017
        Me.CheckBox75.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketNew2017", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox75.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox75.Location = New System.Drawing.Point(237, 155)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox75.TabIndex = 175
        Me.CheckBox75.Text = "合并同名同单价商品"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Checked = My.MySettings.Default.ValeNoPrnSignaturestamp
        Me.CheckBox119.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ValeNoPrnSignaturestamp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox119.Location = New System.Drawing.Point(492, 305)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(223, 19)
        Me.CheckBox119.TabIndex = 174
        Me.CheckBox119.Text = "Vale单不打印签名和印章区域"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderValeUseTicketFoot
        '
        Me.CheckBoxOrderValeUseTicketFoot.AutoSize = True
        Me.CheckBoxOrderValeUseTicketFoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderValeUseTicketFoot.Location = New System.Drawing.Point(522, 180)
        Me.CheckBoxOrderValeUseTicketFoot.Name = "CheckBoxOrderValeUseTicketFoot"
        Me.CheckBoxOrderValeUseTicketFoot.Size = New System.Drawing.Size(148, 19)
        Me.CheckBoxOrderValeUseTicketFoot.TabIndex = 173
        Me.CheckBoxOrderValeUseTicketFoot.Text = "Vale单使普通票据"
        Me.CheckBoxOrderValeUseTicketFoot.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "foot_txt_Vale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBox1.Location = New System.Drawing.Point(29, 389)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(652, 67)
        Me.TextBox1.TabIndex = 164
        Me.TextBox1.Text = My.MySettings.Default.foot_txt_Vale
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("宋体", 11.0!)
        Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label46.Location = New System.Drawing.Point(26, 362)
        Label46.Name = "Label17"
        Label46.Size = New System.Drawing.Size(107, 15)
        Label46.TabIndex = 165
        Label46.Text = "VALE单据票脚:"
        '
        'CheckBoxValeUseOtherTicket
        '
        Me.CheckBoxValeUseOtherTicket.AutoSize = True
        Me.CheckBoxValeUseOtherTicket.Checked = My.MySettings.Default.ValeUseOtherTicket
        Me.CheckBoxValeUseOtherTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ValeUseOtherTicket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxValeUseOtherTicket.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxValeUseOtherTicket.Location = New System.Drawing.Point(492, 330)
        Me.CheckBoxValeUseOtherTicket.Name = "CheckBoxValeUseOtherTicket"
        Me.CheckBoxValeUseOtherTicket.Size = New System.Drawing.Size(178, 19)
        Me.CheckBoxValeUseOtherTicket.TabIndex = 172
        Me.CheckBoxValeUseOtherTicket.Text = "Vale单使用另一张小票"
        Me.CheckBoxValeUseOtherTicket.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Checked = My.MySettings.Default.PrintTicketTaxDetails
        Me.CheckBox95.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintTicketTaxDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox95.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox95.Location = New System.Drawing.Point(237, 55)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox95.TabIndex = 171
        Me.CheckBox95.Text = "打印税率详单"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Checked = My.MySettings.Default.TicketPrintHead1
        Me.CheckBox94.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox94.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketPrintHead1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox94.Location = New System.Drawing.Point(29, 230)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox94.TabIndex = 170
        Me.CheckBox94.Text = "打印抬头"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Checked = My.MySettings.Default.OrdersValeNoDevulveEfectivo
        Me.CheckBox42.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox42.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersValeNoDevulveEfectivo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox42.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox42.Location = New System.Drawing.Point(29, 330)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(311, 19)
        Me.CheckBox42.TabIndex = 169
        Me.CheckBox42.Text = "使用代金券余额不退现金，打印新的代金券"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox_OrderUseSerialValeNO
        '
        Me.CheckBox_OrderUseSerialValeNO.AutoSize = True
        Me.CheckBox_OrderUseSerialValeNO.Checked = My.MySettings.Default.OrderUseSerialValeNO
        Me.CheckBox_OrderUseSerialValeNO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUseSerialValeNO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox_OrderUseSerialValeNO.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox_OrderUseSerialValeNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_OrderUseSerialValeNO.Location = New System.Drawing.Point(29, 305)
        Me.CheckBox_OrderUseSerialValeNO.Name = "CheckBox_OrderUseSerialValeNO"
        Me.CheckBox_OrderUseSerialValeNO.Size = New System.Drawing.Size(388, 19)
        Me.CheckBox_OrderUseSerialValeNO.TabIndex = 168
        Me.CheckBox_OrderUseSerialValeNO.Text = "使用代金券号码/屏蔽[其他]收款方式/打印代金券条码"
        Me.CheckBox_OrderUseSerialValeNO.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox17.Checked = My.MySettings.Default.ImpVale_No01
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpVale_No01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox17.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox17.Location = New System.Drawing.Point(237, 180)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(244, 19)
        Me.CheckBox17.TabIndex = 167
        Me.CheckBox17.Text = "VALE 方式2:Total不含VALE金额"
        Me.CheckBox17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox81.Checked = My.MySettings.Default.ImpValeCid1
        Me.CheckBox81.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpValeCid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox81.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox81.Location = New System.Drawing.Point(29, 180)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(178, 19)
        Me.CheckBox81.TabIndex = 166
        Me.CheckBox81.Text = "默认客户打印VALE总计"
        Me.CheckBox81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = My.MySettings.Default.ImpAllNO
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpAllNO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New System.Drawing.Point(29, 205)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox7.TabIndex = 163
        Me.CheckBox7.Text = "全部单据打印单据号"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Checked = My.MySettings.Default.Imp3Units
        Me.CheckBox76.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Imp3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox76.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox76.Location = New System.Drawing.Point(29, 105)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(139, 19)
        Me.CheckBox76.TabIndex = 160
        Me.CheckBox76.Text = "小票打印3个单位"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Checked = My.MySettings.Default.CheckBoxTaxDetailsAlb
        Me.CheckBox83.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxTaxDetailsAlb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox83.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox83.Location = New System.Drawing.Point(447, 55)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(223, 19)
        Me.CheckBox83.TabIndex = 162
        Me.CheckBox83.Text = "ALB也打印税率.需要锁定税率"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'PrintTaxDetailsCheckBox
        '
        Me.PrintTaxDetailsCheckBox.AutoSize = True
        Me.PrintTaxDetailsCheckBox.Checked = My.MySettings.Default.PrintTaxDetails
        Me.PrintTaxDetailsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintTaxDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrintTaxDetailsCheckBox.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.PrintTaxDetailsCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PrintTaxDetailsCheckBox.Location = New System.Drawing.Point(29, 55)
        Me.PrintTaxDetailsCheckBox.Name = "PrintTaxDetailsCheckBox"
        Me.PrintTaxDetailsCheckBox.Size = New System.Drawing.Size(86, 19)
        Me.PrintTaxDetailsCheckBox.TabIndex = 30
        Me.PrintTaxDetailsCheckBox.Text = "打印税率"
        Me.PrintTaxDetailsCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = My.MySettings.Default.TicketNew
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketNew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox9.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox9.Location = New System.Drawing.Point(29, 155)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox9.TabIndex = 54
        Me.CheckBox9.Text = "合并同名商品"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = My.MySettings.Default.PrnTicketCountTotal
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketCountTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox20.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox20.Location = New System.Drawing.Point(29, 280)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(146, 19)
        Me.CheckBox20.TabIndex = 57
        Me.CheckBox20.Text = "票脚打印数量合计"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = My.MySettings.Default.PrnTicketFac
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketFac", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox21.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox21.Location = New System.Drawing.Point(29, 30)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(379, 19)
        Me.CheckBox21.TabIndex = 58
        Me.CheckBox21.Text = "打印发票:发票选择有客户时，票头会打印客户信息。"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Checked = My.MySettings.Default.OrdersTicketDetailsNoIncTax
        Me.CheckBox73.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersTicketDetailsNoIncTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox73.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox73.Location = New System.Drawing.Point(29, 80)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox73.TabIndex = 74
        Me.CheckBox73.Text = "单价显示不含税"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = My.MySettings.Default.prnTicketFootDto
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketFootDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox22.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox22.Location = New System.Drawing.Point(29, 255)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox22.TabIndex = 59
        Me.CheckBox22.Text = "票脚打印总折扣"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = My.MySettings.Default.prnTicketUserCode
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketUserCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox25.Location = New System.Drawing.Point(29, 130)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox25.TabIndex = 62
        Me.CheckBox25.Text = "打印货号"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'TabPageVenta
        '
        Me.TabPageVenta.BackColor = System.Drawing.Color.White
        Me.TabPageVenta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageVenta.Controls.Add(Me.CheckBox137)
        Me.TabPageVenta.Controls.Add(Me.CheckBox136)
        Me.TabPageVenta.Controls.Add(Me.CheckBox135)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxOrderDisableChangeEmployee)
        Me.TabPageVenta.Controls.Add(Me.CheckBox125)
        Me.TabPageVenta.Controls.Add(Me.CheckBox123)
        Me.TabPageVenta.Controls.Add(Me.CheckBox122)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxSalesNegativeQty)
        Me.TabPageVenta.Controls.Add(Me.B00182_orders_Pic_show_CheckBox)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxScanFirter)
        Me.TabPageVenta.Controls.Add(Me.CheckBox1)
        Me.TabPageVenta.Controls.Add(Me.CheckBox93)
        Me.TabPageVenta.Controls.Add(Me.CheckBox72)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxOrdersRefBarcodeReadOnly)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxDefClientNoDto)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxShowPListWhen2SameBarcodeInDDNS)
        Me.TabPageVenta.Controls.Add(Me.CheckBox32)
        Me.TabPageVenta.Controls.Add(Me.CheckBox31)
        Me.TabPageVenta.Controls.Add(Me.CheckBox29)
        Me.TabPageVenta.Controls.Add(Me.CheckBox55)
        Me.TabPageVenta.Controls.Add(Me.CheckBox16)
        Me.TabPageVenta.Controls.Add(Me.CheckBox15)
        Me.TabPageVenta.Controls.Add(Me.CheckBox10)
        Me.TabPageVenta.Controls.Add(Me.CheckBox33)
        Me.TabPageVenta.Controls.Add(Me.CheckBox14)
        Me.TabPageVenta.Controls.Add(Me.CheckBox79)
        Me.TabPageVenta.Controls.Add(Me.CheckBox70)
        Me.TabPageVenta.Controls.Add(Me.B0021_CashDCtrlByAdmin_CheckBox)
        Me.TabPageVenta.Controls.Add(Me.B0023_CajeroNoOption_CheckBox)
        Me.TabPageVenta.Controls.Add(Me.CheckBoxShowPListWhen2SameBarcode)
        Me.TabPageVenta.Controls.Add(Me.B0022_EditOrdersNoModifySaler_CheckBox)
        Me.TabPageVenta.Controls.Add(Me.B00192_OrderF8NoShowEveryThing_CheckBox)
        Me.TabPageVenta.Controls.Add(Me.CheckBox36)
        Me.TabPageVenta.Controls.Add(Me.CheckBox2)
        Me.TabPageVenta.Controls.Add(Me.CheckBox37)
        Me.TabPageVenta.Controls.Add(Me.CheckBox18)
        Me.TabPageVenta.Location = New System.Drawing.Point(4, 24)
        Me.TabPageVenta.Name = "TabPageVenta"
        Me.TabPageVenta.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageVenta.Size = New System.Drawing.Size(713, 516)
        Me.TabPageVenta.TabIndex = 1
        Me.TabPageVenta.Text = "录单"
        Me.TabPageVenta.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Checked = My.MySettings.Default.OrderAdminForceChangeDate
        Me.CheckBox137.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderAdminForceChangeDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox137.Location = New System.Drawing.Point(539, 444)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(191, 19)
        Me.CheckBox137.TabIndex = 217
        Me.CheckBox137.Text = "单据管理员强制改变日期"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Checked = My.MySettings.Default.OrderImpNoAddNewClient
        Me.CheckBox136.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderImpNoAddNewClient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox136.Location = New System.Drawing.Point(30, 469)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox136.TabIndex = 216
        Me.CheckBox136.Text = "单据导入不新建客户"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Checked = My.MySettings.Default.OrderAdminNoChangeDate
        Me.CheckBox135.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderAdminNoChangeDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox135.Location = New System.Drawing.Point(377, 469)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(206, 19)
        Me.CheckBox135.TabIndex = 215
        Me.CheckBox135.Text = "单据管理员结账不改变日期"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderDisableChangeEmployee
        '
        Me.CheckBoxOrderDisableChangeEmployee.AutoSize = True
        Me.CheckBoxOrderDisableChangeEmployee.Checked = My.MySettings.Default.OrderDisableChangeEmployee
        Me.CheckBoxOrderDisableChangeEmployee.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDisableChangeEmployee", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderDisableChangeEmployee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderDisableChangeEmployee.Location = New System.Drawing.Point(376, 447)
        Me.CheckBoxOrderDisableChangeEmployee.Name = "CheckBoxOrderDisableChangeEmployee"
        Me.CheckBoxOrderDisableChangeEmployee.Size = New System.Drawing.Size(161, 19)
        Me.CheckBoxOrderDisableChangeEmployee.TabIndex = 214
        Me.CheckBoxOrderDisableChangeEmployee.Text = "单据不可更改销售员"
        Me.CheckBoxOrderDisableChangeEmployee.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Checked = My.MySettings.Default.OrderZeroNoAlert
        Me.CheckBox125.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderZeroNoAlert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox125.Location = New System.Drawing.Point(30, 447)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox125.TabIndex = 213
        Me.CheckBox125.Text = "不提醒价格零的商品"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Checked = My.MySettings.Default.OrdersDisableColorSplitWhenMoreThen40Lines
        Me.CheckBox123.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox123.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDisableColorSplitWhenMoreThen40Lines", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox123.Location = New System.Drawing.Point(30, 422)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(282, 19)
        Me.CheckBox123.TabIndex = 212
        Me.CheckBox123.Text = "单据超过400行关闭颜色分割以提升速度"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Checked = My.MySettings.Default.SalesNegativeAddStar
        Me.CheckBox122.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SalesNegativeAddStar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox122.Location = New System.Drawing.Point(376, 422)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(260, 19)
        Me.CheckBox122.TabIndex = 211
        Me.CheckBox122.Text = "输入负数(退货)商品后加*号不合并"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBoxSalesNegativeQty
        '
        Me.CheckBoxSalesNegativeQty.AutoSize = True
        Me.CheckBoxSalesNegativeQty.Checked = My.MySettings.Default.SalesNegativeQty
        Me.CheckBoxSalesNegativeQty.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSalesNegativeQty.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SalesNegativeQty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSalesNegativeQty.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSalesNegativeQty.Location = New System.Drawing.Point(376, 397)
        Me.CheckBoxSalesNegativeQty.Name = "CheckBoxSalesNegativeQty"
        Me.CheckBoxSalesNegativeQty.Size = New System.Drawing.Size(199, 19)
        Me.CheckBoxSalesNegativeQty.TabIndex = 210
        Me.CheckBoxSalesNegativeQty.Text = "数量*号码方式可输入负数"
        Me.CheckBoxSalesNegativeQty.UseVisualStyleBackColor = True
        '
        'B00182_orders_Pic_show_CheckBox
        '
        Me.B00182_orders_Pic_show_CheckBox.AutoSize = True
        Me.B00182_orders_Pic_show_CheckBox.Checked = My.MySettings.Default.orders_Pic_show
        Me.B00182_orders_Pic_show_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orders_Pic_show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00182_orders_Pic_show_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00182_orders_Pic_show_CheckBox.Location = New System.Drawing.Point(377, 152)
        Me.B00182_orders_Pic_show_CheckBox.Name = "B00182_orders_Pic_show_CheckBox"
        Me.B00182_orders_Pic_show_CheckBox.Size = New System.Drawing.Size(176, 19)
        Me.B00182_orders_Pic_show_CheckBox.TabIndex = 187
        Me.B00182_orders_Pic_show_CheckBox.Text = "销售界面显示商品图片"
        Me.B00182_orders_Pic_show_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBoxScanFirter
        '
        Me.CheckBoxScanFirter.AutoSize = True
        Me.CheckBoxScanFirter.Checked = My.MySettings.Default.ScanFirter
        Me.CheckBoxScanFirter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScanFirter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxScanFirter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxScanFirter.Location = New System.Drawing.Point(29, 387)
        Me.CheckBoxScanFirter.Name = "CheckBoxScanFirter"
        Me.CheckBoxScanFirter.Size = New System.Drawing.Size(179, 19)
        Me.CheckBoxScanFirter.TabIndex = 209
        Me.CheckBoxScanFirter.Text = "扫描商品过滤""-""和""'"""
        Me.CheckBoxScanFirter.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.Todo1004
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo1004", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(377, 227)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(184, 19)
        Me.CheckBox1.TabIndex = 208
        Me.CheckBox1.Text = "直接输入5位数字为单价"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Checked = My.MySettings.Default.OrdersFindIncPname
        Me.CheckBox93.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersFindIncPname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox93.Location = New System.Drawing.Point(30, 227)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(221, 19)
        Me.CheckBox93.TabIndex = 207
        Me.CheckBox93.Text = "输入号码查找商品包括商品名"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Checked = My.MySettings.Default.OrdersVarioNameFijo
        Me.CheckBox72.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersVarioNameFijo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox72.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "Todo1002", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox72.Enabled = My.MySettings.Default.Todo1002
        Me.CheckBox72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox72.Location = New System.Drawing.Point(30, 105)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox72.TabIndex = 206
        Me.CheckBox72.Text = "名称固定"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBoxOrdersRefBarcodeReadOnly
        '
        Me.CheckBoxOrdersRefBarcodeReadOnly.AutoSize = True
        Me.CheckBoxOrdersRefBarcodeReadOnly.Checked = My.MySettings.Default.OrdersRefBarcodeReadOnly
        Me.CheckBoxOrdersRefBarcodeReadOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersRefBarcodeReadOnly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrdersRefBarcodeReadOnly.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrdersRefBarcodeReadOnly.Location = New System.Drawing.Point(377, 105)
        Me.CheckBoxOrdersRefBarcodeReadOnly.Name = "CheckBoxOrdersRefBarcodeReadOnly"
        Me.CheckBoxOrdersRefBarcodeReadOnly.Size = New System.Drawing.Size(124, 19)
        Me.CheckBoxOrdersRefBarcodeReadOnly.TabIndex = 205
        Me.CheckBoxOrdersRefBarcodeReadOnly.Text = "条码/号码只读"
        Me.CheckBoxOrdersRefBarcodeReadOnly.UseVisualStyleBackColor = True
        '
        'CheckBoxDefClientNoDto
        '
        Me.CheckBoxDefClientNoDto.AutoSize = True
        Me.CheckBoxDefClientNoDto.Checked = My.MySettings.Default.DefClientNoDto
        Me.CheckBoxDefClientNoDto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DefClientNoDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDefClientNoDto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxDefClientNoDto.Location = New System.Drawing.Point(376, 372)
        Me.CheckBoxDefClientNoDto.Name = "CheckBoxDefClientNoDto"
        Me.CheckBoxDefClientNoDto.Size = New System.Drawing.Size(131, 19)
        Me.CheckBoxDefClientNoDto.TabIndex = 199
        Me.CheckBoxDefClientNoDto.Text = "默认客户不打折"
        Me.CheckBoxDefClientNoDto.UseVisualStyleBackColor = True
        '
        'CheckBoxShowPListWhen2SameBarcodeInDDNS
        '
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.AutoSize = True
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Checked = My.MySettings.Default.ShowPListWhen2SameBarcodeInDDNS
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowPListWhen2SameBarcodeInDDNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "SQLDDNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Location = New System.Drawing.Point(238, 152)
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Name = "CheckBoxShowPListWhen2SameBarcodeInDDNS"
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Size = New System.Drawing.Size(43, 15)
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.TabIndex = 194
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Text = "远程"
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.UseVisualStyleBackColor = True
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS.Visible = My.MySettings.Default.SQLDDNS
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = My.MySettings.Default.EnableDefaultCustomerPayDelay
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EnableDefaultCustomerPayDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox32.Location = New System.Drawing.Point(376, 347)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox32.TabIndex = 193
        Me.CheckBox32.Text = "默认客户可欠款"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = My.MySettings.Default.EnableEditDefaultCustomer
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EnableEditDefaultCustomer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox31.Location = New System.Drawing.Point(376, 322)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox31.TabIndex = 192
        Me.CheckBox31.Text = "默认客户可编辑"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = My.MySettings.Default.EnableEditOrderLogoff
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EnableEditOrderLogoff", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox29.Location = New System.Drawing.Point(376, 297)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(215, 19)
        Me.CheckBox29.TabIndex = 191
        Me.CheckBox29.Text = "可编辑""已注销/未开单""单据"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Checked = My.MySettings.Default.OrdersPriceReadonly
        Me.CheckBox55.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersPriceReadonly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox55.Location = New System.Drawing.Point(527, 30)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(101, 19)
        Me.CheckBox55.TabIndex = 177
        Me.CheckBox55.Text = "销售价只读"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = My.MySettings.Default.orders_print_perdito_show
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orders_print_perdito_show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox16.Location = New System.Drawing.Point(377, 55)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(221, 19)
        Me.CheckBox16.TabIndex = 190
        Me.CheckBox16.Text = "销售界面显示【报价单】按钮"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = My.MySettings.Default.orders_Remark_show
        Me.CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orders_Remark_show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox15.Location = New System.Drawing.Point(377, 202)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(146, 19)
        Me.CheckBox15.TabIndex = 189
        Me.CheckBox15.Text = "销售界面显示备注"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = My.MySettings.Default.OrderPeditoCONiva
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPeditoCONiva", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(376, 272)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(263, 19)
        Me.CheckBox10.TabIndex = 188
        Me.CheckBox10.Text = "启用带税率的预售单 Proforma"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = My.MySettings.Default.orderSuper
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orderSuper", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox33.Location = New System.Drawing.Point(377, 80)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(251, 19)
        Me.CheckBox33.TabIndex = 179
        Me.CheckBox33.Text = "删除某行后不跳转到单据最后一行"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = My.MySettings.Default.OrdersVarioProductNoUpdate
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersVarioProductNoUpdate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox14.Location = New System.Drawing.Point(30, 30)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(161, 19)
        Me.CheckBox14.TabIndex = 158
        Me.CheckBox14.Text = "临时商品售价不更新"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Checked = My.MySettings.Default.PrintedNoChgOrdersDetails
        Me.CheckBox79.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintedNoChgOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox79.Location = New System.Drawing.Point(377, 30)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox79.TabIndex = 178
        Me.CheckBox79.Text = "单行只读"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox70.Checked = My.MySettings.Default.OrdersEmployyeDayReport
        Me.CheckBox70.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersEmployyeDayReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox70.Location = New System.Drawing.Point(29, 347)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(236, 34)
        Me.CheckBox70.TabIndex = 55
        Me.CheckBox70.Text = "销售员可以查询自己的报表: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "销售界面->选项->informe hoy"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'B0021_CashDCtrlByAdmin_CheckBox
        '
        Me.B0021_CashDCtrlByAdmin_CheckBox.AutoSize = True
        Me.B0021_CashDCtrlByAdmin_CheckBox.Checked = My.MySettings.Default.CashDCtrlByAdmin
        Me.B0021_CashDCtrlByAdmin_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CashDCtrlByAdmin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0021_CashDCtrlByAdmin_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0021_CashDCtrlByAdmin_CheckBox.Location = New System.Drawing.Point(29, 272)
        Me.B0021_CashDCtrlByAdmin_CheckBox.Name = "B0021_CashDCtrlByAdmin_CheckBox"
        Me.B0021_CashDCtrlByAdmin_CheckBox.Size = New System.Drawing.Size(222, 19)
        Me.B0021_CashDCtrlByAdmin_CheckBox.TabIndex = 160
        Me.B0021_CashDCtrlByAdmin_CheckBox.Text = "管理员才能开钱箱[配置权限]"
        Me.B0021_CashDCtrlByAdmin_CheckBox.UseVisualStyleBackColor = True
        '
        'B0023_CajeroNoOption_CheckBox
        '
        Me.B0023_CajeroNoOption_CheckBox.AutoSize = True
        Me.B0023_CajeroNoOption_CheckBox.Checked = My.MySettings.Default.CajeroNoOption
        Me.B0023_CajeroNoOption_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CajeroNoOption", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0023_CajeroNoOption_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0023_CajeroNoOption_CheckBox.Location = New System.Drawing.Point(29, 322)
        Me.B0023_CajeroNoOption_CheckBox.Name = "B0023_CajeroNoOption_CheckBox"
        Me.B0023_CajeroNoOption_CheckBox.Size = New System.Drawing.Size(134, 19)
        Me.B0023_CajeroNoOption_CheckBox.TabIndex = 161
        Me.B0023_CajeroNoOption_CheckBox.Text = "Cajero隐藏选项"
        Me.B0023_CajeroNoOption_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBoxShowPListWhen2SameBarcode
        '
        Me.CheckBoxShowPListWhen2SameBarcode.AutoSize = True
        Me.CheckBoxShowPListWhen2SameBarcode.Checked = My.MySettings.Default.ShowPListWhen2SameBarcode
        Me.CheckBoxShowPListWhen2SameBarcode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowPListWhen2SameBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowPListWhen2SameBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowPListWhen2SameBarcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxShowPListWhen2SameBarcode.Location = New System.Drawing.Point(30, 152)
        Me.CheckBoxShowPListWhen2SameBarcode.Name = "CheckBoxShowPListWhen2SameBarcode"
        Me.CheckBoxShowPListWhen2SameBarcode.Size = New System.Drawing.Size(206, 19)
        Me.CheckBoxShowPListWhen2SameBarcode.TabIndex = 163
        Me.CheckBoxShowPListWhen2SameBarcode.Text = "查找重复商品显示搜寻界面"
        Me.CheckBoxShowPListWhen2SameBarcode.UseVisualStyleBackColor = True
        '
        'B0022_EditOrdersNoModifySaler_CheckBox
        '
        Me.B0022_EditOrdersNoModifySaler_CheckBox.AutoSize = True
        Me.B0022_EditOrdersNoModifySaler_CheckBox.Checked = My.MySettings.Default.EditOrdersNoModifySaler
        Me.B0022_EditOrdersNoModifySaler_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.B0022_EditOrdersNoModifySaler_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EditOrdersNoModifySaler", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0022_EditOrdersNoModifySaler_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0022_EditOrdersNoModifySaler_CheckBox.Location = New System.Drawing.Point(29, 297)
        Me.B0022_EditOrdersNoModifySaler_CheckBox.Name = "B0022_EditOrdersNoModifySaler_CheckBox"
        Me.B0022_EditOrdersNoModifySaler_CheckBox.Size = New System.Drawing.Size(176, 19)
        Me.B0022_EditOrdersNoModifySaler_CheckBox.TabIndex = 166
        Me.B0022_EditOrdersNoModifySaler_CheckBox.Text = "编辑单据不替换销售员"
        Me.B0022_EditOrdersNoModifySaler_CheckBox.UseVisualStyleBackColor = True
        '
        'B00192_OrderF8NoShowEveryThing_CheckBox
        '
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.AutoSize = True
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.Checked = My.MySettings.Default.OrderF8NoShowEveryThing
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderF8NoShowEveryThing", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.Location = New System.Drawing.Point(377, 177)
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.Name = "B00192_OrderF8NoShowEveryThing_CheckBox"
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.Size = New System.Drawing.Size(222, 19)
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.TabIndex = 183
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.Text = "按F8查看利润不显示单个成本"
        Me.B00192_OrderF8NoShowEveryThing_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = My.MySettings.Default.Todo1002
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo1002", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox36.Location = New System.Drawing.Point(30, 80)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(255, 19)
        Me.CheckBox36.TabIndex = 171
        Me.CheckBox36.Text = "百元店：直接输入+0.6或-0.6打单"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2.Checked = My.MySettings.Default.AfterAddProductTransToSale
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AfterAddProductTransToSale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(30, 177)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(244, 19)
        Me.CheckBox2.TabIndex = 164
        Me.CheckBox2.Text = "添加新商品后转入进货/销售界面"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Checked = My.MySettings.Default.Todo1003
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo1003", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox37.Location = New System.Drawing.Point(30, 55)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(236, 19)
        Me.CheckBox37.TabIndex = 172
        Me.CheckBox37.Text = "临时商品售价显示在商品名称上"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox18.Checked = My.MySettings.Default.OrderUnRegPDel
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUnRegPDel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox18.Location = New System.Drawing.Point(30, 202)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(253, 19)
        Me.CheckBox18.TabIndex = 165
        Me.CheckBox18.Text = "'不存在商品'自动删除[销售界面]"
        Me.CheckBox18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'TabPageInput
        '
        Me.TabPageInput.BackColor = System.Drawing.Color.White
        Me.TabPageInput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageInput.Controls.Add(Me.Label92)
        Me.TabPageInput.Controls.Add(Me.CheckBoxFixYDiscount)
        Me.TabPageInput.Controls.Add(Me.Label97)
        Me.TabPageInput.Controls.Add(Me.CheckBox116)
        Me.TabPageInput.Controls.Add(Me.Label95)
        Me.TabPageInput.Controls.Add(Me.CheckBoxOnlyReadUnitPriceExceptManager)
        Me.TabPageInput.Controls.Add(Me.CheckBoxOnlyReadDiscountExceptManager)
        Me.TabPageInput.Controls.Add(Me.CheckBoxOnlyReadQuantityExceptManager)
        Me.TabPageInput.Controls.Add(Me.Label94)
        Me.TabPageInput.Controls.Add(Me.CheckBox111)
        Me.TabPageInput.Controls.Add(Me.CheckBox110)
        Me.TabPageInput.Controls.Add(Me.CheckBox108)
        Me.TabPageInput.Controls.Add(Me.CheckBox3Units)
        Me.TabPageInput.Controls.Add(Me.CheckBoxDoubleUnits)
        Me.TabPageInput.Controls.Add(Me.CheckBox109)
        Me.TabPageInput.Controls.Add(Me.CheckBox13)
        Me.TabPageInput.Controls.Add(Me.CheckBox105)
        Me.TabPageInput.Controls.Add(Me.CheckBox106)
        Me.TabPageInput.Controls.Add(Me.CheckBoxUnitPrice)
        Me.TabPageInput.Controls.Add(Me.CheckBoxDiscount)
        Me.TabPageInput.Controls.Add(Me.CheckBoxQuantity)
        Me.TabPageInput.Controls.Add(Me.CheckBoxSaleBuFix)
        Me.TabPageInput.Controls.Add(Me.Label81)
        Me.TabPageInput.Controls.Add(Me.Label80)
        Me.TabPageInput.Controls.Add(Me.Label65)
        Me.TabPageInput.Controls.Add(Me.Label51)
    End Sub

End Class
End Namespace
