Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSupplierRemote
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
        Dim Label3 As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim AddressNumberLabel As System.Windows.Forms.Label
        Dim ContactNameLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim HomePageLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim ConsumerOnOrderLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim PrepaidLabel As System.Windows.Forms.Label
        Dim PayDaysLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim LastPurchaseDateLabel As System.Windows.Forms.Label
        Dim PictureLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.PayDaysTextBox = New System.Windows.Forms.TextBox()
        Me.PrepaidTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxNeedPay = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.ContactNameTextBox = New System.Windows.Forms.TextBox()
        Me.AddressNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.RegionTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.HomePageTextBox = New System.Windows.Forms.TextBox()
        Me.PostalCodeTextBox = New System.Windows.Forms.TextBox()
        Me.LastPurchaseDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.TextBoxSID = New System.Windows.Forms.TextBox()
        Me.TextBoxCon = New System.Windows.Forms.TextBox()
        Label3 = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        AddressNumberLabel = New System.Windows.Forms.Label()
        ContactNameLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        CompanyNameLabel = New System.Windows.Forms.Label()
        RegionLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        PostalCodeLabel = New System.Windows.Forms.Label()
        HomePageLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        ConsumerOnOrderLabel = New System.Windows.Forms.Label()
        DiscountLabel = New System.Windows.Forms.Label()
        PrepaidLabel = New System.Windows.Forms.Label()
        PayDaysLabel = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        LastPurchaseDateLabel = New System.Windows.Forms.Label()
        PictureLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(8, 363)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(83, 12)
        Label3.TabIndex = 45
        Label3.Text = "条码初始编号:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CustomerIDLabel.Location = New System.Drawing.Point(35, 25)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(71, 12)
        CustomerIDLabel.TabIndex = 40
        CustomerIDLabel.Text = "供应商编号:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressLabel.Location = New System.Drawing.Point(35, 104)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(35, 12)
        AddressLabel.TabIndex = 7
        AddressLabel.Text = "地址:"
        '
        'AddressNumberLabel
        '
        AddressNumberLabel.AutoSize = True
        AddressNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressNumberLabel.Location = New System.Drawing.Point(9, 334)
        AddressNumberLabel.Name = "AddressNumberLabel"
        AddressNumberLabel.Size = New System.Drawing.Size(83, 12)
        AddressNumberLabel.TabIndex = 9
        AddressNumberLabel.Text = "条码编号前缀:"
        '
        'ContactNameLabel
        '
        ContactNameLabel.AutoSize = True
        ContactNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ContactNameLabel.Location = New System.Drawing.Point(35, 77)
        ContactNameLabel.Name = "ContactNameLabel"
        ContactNameLabel.Size = New System.Drawing.Size(47, 12)
        ContactNameLabel.TabIndex = 5
        ContactNameLabel.Text = "联系人:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CityLabel.Location = New System.Drawing.Point(35, 153)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(35, 12)
        CityLabel.TabIndex = 11
        CityLabel.Text = "城市:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CompanyNameLabel.Location = New System.Drawing.Point(35, 54)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(59, 12)
        CompanyNameLabel.TabIndex = 3
        CompanyNameLabel.Text = "公司名称:"
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RegionLabel.Location = New System.Drawing.Point(35, 178)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(35, 12)
        RegionLabel.TabIndex = 13
        RegionLabel.Text = "地区:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        FaxLabel.Location = New System.Drawing.Point(35, 254)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(29, 12)
        FaxLabel.TabIndex = 19
        FaxLabel.Text = "Fax:"
        '
        'PostalCodeLabel
        '
        PostalCodeLabel.AutoSize = True
        PostalCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PostalCodeLabel.Location = New System.Drawing.Point(35, 202)
        PostalCodeLabel.Name = "PostalCodeLabel"
        PostalCodeLabel.Size = New System.Drawing.Size(35, 12)
        PostalCodeLabel.TabIndex = 15
        PostalCodeLabel.Text = "邮编:"
        '
        'HomePageLabel
        '
        HomePageLabel.AutoSize = True
        HomePageLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HomePageLabel.Location = New System.Drawing.Point(35, 281)
        HomePageLabel.Name = "HomePageLabel"
        HomePageLabel.Size = New System.Drawing.Size(35, 12)
        HomePageLabel.TabIndex = 37
        HomePageLabel.Text = "网页:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PhoneLabel.Location = New System.Drawing.Point(35, 228)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(35, 12)
        PhoneLabel.TabIndex = 17
        PhoneLabel.Text = "电话:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(24, 302)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 12)
        Label1.TabIndex = 37
        Label1.Text = "未付款:"
        '
        'ConsumerOnOrderLabel
        '
        ConsumerOnOrderLabel.AutoSize = True
        ConsumerOnOrderLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ConsumerOnOrderLabel.Location = New System.Drawing.Point(24, 165)
        ConsumerOnOrderLabel.Name = "ConsumerOnOrderLabel"
        ConsumerOnOrderLabel.Size = New System.Drawing.Size(59, 12)
        ConsumerOnOrderLabel.TabIndex = 21
        ConsumerOnOrderLabel.Text = "进货合计:"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        DiscountLabel.Location = New System.Drawing.Point(24, 37)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(59, 12)
        DiscountLabel.TabIndex = 25
        DiscountLabel.Text = "默认折扣:"
        '
        'PrepaidLabel
        '
        PrepaidLabel.AutoSize = True
        PrepaidLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PrepaidLabel.Location = New System.Drawing.Point(24, 268)
        PrepaidLabel.Name = "PrepaidLabel"
        PrepaidLabel.Size = New System.Drawing.Size(47, 12)
        PrepaidLabel.TabIndex = 35
        PrepaidLabel.Text = "已付款:"
        '
        'PayDaysLabel
        '
        PayDaysLabel.AutoSize = True
        PayDaysLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PayDaysLabel.Location = New System.Drawing.Point(24, 234)
        PayDaysLabel.Name = "PayDaysLabel"
        PayDaysLabel.Size = New System.Drawing.Size(59, 12)
        PayDaysLabel.TabIndex = 33
        PayDaysLabel.Text = "付款天数:"
        '
        'RemarkLabel
        '
        RemarkLabel.AutoSize = True
        RemarkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RemarkLabel.Location = New System.Drawing.Point(24, 71)
        RemarkLabel.Name = "RemarkLabel"
        RemarkLabel.Size = New System.Drawing.Size(35, 12)
        RemarkLabel.TabIndex = 27
        RemarkLabel.Text = "备注:"
        '
        'LastPurchaseDateLabel
        '
        LastPurchaseDateLabel.AutoSize = True
        LastPurchaseDateLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LastPurchaseDateLabel.Location = New System.Drawing.Point(24, 199)
        LastPurchaseDateLabel.Name = "LastPurchaseDateLabel"
        LastPurchaseDateLabel.Size = New System.Drawing.Size(83, 12)
        LastPurchaseDateLabel.TabIndex = 31
        LastPurchaseDateLabel.Text = "最后进货日期:"
        '
        'PictureLabel
        '
        PictureLabel.AutoSize = True
        PictureLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PictureLabel.Location = New System.Drawing.Point(24, 131)
        PictureLabel.Name = "PictureLabel"
        PictureLabel.Size = New System.Drawing.Size(35, 12)
        PictureLabel.TabIndex = 29
        PictureLabel.Text = "图片:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(53, 17)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(59, 12)
        Label5.TabIndex = 48
        Label5.Text = "公司名称:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(102, 365)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "_"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "InitCode", True))
        Me.TextBox1.Location = New System.Drawing.Point(122, 360)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 21)
        Me.TextBox1.TabIndex = 44
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayDaysTextBox
        '
        Me.PayDaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "PayDays", True))
        Me.PayDaysTextBox.Location = New System.Drawing.Point(136, 229)
        Me.PayDaysTextBox.Name = "PayDaysTextBox"
        Me.PayDaysTextBox.Size = New System.Drawing.Size(292, 21)
        Me.PayDaysTextBox.TabIndex = 6
        '
        'PrepaidTextBox
        '
        Me.PrepaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Prepaid", True))
        Me.PrepaidTextBox.Location = New System.Drawing.Point(136, 262)
        Me.PrepaidTextBox.Name = "PrepaidTextBox"
        Me.PrepaidTextBox.ReadOnly = True
        Me.PrepaidTextBox.Size = New System.Drawing.Size(292, 21)
        Me.PrepaidTextBox.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(100, 337)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "_"
        '
        'TextBoxNeedPay
        '
        Me.TextBoxNeedPay.Location = New System.Drawing.Point(136, 295)
        Me.TextBoxNeedPay.Name = "TextBoxNeedPay"
        Me.TextBoxNeedPay.ReadOnly = True
        Me.TextBoxNeedPay.Size = New System.Drawing.Size(292, 21)
        Me.TextBoxNeedPay.TabIndex = 36
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(50, 306)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(23, 12)
        Me.LinkLabel1.TabIndex = 42
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "GO!"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(CustomerIDLabel)
        Me.TabPage1.Controls.Add(Me.CustomerIDLabel1)
        Me.TabPage1.Controls.Add(AddressLabel)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(AddressNumberLabel)
        Me.TabPage1.Controls.Add(Me.ContactNameTextBox)
        Me.TabPage1.Controls.Add(Me.AddressNumberTextBox)
        Me.TabPage1.Controls.Add(ContactNameLabel)
        Me.TabPage1.Controls.Add(CityLabel)
        Me.TabPage1.Controls.Add(CompanyNameLabel)
        Me.TabPage1.Controls.Add(Me.CityTextBox)
        Me.TabPage1.Controls.Add(Me.CompanyNameTextBox)
        Me.TabPage1.Controls.Add(RegionLabel)
        Me.TabPage1.Controls.Add(Me.FaxTextBox)
        Me.TabPage1.Controls.Add(Me.RegionTextBox)
        Me.TabPage1.Controls.Add(FaxLabel)
        Me.TabPage1.Controls.Add(PostalCodeLabel)
        Me.TabPage1.Controls.Add(HomePageLabel)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.HomePageTextBox)
        Me.TabPage1.Controls.Add(Me.PostalCodeTextBox)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(465, 387)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "常规"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "SupplierID", True))
        Me.CustomerIDLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerIDLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(120, 22)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(106, 21)
        Me.CustomerIDLabel1.TabIndex = 41
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(120, 103)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(320, 42)
        Me.AddressTextBox.TabIndex = 3
        '
        'ContactNameTextBox
        '
        Me.ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "ContactName", True))
        Me.ContactNameTextBox.Location = New System.Drawing.Point(120, 73)
        Me.ContactNameTextBox.Name = "ContactNameTextBox"
        Me.ContactNameTextBox.Size = New System.Drawing.Size(320, 21)
        Me.ContactNameTextBox.TabIndex = 1
        '
        'AddressNumberTextBox
        '
        Me.AddressNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "AddressNumber", True))
        Me.AddressNumberTextBox.Location = New System.Drawing.Point(122, 331)
        Me.AddressNumberTextBox.Name = "AddressNumberTextBox"
        Me.AddressNumberTextBox.Size = New System.Drawing.Size(128, 21)
        Me.AddressNumberTextBox.TabIndex = 4
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(120, 151)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(320, 21)
        Me.CityTextBox.TabIndex = 5
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(120, 49)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(320, 21)
        Me.CompanyNameTextBox.TabIndex = 0
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(120, 247)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(320, 21)
        Me.FaxTextBox.TabIndex = 9
        '
        'RegionTextBox
        '
        Me.RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Region", True))
        Me.RegionTextBox.Location = New System.Drawing.Point(120, 175)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.Size = New System.Drawing.Size(320, 21)
        Me.RegionTextBox.TabIndex = 6
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(120, 223)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(320, 21)
        Me.PhoneTextBox.TabIndex = 8
        '
        'HomePageTextBox
        '
        Me.HomePageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "HomePage", True))
        Me.HomePageTextBox.Location = New System.Drawing.Point(120, 273)
        Me.HomePageTextBox.Multiline = True
        Me.HomePageTextBox.Name = "HomePageTextBox"
        Me.HomePageTextBox.Size = New System.Drawing.Size(320, 52)
        Me.HomePageTextBox.TabIndex = 10
        '
        'PostalCodeTextBox
        '
        Me.PostalCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "PostalCode", True))
        Me.PostalCodeTextBox.Location = New System.Drawing.Point(120, 199)
        Me.PostalCodeTextBox.Name = "PostalCodeTextBox"
        Me.PostalCodeTextBox.Size = New System.Drawing.Size(320, 21)
        Me.PostalCodeTextBox.TabIndex = 7
        '
        'LastPurchaseDateDateTimePicker
        '
        Me.LastPurchaseDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SuppliersBindingSource, "LastPurchaseDate", True))
        Me.LastPurchaseDateDateTimePicker.Enabled = False
        Me.LastPurchaseDateDateTimePicker.Location = New System.Drawing.Point(136, 196)
        Me.LastPurchaseDateDateTimePicker.Name = "LastPurchaseDateDateTimePicker"
        Me.LastPurchaseDateDateTimePicker.Size = New System.Drawing.Size(292, 21)
        Me.LastPurchaseDateDateTimePicker.TabIndex = 5
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.action_Lock2
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(432, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 23)
        Me.Button2.TabIndex = 50
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureTextBox
        '
        Me.PictureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Picture", True))
        Me.PictureTextBox.Location = New System.Drawing.Point(136, 129)
        Me.PictureTextBox.Name = "PictureTextBox"
        Me.PictureTextBox.Size = New System.Drawing.Size(292, 21)
        Me.PictureTextBox.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(32, 47)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(473, 413)
        Me.TabControl1.TabIndex = 51
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.TextBoxNeedPay)
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.ConsumerOnOrderTextBox)
        Me.TabPage2.Controls.Add(ConsumerOnOrderLabel)
        Me.TabPage2.Controls.Add(Me.PrepaidTextBox)
        Me.TabPage2.Controls.Add(DiscountLabel)
        Me.TabPage2.Controls.Add(PrepaidLabel)
        Me.TabPage2.Controls.Add(Me.PayDaysTextBox)
        Me.TabPage2.Controls.Add(Me.DiscountTextBox)
        Me.TabPage2.Controls.Add(PayDaysLabel)
        Me.TabPage2.Controls.Add(Me.LastPurchaseDateDateTimePicker)
        Me.TabPage2.Controls.Add(RemarkLabel)
        Me.TabPage2.Controls.Add(LastPurchaseDateLabel)
        Me.TabPage2.Controls.Add(Me.RemarkTextBox)
        Me.TabPage2.Controls.Add(Me.PictureTextBox)
        Me.TabPage2.Controls.Add(PictureLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(465, 387)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "其他"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ConsumerOnOrderTextBox
        '
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "ConsumerOnPurchase", True))
        Me.ConsumerOnOrderTextBox.Location = New System.Drawing.Point(136, 162)
        Me.ConsumerOnOrderTextBox.Name = "ConsumerOnOrderTextBox"
        Me.ConsumerOnOrderTextBox.ReadOnly = True
        Me.ConsumerOnOrderTextBox.Size = New System.Drawing.Size(292, 21)
        Me.ConsumerOnOrderTextBox.TabIndex = 0
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(136, 37)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(292, 21)
        Me.DiscountTextBox.TabIndex = 2
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuppliersBindingSource, "Remark", True))
        Me.RemarkTextBox.Location = New System.Drawing.Point(136, 70)
        Me.RemarkTextBox.Multiline = True
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.Size = New System.Drawing.Size(292, 48)
        Me.RemarkTextBox.TabIndex = 3
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'TextBoxSID
        '
        Me.TextBoxSID.Location = New System.Drawing.Point(138, 12)
        Me.TextBoxSID.Name = "TextBoxSID"
        Me.TextBoxSID.Size = New System.Drawing.Size(320, 21)
        Me.TextBoxSID.TabIndex = 47
        '
        'TextBoxCon
        '
        Me.TextBoxCon.Location = New System.Drawing.Point(-1, 503)
        Me.TextBoxCon.Name = "TextBoxCon"
        Me.TextBoxCon.Size = New System.Drawing.Size(531, 21)
        Me.TextBoxCon.TabIndex = 54
        '
        'FormSupplierRemote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 520)
        Me.Controls.Add(Me.TextBoxCon)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBoxSID)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FormSupplierRemote"
        Me.Text = "FormSupplierRemote"
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents PayDaysTextBox As TextBox
    Friend WithEvents PrepaidTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxNeedPay As TextBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents CustomerIDLabel1 As Label
    Friend WithEvents AddressTextBox As TextBox
    Friend WithEvents ContactNameTextBox As TextBox
    Friend WithEvents AddressNumberTextBox As TextBox
    Friend WithEvents CityTextBox As TextBox
    Friend WithEvents CompanyNameTextBox As TextBox
    Friend WithEvents FaxTextBox As TextBox
    Friend WithEvents RegionTextBox As TextBox
    Friend WithEvents PhoneTextBox As TextBox
    Friend WithEvents HomePageTextBox As TextBox
    Friend WithEvents PostalCodeTextBox As TextBox
    Friend WithEvents LastPurchaseDateDateTimePicker As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents PictureTextBox As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ConsumerOnOrderTextBox As TextBox
    Friend WithEvents DiscountTextBox As TextBox
    Friend WithEvents RemarkTextBox As TextBox
    Friend WithEvents SuppliersTableAdapter As jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents TextBoxSID As TextBox
    Friend WithEvents TextBoxCon As TextBox
End Class
End Namespace
