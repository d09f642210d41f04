Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMiniOrderEdit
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
        Dim TextBoxCountryIILabel As System.Windows.Forms.Label
        Dim TextBoxAddressFloorRoomIILabel As System.Windows.Forms.Label
        Dim TextBoxAddressNumberIILabel As System.Windows.Forms.Label
        Dim TextBoxPostalCodeIILabel As System.Windows.Forms.Label
        Dim TextBoxPhoneIILabel As System.Windows.Forms.Label
        Dim TextBoxRegionIILabel As System.Windows.Forms.Label
        Dim TextBoxCityIILabel As System.Windows.Forms.Label
        Dim TextBoxCompanyNameLabel As System.Windows.Forms.Label
        Dim TextBoxTaxNumberIILabel As System.Windows.Forms.Label
        Dim TextBoxAddressIILabel As System.Windows.Forms.Label
        Dim TextBoxCompanyNameIILabel As System.Windows.Forms.Label
        Dim TextBoxAdderLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.TextBoxCountryII = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressFloorRoomII = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressNumberII = New System.Windows.Forms.TextBox()
        Me.TextBoxPostalCodeII = New System.Windows.Forms.TextBox()
        Me.TextBoxPhoneII = New System.Windows.Forms.TextBox()
        Me.TextBoxRegionII = New System.Windows.Forms.TextBox()
        Me.TextBoxCityII = New System.Windows.Forms.TextBox()
        Me.TextBoxTaxNumberII = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressII = New System.Windows.Forms.TextBox()
        Me.TextBoxCompanyNameII = New System.Windows.Forms.TextBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label()
        Me.VIPLabel = New System.Windows.Forms.Label()
        Me.TextBoxUUID = New System.Windows.Forms.TextBox()
        Me.TextBoxAddr = New System.Windows.Forms.TextBox()
        Me.LinkLabelToPinYin = New System.Windows.Forms.LinkLabel()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button复制地址 = New System.Windows.Forms.Button()
        Me.LinkLabel检查原始地址 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel反查城市 = New System.Windows.Forms.LinkLabel()
        Me.TextBox反查城市 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel使用反查结果 = New System.Windows.Forms.LinkLabel()
        TextBoxCountryIILabel = New System.Windows.Forms.Label()
        TextBoxAddressFloorRoomIILabel = New System.Windows.Forms.Label()
        TextBoxAddressNumberIILabel = New System.Windows.Forms.Label()
        TextBoxPostalCodeIILabel = New System.Windows.Forms.Label()
        TextBoxPhoneIILabel = New System.Windows.Forms.Label()
        TextBoxRegionIILabel = New System.Windows.Forms.Label()
        TextBoxCityIILabel = New System.Windows.Forms.Label()
        TextBoxCompanyNameLabel = New System.Windows.Forms.Label()
        TextBoxTaxNumberIILabel = New System.Windows.Forms.Label()
        TextBoxAddressIILabel = New System.Windows.Forms.Label()
        TextBoxCompanyNameIILabel = New System.Windows.Forms.Label()
        TextBoxAdderLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBoxCountryIILabel
        '
        TextBoxCountryIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxCountryIILabel.Location = New System.Drawing.Point(20, 355)
        TextBoxCountryIILabel.Name = "Label34"
        TextBoxCountryIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxCountryIILabel.TabIndex = 108
        TextBoxCountryIILabel.Text = "国家:"
        TextBoxCountryIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxAddressFloorRoomIILabel
        '
        TextBoxAddressFloorRoomIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxAddressFloorRoomIILabel.Location = New System.Drawing.Point(20, 239)
        TextBoxAddressFloorRoomIILabel.Name = "Label32"
        TextBoxAddressFloorRoomIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxAddressFloorRoomIILabel.TabIndex = 105
        TextBoxAddressFloorRoomIILabel.Text = "门牌号:"
        TextBoxAddressFloorRoomIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxAddressNumberIILabel
        '
        TextBoxAddressNumberIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxAddressNumberIILabel.Location = New System.Drawing.Point(262, 239)
        TextBoxAddressNumberIILabel.Name = "Label33"
        TextBoxAddressNumberIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxAddressNumberIILabel.TabIndex = 106
        TextBoxAddressNumberIILabel.Text = "楼层,公寓,套房:"
        TextBoxAddressNumberIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxPostalCodeIILabel
        '
        TextBoxPostalCodeIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxPostalCodeIILabel.Location = New System.Drawing.Point(20, 210)
        TextBoxPostalCodeIILabel.Name = "Label22"
        TextBoxPostalCodeIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxPostalCodeIILabel.TabIndex = 97
        TextBoxPostalCodeIILabel.Text = "地址:"
        TextBoxPostalCodeIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxPhoneIILabel
        '
        TextBoxPhoneIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxPhoneIILabel.Location = New System.Drawing.Point(20, 268)
        TextBoxPhoneIILabel.Name = "Label25"
        TextBoxPhoneIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxPhoneIILabel.TabIndex = 98
        TextBoxPhoneIILabel.Text = "城市:"
        TextBoxPhoneIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxRegionIILabel
        '
        TextBoxRegionIILabel.ForeColor = System.Drawing.SystemColors.HotTrack
        TextBoxRegionIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxRegionIILabel.Location = New System.Drawing.Point(20, 123)
        TextBoxRegionIILabel.Name = "Label26"
        TextBoxRegionIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxRegionIILabel.TabIndex = 96
        TextBoxRegionIILabel.Text = "收件人:"
        TextBoxRegionIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        AddHandler TextBoxRegionIILabel.Click, AddressOf Me.Label26_Click
        '
        'TextBoxCityIILabel
        '
        TextBoxCityIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxCityIILabel.Location = New System.Drawing.Point(20, 297)
        TextBoxCityIILabel.Name = "Label27"
        TextBoxCityIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxCityIILabel.TabIndex = 99
        TextBoxCityIILabel.Text = "地区:"
        TextBoxCityIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxCompanyNameLabel
        '
        TextBoxCompanyNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxCompanyNameLabel.Location = New System.Drawing.Point(20, 326)
        TextBoxCompanyNameLabel.Name = "Label28"
        TextBoxCompanyNameLabel.Size = New System.Drawing.Size(99, 24)
        TextBoxCompanyNameLabel.TabIndex = 100
        TextBoxCompanyNameLabel.Text = "邮编:"
        TextBoxCompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTaxNumberIILabel
        '
        TextBoxTaxNumberIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxTaxNumberIILabel.Location = New System.Drawing.Point(20, 384)
        TextBoxTaxNumberIILabel.Name = "Label29"
        TextBoxTaxNumberIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxTaxNumberIILabel.TabIndex = 102
        TextBoxTaxNumberIILabel.Text = "税号:"
        TextBoxTaxNumberIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxAddressIILabel
        '
        TextBoxAddressIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxAddressIILabel.Location = New System.Drawing.Point(20, 152)
        TextBoxAddressIILabel.Name = "Label30"
        TextBoxAddressIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxAddressIILabel.TabIndex = 101
        TextBoxAddressIILabel.Text = "电话:"
        TextBoxAddressIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxCompanyNameIILabel
        '
        TextBoxCompanyNameIILabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxCompanyNameIILabel.Location = New System.Drawing.Point(22, 31)
        TextBoxCompanyNameIILabel.Name = "CustomerIDLabel"
        TextBoxCompanyNameIILabel.Size = New System.Drawing.Size(99, 24)
        TextBoxCompanyNameIILabel.TabIndex = 111
        TextBoxCompanyNameIILabel.Text = "客户编号:"
        TextBoxCompanyNameIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxAdderLabel
        '
        TextBoxAdderLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBoxAdderLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TextBoxAdderLabel.Location = New System.Drawing.Point(20, 65)
        TextBoxAdderLabel.Name = "Label5"
        TextBoxAdderLabel.Size = New System.Drawing.Size(99, 24)
        TextBoxAdderLabel.TabIndex = 113
        TextBoxAdderLabel.Text = "VIP编号:"
        TextBoxAdderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CustomerIDLabel.Location = New System.Drawing.Point(20, 94)
        CustomerIDLabel.Name = "Label31"
        CustomerIDLabel.Size = New System.Drawing.Size(99, 24)
        CustomerIDLabel.TabIndex = 116
        CustomerIDLabel.Text = "UUID:"
        CustomerIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(22, 182)
        Label5.Name = "Label2"
        Label5.Size = New System.Drawing.Size(99, 24)
        Label5.TabIndex = 118
        Label5.Text = "原地址:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxCountryII
        '
        Me.TextBoxCountryII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCountryII.Location = New System.Drawing.Point(125, 358)
        Me.TextBoxCountryII.Name = "TextBoxCountryII"
        Me.TextBoxCountryII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxCountryII.TabIndex = 107
        '
        'TextBoxAddressFloorRoomII
        '
        Me.TextBoxAddressFloorRoomII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAddressFloorRoomII.Location = New System.Drawing.Point(376, 242)
        Me.TextBoxAddressFloorRoomII.Name = "TextBoxAddressFloorRoomII"
        Me.TextBoxAddressFloorRoomII.Size = New System.Drawing.Size(170, 21)
        Me.TextBoxAddressFloorRoomII.TabIndex = 104
        '
        'TextBoxAddressNumberII
        '
        Me.TextBoxAddressNumberII.Location = New System.Drawing.Point(125, 241)
        Me.TextBoxAddressNumberII.Name = "TextBoxAddressNumberII"
        Me.TextBoxAddressNumberII.Size = New System.Drawing.Size(131, 21)
        Me.TextBoxAddressNumberII.TabIndex = 103
        '
        'TextBoxPostalCodeII
        '
        Me.TextBoxPostalCodeII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPostalCodeII.Location = New System.Drawing.Point(125, 329)
        Me.TextBoxPostalCodeII.Name = "TextBoxPostalCodeII"
        Me.TextBoxPostalCodeII.Size = New System.Drawing.Size(131, 21)
        Me.TextBoxPostalCodeII.TabIndex = 94
        '
        'TextBoxPhoneII
        '
        Me.TextBoxPhoneII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPhoneII.Location = New System.Drawing.Point(125, 155)
        Me.TextBoxPhoneII.Name = "TextBoxPhoneII"
        Me.TextBoxPhoneII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxPhoneII.TabIndex = 90
        '
        'TextBoxRegionII
        '
        Me.TextBoxRegionII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRegionII.Location = New System.Drawing.Point(125, 300)
        Me.TextBoxRegionII.Name = "TextBoxRegionII"
        Me.TextBoxRegionII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxRegionII.TabIndex = 93
        '
        'TextBoxCityII
        '
        Me.TextBoxCityII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCityII.Location = New System.Drawing.Point(125, 271)
        Me.TextBoxCityII.Name = "TextBoxCityII"
        Me.TextBoxCityII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxCityII.TabIndex = 92
        '
        'TextBoxTaxNumberII
        '
        Me.TextBoxTaxNumberII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTaxNumberII.Location = New System.Drawing.Point(125, 387)
        Me.TextBoxTaxNumberII.Name = "TextBoxTaxNumberII"
        Me.TextBoxTaxNumberII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxTaxNumberII.TabIndex = 95
        '
        'TextBoxAddressII
        '
        Me.TextBoxAddressII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAddressII.Location = New System.Drawing.Point(125, 213)
        Me.TextBoxAddressII.Name = "TextBoxAddressII"
        Me.TextBoxAddressII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxAddressII.TabIndex = 91
        '
        'TextBoxCompanyNameII
        '
        Me.TextBoxCompanyNameII.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCompanyNameII.Location = New System.Drawing.Point(125, 126)
        Me.TextBoxCompanyNameII.Name = "TextBoxCompanyNameII"
        Me.TextBoxCompanyNameII.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxCompanyNameII.TabIndex = 89
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(576, 31)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(103, 46)
        Me.ButtonSave.TabIndex = 109
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerIDLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerIDLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(125, 31)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(421, 24)
        Me.CustomerIDLabel1.TabIndex = 112
        '
        'VIPLabel
        '
        Me.VIPLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VIPLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VIPLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VIPLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VIPLabel.Location = New System.Drawing.Point(125, 65)
        Me.VIPLabel.Name = "VIPLabel"
        Me.VIPLabel.Size = New System.Drawing.Size(421, 24)
        Me.VIPLabel.TabIndex = 114
        '
        'TextBoxUUID
        '
        Me.TextBoxUUID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxUUID.Location = New System.Drawing.Point(125, 97)
        Me.TextBoxUUID.Name = "TextBoxUUID"
        Me.TextBoxUUID.ReadOnly = True
        Me.TextBoxUUID.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxUUID.TabIndex = 115
        '
        'TextBoxAddr
        '
        Me.TextBoxAddr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAddr.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBoxAddr.Location = New System.Drawing.Point(125, 185)
        Me.TextBoxAddr.Name = "TextBoxAddr"
        Me.TextBoxAddr.ReadOnly = True
        Me.TextBoxAddr.Size = New System.Drawing.Size(421, 21)
        Me.TextBoxAddr.TabIndex = 119
        Me.TextBoxAddr.Text = "test"
        '
        'LinkLabelToPinYin
        '
        Me.LinkLabelToPinYin.AutoSize = True
        Me.LinkLabelToPinYin.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabelToPinYin.Location = New System.Drawing.Point(574, 129)
        Me.LinkLabelToPinYin.Name = "LinkLabelToPinYin"
        Me.LinkLabelToPinYin.Size = New System.Drawing.Size(41, 12)
        Me.LinkLabelToPinYin.TabIndex = 120
        Me.LinkLabelToPinYin.TabStop = True
        Me.LinkLabelToPinYin.Text = "转拼音"
        '
        'CheckBox3
        '
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CheckBox3.Location = New System.Drawing.Point(633, 128)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(57, 16)
        Me.CheckBox3.TabIndex = 1184
        Me.CheckBox3.Tag = ""
        Me.CheckBox3.Text = "自动"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button复制地址
        '
        Me.Button复制地址.Enabled = False
        Me.Button复制地址.Location = New System.Drawing.Point(576, 349)
        Me.Button复制地址.Margin = New System.Windows.Forms.Padding(2)
        Me.Button复制地址.Name = "Button复制地址"
        Me.Button复制地址.Size = New System.Drawing.Size(103, 46)
        Me.Button复制地址.TabIndex = 1185
        Me.Button复制地址.Text = "复制地址"
        Me.Button复制地址.UseVisualStyleBackColor = True
        '
        'LinkLabel检查原始地址
        '
        Me.LinkLabel检查原始地址.AutoSize = True
        Me.LinkLabel检查原始地址.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel检查原始地址.Location = New System.Drawing.Point(574, 188)
        Me.LinkLabel检查原始地址.Name = "LinkLabel检查原始地址"
        Me.LinkLabel检查原始地址.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel检查原始地址.TabIndex = 1186
        Me.LinkLabel检查原始地址.TabStop = True
        Me.LinkLabel检查原始地址.Text = "检查原始地址"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel2.Location = New System.Drawing.Point(574, 216)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel2.TabIndex = 1187
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "检查地址"
        '
        'LinkLabel反查城市
        '
        Me.LinkLabel反查城市.AutoSize = True
        Me.LinkLabel反查城市.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel反查城市.Location = New System.Drawing.Point(264, 334)
        Me.LinkLabel反查城市.Name = "LinkLabel反查城市"
        Me.LinkLabel反查城市.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel反查城市.TabIndex = 1188
        Me.LinkLabel反查城市.TabStop = True
        Me.LinkLabel反查城市.Text = "反查城市"
        '
        'TextBox反查城市
        '
        Me.TextBox反查城市.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox反查城市.Location = New System.Drawing.Point(323, 329)
        Me.TextBox反查城市.Name = "TextBox反查城市"
        Me.TextBox反查城市.Size = New System.Drawing.Size(223, 21)
        Me.TextBox反查城市.TabIndex = 1189
        '
        'CheckBox1
        '
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CheckBox1.Location = New System.Drawing.Point(125, 434)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(554, 16)
        Me.CheckBox1.TabIndex = 1190
        Me.CheckBox1.Tag = ""
        Me.CheckBox1.Text = "自动"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LinkLabel使用反查结果
        '
        Me.LinkLabel使用反查结果.AutoSize = True
        Me.LinkLabel使用反查结果.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel使用反查结果.Location = New System.Drawing.Point(574, 274)
        Me.LinkLabel使用反查结果.Name = "LinkLabel使用反查结果"
        Me.LinkLabel使用反查结果.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel使用反查结果.TabIndex = 1191
        Me.LinkLabel使用反查结果.TabStop = True
        Me.LinkLabel使用反查结果.Text = "使用反查结果"
        '
        'FormMiniOrderEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 462)
        Me.Controls.Add(Me.LinkLabel使用反查结果)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox反查城市)
        Me.Controls.Add(Me.LinkLabel反查城市)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel检查原始地址)
        Me.Controls.Add(Me.Button复制地址)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.LinkLabelToPinYin)
        Me.Controls.Add(Me.TextBoxAddr)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBoxUUID)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.VIPLabel)
        Me.Controls.Add(TextBoxCompanyNameIILabel)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(TextBoxAdderLabel)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.TextBoxCountryII)
        Me.Controls.Add(TextBoxCountryIILabel)
        Me.Controls.Add(Me.TextBoxAddressFloorRoomII)
        Me.Controls.Add(Me.TextBoxAddressNumberII)
        Me.Controls.Add(TextBoxAddressFloorRoomIILabel)
        Me.Controls.Add(TextBoxAddressNumberIILabel)
        Me.Controls.Add(Me.TextBoxPostalCodeII)
        Me.Controls.Add(Me.TextBoxPhoneII)
        Me.Controls.Add(Me.TextBoxRegionII)
        Me.Controls.Add(Me.TextBoxCityII)
        Me.Controls.Add(Me.TextBoxTaxNumberII)
        Me.Controls.Add(Me.TextBoxAddressII)
        Me.Controls.Add(TextBoxPostalCodeIILabel)
        Me.Controls.Add(TextBoxPhoneIILabel)
        Me.Controls.Add(TextBoxRegionIILabel)
        Me.Controls.Add(Me.TextBoxCompanyNameII)
        Me.Controls.Add(TextBoxCityIILabel)
        Me.Controls.Add(TextBoxCompanyNameLabel)
        Me.Controls.Add(TextBoxTaxNumberIILabel)
        Me.Controls.Add(TextBoxAddressIILabel)
        Me.Name = "FormMiniOrderEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户资料编辑"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxCountryII As TextBox
    Friend WithEvents TextBoxAddressFloorRoomII As TextBox
    Friend WithEvents TextBoxAddressNumberII As TextBox
    Friend WithEvents TextBoxPostalCodeII As TextBox
    Friend WithEvents TextBoxPhoneII As TextBox
    Friend WithEvents TextBoxRegionII As TextBox
    Friend WithEvents TextBoxCityII As TextBox
    Friend WithEvents TextBoxTaxNumberII As TextBox
    Friend WithEvents TextBoxAddressII As TextBox
    Friend WithEvents TextBoxCompanyNameII As TextBox
    Friend WithEvents ButtonSave As Button
    Friend WithEvents CustomerIDLabel1 As Label
    Friend WithEvents VIPLabel As Label
    Friend WithEvents TextBoxUUID As TextBox
    Friend WithEvents TextBoxAddr As TextBox
    Friend WithEvents LinkLabelToPinYin As LinkLabel
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Button复制地址 As Button
    Friend WithEvents LinkLabel检查原始地址 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel反查城市 As LinkLabel
    Friend WithEvents TextBox反查城市 As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents LinkLabel使用反查结果 As LinkLabel
End Class
End Namespace
