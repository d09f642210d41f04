Namespace tienda_Sql
Partial Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

    '组件设计器中需要该过程。
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.B00TabControlSale = New System.Windows.Forms.TabControl()
        Me.B001TabPageInterFace = New System.Windows.Forms.TabPage()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxOrderUseMultiPay = New System.Windows.Forms.CheckBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderUsePayModeBank = New System.Windows.Forms.CheckBox()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.B00231_AutoSaveOrderingInv_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.B0013_MainSaleDiamelBits_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.B0013_MainSaleDiamelBits_Label = New System.Windows.Forms.Label()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.B00142_NoShowOID_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B00211_OrderDispChange_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B00201_AutoFillCash_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B0012_DateShowFormatEfec_Label = New System.Windows.Forms.Label()
        Me.B00152_Order_max_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B0014_TicketCantDemil_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.B0011_DateShowFormat_ComboBox = New System.Windows.Forms.ComboBox()
        Me.B00231_AutoSaveOrderingInv_Label = New System.Windows.Forms.Label()
        Me.B0011_DateShowFormat_Label = New System.Windows.Forms.Label()
        Me.B0020_product_food_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B0018_ShiPinBaoZhiQi_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B0014_TicketCantDemil_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPagePrinterA4 = New System.Windows.Forms.TabPage()
        Me.CheckBox121 = New System.Windows.Forms.CheckBox()
        Me.CheckBox115 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.CheckBox114 = New System.Windows.Forms.CheckBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownFacturaP = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAlbaranP = New System.Windows.Forms.NumericUpDown()
        Me.TabPagePrinterTicket = New System.Windows.Forms.TabPage()
        Me.LinkLabel图片工具下载 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox127 = New System.Windows.Forms.CheckBox()
        Me.CheckBox126 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox119 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderValeUseTicketFoot = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxValeUseOtherTicket = New System.Windows.Forms.CheckBox()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_OrderUseSerialValeNO = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.PrintTaxDetailsCheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.TabPageVenta = New System.Windows.Forms.TabPage()
        Me.CheckBox137 = New System.Windows.Forms.CheckBox()
        Me.CheckBox136 = New System.Windows.Forms.CheckBox()
        Me.CheckBox135 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderDisableChangeEmployee = New System.Windows.Forms.CheckBox()
        Me.CheckBox125 = New System.Windows.Forms.CheckBox()
        Me.CheckBox123 = New System.Windows.Forms.CheckBox()
        Me.CheckBox122 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSalesNegativeQty = New System.Windows.Forms.CheckBox()
        Me.B00182_orders_Pic_show_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBoxScanFirter = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrdersRefBarcodeReadOnly = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDefClientNoDto = New System.Windows.Forms.CheckBox()
        Me.CheckBoxShowPListWhen2SameBarcodeInDDNS = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.B0021_CashDCtrlByAdmin_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B0023_CajeroNoOption_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBoxShowPListWhen2SameBarcode = New System.Windows.Forms.CheckBox()
        Me.B0022_EditOrdersNoModifySaler_CheckBox = New System.Windows.Forms.CheckBox()
        Me.B00192_OrderF8NoShowEveryThing_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.TabPageInput = New System.Windows.Forms.TabPage()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.CheckBoxFixYDiscount = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.CheckBox116 = New System.Windows.Forms.CheckBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CheckBoxOnlyReadUnitPriceExceptManager = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOnlyReadDiscountExceptManager = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOnlyReadQuantityExceptManager = New System.Windows.Forms.CheckBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3Units = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDoubleUnits = New System.Windows.Forms.CheckBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUnitPrice = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDiscount = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQuantity = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSaleBuFix = New System.Windows.Forms.CheckBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabPageDto = New System.Windows.Forms.TabPage()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxEmployEditVIPID = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderReturnToPrepago = New System.Windows.Forms.CheckBox()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.PUNTOServer_TextBox10 = New System.Windows.Forms.TextBox()
        Me.String1TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.CheckBoxPuntoRemoteUse = New System.Windows.Forms.CheckBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxvale = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownOrderValeUseDateLimit = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxOrdersPunto1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.RemotePunto_CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.PUNTOServerDDNS_CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.Orders_CheckBoxDtoOnTicket = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TabPageReport = New System.Windows.Forms.TabPage()
        Me.CheckBoxArqueo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderNumberResetFromZero = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderInvoiceNumberResetFromZeroYear = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderInvoiceNumberResetFromZero = New System.Windows.Forms.CheckBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.B00221_ReportAM_Label = New System.Windows.Forms.Label()
        Me.B00221_ReportAM_TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPageAlmacen = New System.Windows.Forms.TabPage()
        Me.CheckBoxStrictMode = New System.Windows.Forms.CheckBox()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.ComboBoxDefaultAlmacen = New System.Windows.Forms.ComboBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.B0017_V_Stock_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFacturaNoStock = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox148 = New System.Windows.Forms.CheckBox()
        Me.CheckBox147 = New System.Windows.Forms.CheckBox()
        Me.CheckBox145 = New System.Windows.Forms.CheckBox()
        Me.btnPrnTest = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.BoxPrinterED = New System.Windows.Forms.ComboBox()
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox142 = New System.Windows.Forms.CheckBox()
        Me.CheckBox134 = New System.Windows.Forms.CheckBox()
        Me.CheckBox133 = New System.Windows.Forms.CheckBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPuntoEnCode = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox140 = New System.Windows.Forms.CheckBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.textboxOrdersDtoLevelA2 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA11 = New System.Windows.Forms.TextBox()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.textboxOrdersDtoLevelA21 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA31 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA1 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA3 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA01 = New System.Windows.Forms.TextBox()
        Me.textboxOrdersDtoLevelA0 = New System.Windows.Forms.TextBox()
        Me.B00TabControlSale.SuspendLayout()
        Me.B001TabPageInterFace.SuspendLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B00231_AutoSaveOrderingInv_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B0013_MainSaleDiamelBits_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B0014_TicketCantDemil_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrinterA4.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDownFacturaP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAlbaranP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrinterTicket.SuspendLayout()
        Me.TabPageVenta.SuspendLayout()
        Me.TabPageInput.SuspendLayout()
        Me.TabPageDto.SuspendLayout()
        CType(Me.NumericUpDownOrderValeUseDateLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageReport.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPageAlmacen.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'B00TabControlSale
        '
        Me.B00TabControlSale.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.B00TabControlSale.Controls.Add(Me.B001TabPageInterFace)
        Me.B00TabControlSale.Controls.Add(Me.TabPagePrinterA4)
        Me.B00TabControlSale.Controls.Add(Me.TabPagePrinterTicket)
        Me.B00TabControlSale.Controls.Add(Me.TabPageVenta)
        Me.B00TabControlSale.Controls.Add(Me.TabPageInput)
        Me.B00TabControlSale.Controls.Add(Me.TabPageDto)
        Me.B00TabControlSale.Controls.Add(Me.TabPageReport)
        Me.B00TabControlSale.Controls.Add(Me.TabPageAlmacen)
        Me.B00TabControlSale.Controls.Add(Me.TabPage1)
        Me.B00TabControlSale.Controls.Add(Me.TabPage2)
        Me.B00TabControlSale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.B00TabControlSale.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.B00TabControlSale.ItemSize = New System.Drawing.Size(62, 20)
        Me.B00TabControlSale.Location = New System.Drawing.Point(0, 0)
        Me.B00TabControlSale.Multiline = True
        Me.B00TabControlSale.Name = "B00TabControlSale"
        Me.B00TabControlSale.SelectedIndex = 0
        Me.B00TabControlSale.Size = New System.Drawing.Size(721, 544)
        Me.B00TabControlSale.TabIndex = 164
        '
        'B001TabPageInterFace
        '
        Me.B001TabPageInterFace.BackColor = System.Drawing.Color.White
        Me.B001TabPageInterFace.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B001TabPageInterFace.Controls.Add(Me.NumericUpDown24)
        Me.B001TabPageInterFace.Controls.Add(Me.Label98)
        Me.B001TabPageInterFace.Controls.Add(Me.NumericUpDown20)
        Me.B001TabPageInterFace.Controls.Add(Me.Label33)
        Me.B001TabPageInterFace.Controls.Add(Me.LinkLabel15)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBoxOrderUseMultiPay)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBox102)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBoxOrderUsePayModeBank)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBox96)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBox64)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBox47)
        Me.B001TabPageInterFace.Controls.Add(Me.B00231_AutoSaveOrderingInv_NumericUpDown)
        Me.B001TabPageInterFace.Controls.Add(Me.B0013_MainSaleDiamelBits_NumericUpDown)
        Me.B001TabPageInterFace.Controls.Add(Me.B0013_MainSaleDiamelBits_Label)
        Me.B001TabPageInterFace.Controls.Add(Me.CheckBox52)
        Me.B001TabPageInterFace.Controls.Add(Me.B00142_NoShowOID_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B00211_OrderDispChange_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B00201_AutoFillCash_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B0012_DateShowFormatEfec_Label)
        Me.B001TabPageInterFace.Controls.Add(Me.B00152_Order_max_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B0014_TicketCantDemil_NumericUpDown)
        Me.B001TabPageInterFace.Controls.Add(Me.B0011_DateShowFormat_ComboBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B00231_AutoSaveOrderingInv_Label)
        Me.B001TabPageInterFace.Controls.Add(Me.B0011_DateShowFormat_Label)
        Me.B001TabPageInterFace.Controls.Add(Me.B0020_product_food_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B0018_ShiPinBaoZhiQi_CheckBox)
        Me.B001TabPageInterFace.Controls.Add(Me.B0014_TicketCantDemil_CheckBox)
        Me.B001TabPageInterFace.Location = New System.Drawing.Point(4, 24)
        Me.B001TabPageInterFace.Name = "B001TabPageInterFace"
        Me.B001TabPageInterFace.Size = New System.Drawing.Size(713, 516)
        Me.B001TabPageInterFace.TabIndex = 5
        Me.B001TabPageInterFace.Text = "界面"
        Me.B001TabPageInterFace.UseVisualStyleBackColor = True
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrdersToolBarFontsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown24.Location = New System.Drawing.Point(552, 103)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(43, 24)
        Me.NumericUpDown24.TabIndex = 197
        Me.NumericUpDown24.Value = My.MySettings.Default.OrdersToolBarFontsize
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(383, 108)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(150, 15)
        Me.Label98.TabIndex = 196
        Me.Label98.Text = "操作工具栏文字大小:"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MainSaleTitcktTotalDiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown20.Location = New System.Drawing.Point(174, 75)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(43, 24)
        Me.NumericUpDown20.TabIndex = 195
        Me.NumericUpDown20.Value = My.MySettings.Default.MainSaleTitcktTotalDiamelBits
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(33, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 15)
        Me.Label33.TabIndex = 194
        Me.Label33.Text = "小票合计小数位数:"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.LinkLabel15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel15.Location = New System.Drawing.Point(175, 262)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel15.TabIndex = 193
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "取消单据时间"
        '
        'CheckBoxOrderUseMultiPay
        '
        Me.CheckBoxOrderUseMultiPay.AutoSize = True
        Me.CheckBoxOrderUseMultiPay.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxOrderUseMultiPay.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderUseMultiPay.Location = New System.Drawing.Point(33, 431)
        Me.CheckBoxOrderUseMultiPay.Name = "CheckBoxOrderUseMultiPay"
        Me.CheckBoxOrderUseMultiPay.Size = New System.Drawing.Size(199, 34)
        Me.CheckBoxOrderUseMultiPay.TabIndex = 192
        Me.CheckBoxOrderUseMultiPay.Text = "启用[多项目收款]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ",刷卡默认金额为应收金额"
        Me.CheckBoxOrderUseMultiPay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxOrderUseMultiPay.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Checked = My.MySettings.Default.PayModeCusPrePay
        Me.CheckBox102.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PayModeCusPrePay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox102.Location = New System.Drawing.Point(33, 408)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(221, 19)
        Me.CheckBox102.TabIndex = 191
        Me.CheckBox102.Text = "提示可用客户预付款方式付款"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderUsePayModeBank
        '
        Me.CheckBoxOrderUsePayModeBank.AutoSize = True
        Me.CheckBoxOrderUsePayModeBank.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderUsePayModeBank.Location = New System.Drawing.Point(33, 383)
        Me.CheckBoxOrderUsePayModeBank.Name = "CheckBoxOrderUsePayModeBank"
        Me.CheckBoxOrderUsePayModeBank.Size = New System.Drawing.Size(200, 19)
        Me.CheckBoxOrderUsePayModeBank.TabIndex = 190
        Me.CheckBoxOrderUsePayModeBank.Text = "启用[收款方式-银行汇款]"
        Me.CheckBoxOrderUsePayModeBank.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Checked = My.MySettings.Default.OrderReturnToXX2
        Me.CheckBox96.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReturnToXX2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox96.Location = New System.Drawing.Point(33, 333)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(236, 19)
        Me.CheckBox96.TabIndex = 189
        Me.CheckBox96.Text = "退款显示选项""存入欠款列表"""
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Checked = My.MySettings.Default.OrderBigFont
        Me.CheckBox64.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderBigFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox64.Location = New System.Drawing.Point(33, 358)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox64.TabIndex = 188
        Me.CheckBox64.Text = "销售界面大字体"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Checked = My.MySettings.Default.OrderReturnToXX
        Me.CheckBox47.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReturnToXX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox47.Location = New System.Drawing.Point(33, 308)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(236, 19)
        Me.CheckBox47.TabIndex = 187
        Me.CheckBox47.Text = "退款显示选项""退至欠款单据"""
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'B00231_AutoSaveOrderingInv_NumericUpDown
        '
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoSaveOrderingInv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.Location = New System.Drawing.Point(174, 468)
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.Name = "B00231_AutoSaveOrderingInv_NumericUpDown"
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.Size = New System.Drawing.Size(43, 24)
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.TabIndex = 186
        Me.B00231_AutoSaveOrderingInv_NumericUpDown.Value = My.MySettings.Default.AutoSaveOrderingInv
        '
        'B0013_MainSaleDiamelBits_NumericUpDown
        '
        Me.B0013_MainSaleDiamelBits_NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MainSaleDiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0013_MainSaleDiamelBits_NumericUpDown.Location = New System.Drawing.Point(174, 47)
        Me.B0013_MainSaleDiamelBits_NumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.B0013_MainSaleDiamelBits_NumericUpDown.Name = "B0013_MainSaleDiamelBits_NumericUpDown"
        Me.B0013_MainSaleDiamelBits_NumericUpDown.Size = New System.Drawing.Size(43, 24)
        Me.B0013_MainSaleDiamelBits_NumericUpDown.TabIndex = 178
        Me.B0013_MainSaleDiamelBits_NumericUpDown.Value = My.MySettings.Default.MainSaleDiamelBits
        '
        'B0013_MainSaleDiamelBits_Label
        '
        Me.B0013_MainSaleDiamelBits_Label.AutoSize = True
        Me.B0013_MainSaleDiamelBits_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0013_MainSaleDiamelBits_Label.Location = New System.Drawing.Point(33, 51)
        Me.B0013_MainSaleDiamelBits_Label.Name = "B0013_MainSaleDiamelBits_Label"
        Me.B0013_MainSaleDiamelBits_Label.Size = New System.Drawing.Size(105, 15)
        Me.B0013_MainSaleDiamelBits_Label.TabIndex = 177
        Me.B0013_MainSaleDiamelBits_Label.Text = "售价小数位数:"
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Checked = My.MySettings.Default.OrderSaveTime
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderSaveTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox52.Location = New System.Drawing.Point(33, 258)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox52.TabIndex = 71
        Me.CheckBox52.Text = "单据记录时间"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'B00142_NoShowOID_CheckBox
        '
        Me.B00142_NoShowOID_CheckBox.AutoSize = True
        Me.B00142_NoShowOID_CheckBox.Checked = My.MySettings.Default.NoShowOID
        Me.B00142_NoShowOID_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoShowOID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00142_NoShowOID_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00142_NoShowOID_CheckBox.Location = New System.Drawing.Point(33, 283)
        Me.B00142_NoShowOID_CheckBox.Name = "B00142_NoShowOID_CheckBox"
        Me.B00142_NoShowOID_CheckBox.Size = New System.Drawing.Size(116, 19)
        Me.B00142_NoShowOID_CheckBox.TabIndex = 181
        Me.B00142_NoShowOID_CheckBox.Text = "不显示流水号"
        Me.B00142_NoShowOID_CheckBox.UseVisualStyleBackColor = True
        '
        'B00211_OrderDispChange_CheckBox
        '
        Me.B00211_OrderDispChange_CheckBox.AutoSize = True
        Me.B00211_OrderDispChange_CheckBox.Checked = My.MySettings.Default.OrderDispChange
        Me.B00211_OrderDispChange_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.B00211_OrderDispChange_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDispChange", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00211_OrderDispChange_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00211_OrderDispChange_CheckBox.Location = New System.Drawing.Point(33, 233)
        Me.B00211_OrderDispChange_CheckBox.Name = "B00211_OrderDispChange_CheckBox"
        Me.B00211_OrderDispChange_CheckBox.Size = New System.Drawing.Size(86, 19)
        Me.B00211_OrderDispChange_CheckBox.TabIndex = 179
        Me.B00211_OrderDispChange_CheckBox.Text = "收款停留"
        Me.B00211_OrderDispChange_CheckBox.UseVisualStyleBackColor = True
        '
        'B00201_AutoFillCash_CheckBox
        '
        Me.B00201_AutoFillCash_CheckBox.AutoSize = True
        Me.B00201_AutoFillCash_CheckBox.Checked = My.MySettings.Default.AutoFillCash
        Me.B00201_AutoFillCash_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoFillCash", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00201_AutoFillCash_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00201_AutoFillCash_CheckBox.Location = New System.Drawing.Point(33, 208)
        Me.B00201_AutoFillCash_CheckBox.Name = "B00201_AutoFillCash_CheckBox"
        Me.B00201_AutoFillCash_CheckBox.Size = New System.Drawing.Size(221, 19)
        Me.B00201_AutoFillCash_CheckBox.TabIndex = 180
        Me.B00201_AutoFillCash_CheckBox.Text = "结账默认现金数额为单子总额"
        Me.B00201_AutoFillCash_CheckBox.UseVisualStyleBackColor = True
        '
        'B0012_DateShowFormatEfec_Label
        '
        Me.B0012_DateShowFormatEfec_Label.AutoSize = True
        Me.B0012_DateShowFormatEfec_Label.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.B0012_DateShowFormatEfec_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0012_DateShowFormatEfec_Label.Location = New System.Drawing.Point(385, 21)
        Me.B0012_DateShowFormatEfec_Label.Name = "B0012_DateShowFormatEfec_Label"
        Me.B0012_DateShowFormatEfec_Label.Size = New System.Drawing.Size(103, 15)
        Me.B0012_DateShowFormatEfec_Label.TabIndex = 17
        Me.B0012_DateShowFormatEfec_Label.Text = "ComboBoxDate"
        '
        'B00152_Order_max_CheckBox
        '
        Me.B00152_Order_max_CheckBox.AutoSize = True
        Me.B00152_Order_max_CheckBox.Checked = My.MySettings.Default.Order_SaveLocation
        Me.B00152_Order_max_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order_SaveLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B00152_Order_max_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00152_Order_max_CheckBox.Location = New System.Drawing.Point(33, 183)
        Me.B00152_Order_max_CheckBox.Name = "B00152_Order_max_CheckBox"
        Me.B00152_Order_max_CheckBox.Size = New System.Drawing.Size(116, 19)
        Me.B00152_Order_max_CheckBox.TabIndex = 172
        Me.B00152_Order_max_CheckBox.Text = "保存窗口位置"
        Me.B00152_Order_max_CheckBox.UseVisualStyleBackColor = True
        '
        'B0014_TicketCantDemil_NumericUpDown
        '
        Me.B0014_TicketCantDemil_NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0014_TicketCantDemil_NumericUpDown.Location = New System.Drawing.Point(174, 103)
        Me.B0014_TicketCantDemil_NumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.B0014_TicketCantDemil_NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.B0014_TicketCantDemil_NumericUpDown.Name = "B0014_TicketCantDemil_NumericUpDown"
        Me.B0014_TicketCantDemil_NumericUpDown.Size = New System.Drawing.Size(43, 24)
        Me.B0014_TicketCantDemil_NumericUpDown.TabIndex = 61
        Me.B0014_TicketCantDemil_NumericUpDown.Value = My.MySettings.Default.DiamelBits
        '
        'B0011_DateShowFormat_ComboBox
        '
        Me.B0011_DateShowFormat_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B0011_DateShowFormat_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B0011_DateShowFormat_ComboBox.FormattingEnabled = True
        Me.B0011_DateShowFormat_ComboBox.Items.AddRange(New Object() {"d/M/yyyy  H:mm 　7/12/2007 20:50", "使用区域设置的短日期格式显示日期", "根据区域设置的长日期格式显示日期"})
        Me.B0011_DateShowFormat_ComboBox.Location = New System.Drawing.Point(174, 18)
        Me.B0011_DateShowFormat_ComboBox.Name = "B0011_DateShowFormat_ComboBox"
        Me.B0011_DateShowFormat_ComboBox.Size = New System.Drawing.Size(194, 23)
        Me.B0011_DateShowFormat_ComboBox.TabIndex = 15
        '
        'B00231_AutoSaveOrderingInv_Label
        '
        Me.B00231_AutoSaveOrderingInv_Label.AutoSize = True
        Me.B00231_AutoSaveOrderingInv_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B00231_AutoSaveOrderingInv_Label.Location = New System.Drawing.Point(33, 473)
        Me.B00231_AutoSaveOrderingInv_Label.Name = "B00231_AutoSaveOrderingInv_Label"
        Me.B00231_AutoSaveOrderingInv_Label.Size = New System.Drawing.Size(128, 15)
        Me.B00231_AutoSaveOrderingInv_Label.TabIndex = 185
        Me.B00231_AutoSaveOrderingInv_Label.Text = "自动保存间隔(秒)"
        '
        'B0011_DateShowFormat_Label
        '
        Me.B0011_DateShowFormat_Label.AutoSize = True
        Me.B0011_DateShowFormat_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0011_DateShowFormat_Label.Location = New System.Drawing.Point(33, 21)
        Me.B0011_DateShowFormat_Label.Name = "B0011_DateShowFormat_Label"
        Me.B0011_DateShowFormat_Label.Size = New System.Drawing.Size(97, 15)
        Me.B0011_DateShowFormat_Label.TabIndex = 16
        Me.B0011_DateShowFormat_Label.Text = "日期显示格式"
        '
        'B0020_product_food_CheckBox
        '
        Me.B0020_product_food_CheckBox.AutoSize = True
        Me.B0020_product_food_CheckBox.Checked = My.MySettings.Default.product_food
        Me.B0020_product_food_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "product_food", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0020_product_food_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0020_product_food_CheckBox.Location = New System.Drawing.Point(33, 158)
        Me.B0020_product_food_CheckBox.Name = "B0020_product_food_CheckBox"
        Me.B0020_product_food_CheckBox.Size = New System.Drawing.Size(116, 19)
        Me.B0020_product_food_CheckBox.TabIndex = 155
        Me.B0020_product_food_CheckBox.Text = "使用食品条码"
        Me.B0020_product_food_CheckBox.UseVisualStyleBackColor = True
        '
        'B0018_ShiPinBaoZhiQi_CheckBox
        '
        Me.B0018_ShiPinBaoZhiQi_CheckBox.AutoSize = True
        Me.B0018_ShiPinBaoZhiQi_CheckBox.Checked = My.MySettings.Default.ShiPinBaoZhiQi
        Me.B0018_ShiPinBaoZhiQi_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShiPinBaoZhiQi", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0018_ShiPinBaoZhiQi_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0018_ShiPinBaoZhiQi_CheckBox.Location = New System.Drawing.Point(33, 133)
        Me.B0018_ShiPinBaoZhiQi_CheckBox.Name = "B0018_ShiPinBaoZhiQi_CheckBox"
        Me.B0018_ShiPinBaoZhiQi_CheckBox.Size = New System.Drawing.Size(101, 19)
        Me.B0018_ShiPinBaoZhiQi_CheckBox.TabIndex = 63
        Me.B0018_ShiPinBaoZhiQi_CheckBox.Text = "食品保质期"
        Me.B0018_ShiPinBaoZhiQi_CheckBox.UseVisualStyleBackColor = True
        '
        'B0014_TicketCantDemil_CheckBox
        '
        Me.B0014_TicketCantDemil_CheckBox.AutoSize = True
        Me.B0014_TicketCantDemil_CheckBox.Checked = My.MySettings.Default.TicketCantDemil
        Me.B0014_TicketCantDemil_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketCantDemil", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.B0014_TicketCantDemil_CheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B0014_TicketCantDemil_CheckBox.Location = New System.Drawing.Point(33, 108)
        Me.B0014_TicketCantDemil_CheckBox.Name = "B0014_TicketCantDemil_CheckBox"
        Me.B0014_TicketCantDemil_CheckBox.Size = New System.Drawing.Size(116, 19)
        Me.B0014_TicketCantDemil_CheckBox.TabIndex = 55
        Me.B0014_TicketCantDemil_CheckBox.Text = "数量使用小数"
        Me.B0014_TicketCantDemil_CheckBox.UseVisualStyleBackColor = True
        '
        'TabPagePrinterA4
        '
        Me.TabPagePrinterA4.BackColor = System.Drawing.Color.White
        Me.TabPagePrinterA4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPagePrinterA4.Controls.Add(Me.CheckBox121)
        Me.TabPagePrinterA4.Controls.Add(Me.CheckBox115)
        Me.TabPagePrinterA4.Controls.Add(Me.LinkLabel12)
        Me.TabPagePrinterA4.Controls.Add(Me.GroupBox17)
        Me.TabPagePrinterA4.Controls.Add(Me.Label32)
        Me.TabPagePrinterA4.Controls.Add(Me.Label31)
        Me.TabPagePrinterA4.Controls.Add(Me.CheckBox6)
        Me.TabPagePrinterA4.Controls.Add(Me.CheckBox43)
        Me.TabPagePrinterA4.Controls.Add(Me.CheckBox61)
        Me.TabPagePrinterA4.Controls.Add(Me.NumericUpDownFacturaP)
        Me.TabPagePrinterA4.Controls.Add(Me.NumericUpDownAlbaranP)
        Me.TabPagePrinterA4.Location = New System.Drawing.Point(4, 24)
        Me.TabPagePrinterA4.Name = "TabPagePrinterA4"
        Me.TabPagePrinterA4.Size = New System.Drawing.Size(713, 516)
        Me.TabPagePrinterA4.TabIndex = 6
        Me.TabPagePrinterA4.Text = "A4打印"
        Me.TabPagePrinterA4.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox121.Checked = My.MySettings.Default.ReportA4_withPayMode
        Me.CheckBox121.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ReportA4_withPayMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox121.Location = New System.Drawing.Point(33, 400)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox121.TabIndex = 181
        Me.CheckBox121.Text = "打印付款方式"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox115.Checked = My.MySettings.Default.ReportA4_withSuggestedRetailPrice
        Me.CheckBox115.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ReportA4_withSuggestedRetailPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox115.Location = New System.Drawing.Point(33, 375)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox115.TabIndex = 180
        Me.CheckBox115.Text = "打印建议零售价"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LinkLabel12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel12.Location = New System.Drawing.Point(634, 28)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(67, 13)
        Me.LinkLabel12.TabIndex = 179
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "自定义格式"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton6)
        Me.GroupBox17.Controls.Add(Me.RadioButton7)
        Me.GroupBox17.Controls.Add(Me.CheckBox114)
        Me.GroupBox17.Controls.Add(Me.RadioButton5)
        Me.GroupBox17.Controls.Add(Me.RadioButton4)
        Me.GroupBox17.Controls.Add(Me.RadioButton3)
        Me.GroupBox17.Controls.Add(Me.RadioButton2)
        Me.GroupBox17.Controls.Add(Me.RadioButton1)
        Me.GroupBox17.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.GroupBox17.Location = New System.Drawing.Point(33, 102)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(646, 182)
        Me.GroupBox17.TabIndex = 176
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "单据号码排列"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = My.MySettings.Default.OrderOrderByLastUserCodes
        Me.RadioButton6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderOrderByLastUserCodes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(364, 79)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton6.TabIndex = 182
        Me.RadioButton6.Text = "编号后一位"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = My.MySettings.Default.OrderOrderByLast2UserCodes
        Me.RadioButton7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderOrderByLast2UserCodes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton7.Location = New System.Drawing.Point(364, 53)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton7.TabIndex = 181
        Me.RadioButton7.Text = "编号后两位"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox114.Checked = My.MySettings.Default.OrderUseBarCode
        Me.CheckBox114.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUseBarCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox114.Location = New System.Drawing.Point(544, 0)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(96, 18)
        Me.CheckBox114.TabIndex = 180
        Me.CheckBox114.Text = "按条码排列"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = My.MySettings.Default.OrderOrderByLastCode
        Me.RadioButton5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderOrderByLastCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(40, 79)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton5.TabIndex = 168
        Me.RadioButton5.Text = "条码后一位"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(40, 29)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton4.TabIndex = 167
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "条码"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = My.MySettings.Default.OrderOrderByLast2Codes
        Me.RadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderOrderByLast2Codes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(40, 53)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton3.TabIndex = 166
        Me.RadioButton3.Text = "条码后两位"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = My.MySettings.Default.OrderPrnById
        Me.RadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPrnById", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(364, 29)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton2.TabIndex = 165
        Me.RadioButton2.Text = "编号"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = My.MySettings.Default.OrderA4_NoSort
        Me.RadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderA4_NoSort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(40, 105)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton1.TabIndex = 164
        Me.RadioButton1.Text = "不排序"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(30, 30)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 15)
        Me.Label32.TabIndex = 159
        Me.Label32.Text = "打印订单份数"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(30, 63)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 15)
        Me.Label31.TabIndex = 161
        Me.Label31.Text = "打印发票份数"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox6.Checked = My.MySettings.Default.ReportA4_withLogo
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ReportA4_withLogo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(33, 350)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(133, 19)
        Me.CheckBox6.TabIndex = 178
        Me.CheckBox6.Text = "使用带Logo发票"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox43.Checked = My.MySettings.Default.Order_Customer
        Me.CheckBox43.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order_Customer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox43.Enabled = False
        Me.CheckBox43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox43.Location = New System.Drawing.Point(33, 325)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(131, 19)
        Me.CheckBox43.TabIndex = 165
        Me.CheckBox43.Text = "使用自定义报表"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox61.Checked = My.MySettings.Default.OrdersFacturaCobocalleja
        Me.CheckBox61.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersFacturaCobocalleja", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox61.Enabled = False
        Me.CheckBox61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox61.Location = New System.Drawing.Point(33, 300)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(267, 19)
        Me.CheckBox61.TabIndex = 50
        Me.CheckBox61.Text = "发票格式:打印单据小结为实际金额."
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'NumericUpDownFacturaP
        '
        Me.NumericUpDownFacturaP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "FacturaP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownFacturaP.Location = New System.Drawing.Point(159, 61)
        Me.NumericUpDownFacturaP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownFacturaP.Name = "NumericUpDownFacturaP"
        Me.NumericUpDownFacturaP.Size = New System.Drawing.Size(48, 24)
        Me.NumericUpDownFacturaP.TabIndex = 162
        Me.NumericUpDownFacturaP.Value = My.MySettings.Default.FacturaP
        '
        'NumericUpDownAlbaranP
        '
        Me.NumericUpDownAlbaranP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AlbaranP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAlbaranP.Location = New System.Drawing.Point(159, 28)
        Me.NumericUpDownAlbaranP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownAlbaranP.Name = "NumericUpDownAlbaranP"
        Me.NumericUpDownAlbaranP.Size = New System.Drawing.Size(48, 24)
        Me.NumericUpDownAlbaranP.TabIndex = 160
        Me.NumericUpDownAlbaranP.Value = My.MySettings.Default.AlbaranP
        '
        'TabPagePrinterTicket
        '
        Me.TabPagePrinterTicket.BackColor = System.Drawing.Color.White
        Me.TabPagePrinterTicket.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPagePrinterTicket.Controls.Add(Me.LinkLabel图片工具下载)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox127)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox126)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox75)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBox119)
        Me.TabPagePrinterTicket.Controls.Add(Me.CheckBoxOrderValeUseTicketFoot)
        Me.TabPagePrinterTicket.Controls.Add(Me.TextBox1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
End Namespace
