Namespace tienda_Sql
Partial Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomerDetails20))
        Dim ContactNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim ConsumerOnOrderLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim LastPurchaseDateLabel As System.Windows.Forms.Label
        Dim PayDaysLabel As System.Windows.Forms.Label
        Dim PrepaidLabel As System.Windows.Forms.Label
        Dim TaxNumberLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim AttachTaxLabel As System.Windows.Forms.Label
        Dim TaxTypeLabel As System.Windows.Forms.Label
        Dim HomePageLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label1Address2 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Me.CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.ContactNameTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.AddressNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PostalCodeTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.LastPurchaseDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PayDaysTextBox = New System.Windows.Forms.TextBox()
        Me.PrepaidTextBox = New System.Windows.Forms.TextBox()
        Me.TaxNumberTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ComboBoxRegionISO = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBoxEmail = New System.Windows.Forms.TextBox()
        Me.TextBoxTaxNumberAtt = New System.Windows.Forms.TextBox()
        Me.TextBoxCountry = New System.Windows.Forms.TextBox()
        Me.TextBoxTaxNo2Address4 = New System.Windows.Forms.TextBox()
        Me.ComboBoxRegion = New System.Windows.Forms.ComboBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ButtonADDAdress = New System.Windows.Forms.Button()
        Me.TextBoxVIP = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBoxCity = New System.Windows.Forms.ComboBox()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LabelDG = New System.Windows.Forms.LinkLabel()
        Me.TextBoxEMP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonADD = New System.Windows.Forms.Button()
        Me.TextBoxADD = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPriceType = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonTestTax = New System.Windows.Forms.Button()
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.AttachTaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.TextBoxNeedPay = New System.Windows.Forms.TextBox()
        Me.HomePageRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.改变图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.从剪贴板获取图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制到剪贴板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.btnStar1 = New System.Windows.Forms.Button()
        Me.btnStar0 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBoxRegionISOcode = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ButtonUseBirthdayGift = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBoxHide = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ListBoxRegionAutoFill = New System.Windows.Forms.ListBox()
        Me.ButtonFjson = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBoxUUID = New System.Windows.Forms.TextBox()
        Me.TextBoxPostalCodeII = New System.Windows.Forms.TextBox()
        Me.TextBoxPhoneII = New System.Windows.Forms.TextBox()
        Me.TextBoxRegionII = New System.Windows.Forms.TextBox()
        Me.TextBoxCityII = New System.Windows.Forms.TextBox()
        Me.TextBoxTaxNumberII = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressII = New System.Windows.Forms.TextBox()
        Me.TextBoxCompanyNameII = New System.Windows.Forms.TextBox()
        Me.LabelTaxType = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.TimerFocus = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.StringTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter()
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.TextBoxAddressFloorRoomII = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressNumberII = New System.Windows.Forms.TextBox()
        Me.TextBoxCountryII = New System.Windows.Forms.TextBox()
        CompanyNameLabel = New System.Windows.Forms.Label()
        ContactNameLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        RegionLabel = New System.Windows.Forms.Label()
        PostalCodeLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        ConsumerOnOrderLabel = New System.Windows.Forms.Label()
        DiscountLabel = New System.Windows.Forms.Label()
        LastPurchaseDateLabel = New System.Windows.Forms.Label()
        PayDaysLabel = New System.Windows.Forms.Label()
        PrepaidLabel = New System.Windows.Forms.Label()
        TaxNumberLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        AttachTaxLabel = New System.Windows.Forms.Label()
        TaxTypeLabel = New System.Windows.Forms.Label()
        HomePageLabel = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label1Address2 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomersBindingNavigator.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDownPriceType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CompanyNameLabel
        '
        resources.ApplyResources(CompanyNameLabel, "CompanyNameLabel")
        CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'ContactNameLabel
        '
        resources.ApplyResources(ContactNameLabel, "ContactNameLabel")
        ContactNameLabel.Name = "ContactNameLabel"
        '
        'AddressLabel
        '
        AddressLabel.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(AddressLabel, "AddressLabel")
        AddressLabel.Name = "AddressLabel"
        '
        'CityLabel
        '
        CityLabel.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.Name = "CityLabel"
        '
        'RegionLabel
        '
        RegionLabel.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(RegionLabel, "RegionLabel")
        RegionLabel.Name = "RegionLabel"
        '
        'PostalCodeLabel
        '
        PostalCodeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(PostalCodeLabel, "PostalCodeLabel")
        PostalCodeLabel.Name = "PostalCodeLabel"
        '
        'PhoneLabel
        '
        resources.ApplyResources(PhoneLabel, "PhoneLabel")
        PhoneLabel.Name = "PhoneLabel"
        '
        'ConsumerOnOrderLabel
        '
        resources.ApplyResources(ConsumerOnOrderLabel, "ConsumerOnOrderLabel")
        ConsumerOnOrderLabel.Name = "ConsumerOnOrderLabel"
        '
        'DiscountLabel
        '
        resources.ApplyResources(DiscountLabel, "DiscountLabel")
        DiscountLabel.Name = "DiscountLabel"
        '
        'LastPurchaseDateLabel
        '
        resources.ApplyResources(LastPurchaseDateLabel, "LastPurchaseDateLabel")
        LastPurchaseDateLabel.Name = "LastPurchaseDateLabel"
        '
        'PayDaysLabel
        '
        resources.ApplyResources(PayDaysLabel, "PayDaysLabel")
        PayDaysLabel.Name = "PayDaysLabel"
        '
        'PrepaidLabel
        '
        resources.ApplyResources(PrepaidLabel, "PrepaidLabel")
        PrepaidLabel.Name = "PrepaidLabel"
        '
        'TaxNumberLabel
        '
        resources.ApplyResources(TaxNumberLabel, "TaxNumberLabel")
        TaxNumberLabel.Name = "TaxNumberLabel"
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'AttachTaxLabel
        '
        resources.ApplyResources(AttachTaxLabel, "AttachTaxLabel")
        AttachTaxLabel.Name = "AttachTaxLabel"
        '
        'TaxTypeLabel
        '
        resources.ApplyResources(TaxTypeLabel, "TaxTypeLabel")
        TaxTypeLabel.Name = "TaxTypeLabel"
        '
        'HomePageLabel
        '
        resources.ApplyResources(HomePageLabel, "HomePageLabel")
        HomePageLabel.Name = "HomePageLabel"
        '
        'RemarkLabel
        '
        resources.ApplyResources(RemarkLabel, "RemarkLabel")
        RemarkLabel.Name = "RemarkLabel"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        AddHandler Label5.Click, AddressOf Me.Label5_Click
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        '
        'Label8
        '
        Label8.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label10
        '
        Label10.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'Label12
        '
        Label12.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label13
        '
        Label13.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        '
        'Label1Address2
        '
        resources.ApplyResources(Label1Address2, "Label1Address2")
        Label1Address2.Name = "Label1Address2"
        '
        'Label16
        '
        Label16.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Label16, "Label16")
        Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Label17, "Label17")
        Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Label18, "Label18")
        Label18.Name = "Label18"
        '
        'FaxLabel
        '
        resources.ApplyResources(FaxLabel, "FaxLabel")
        FaxLabel.Name = "FaxLabel"
        '
        'Label19
        '
        resources.ApplyResources(Label19, "Label19")
        Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Label20, "Label20")
        Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Label21, "Label21")
        Label21.Name = "Label21"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'Label22
        '
        resources.ApplyResources(Label22, "Label22")
        Label22.Name = "Label22"
        '
        'Label25
        '
        resources.ApplyResources(Label25, "Label25")
        Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Label26, "Label26")
        Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Label27, "Label27")
        Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Label28, "Label28")
        Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Label29, "Label29")
        Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Label30, "Label30")
        Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Label31, "Label31")
        Label31.Name = "Label31"
        '
        'CustomersBindingNavigator
        '
        Me.CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomersBindingNavigator.BindingSource = Me.CustomersBindingSource
        Me.CustomersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomersBindingNavigator.DeleteItem = Nothing
        Me.CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CustomersBindingNavigatorSaveItem, Me.btnRefresh})
        resources.ApplyResources(Me.CustomersBindingNavigator, "CustomersBindingNavigator")
        Me.CustomersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CustomersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CustomersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CustomersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CustomersBindingNavigator.Name = "CustomersBindingNavigator"
        Me.CustomersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'CustomersBindingNavigatorSaveItem
        '
        Me.CustomersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CustomersBindingNavigatorSaveItem, "CustomersBindingNavigatorSaveItem")
        Me.CustomersBindingNavigatorSaveItem.Name = "CustomersBindingNavigatorSaveItem"
        '
        'btnRefresh
        '
        Me.btnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.btnRefresh, "btnRefresh")
        Me.btnRefresh.Name = "btnRefresh"
        '
        'CompanyNameTextBox
        '
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        '
        'ContactNameTextBox
        '
        resources.ApplyResources(Me.ContactNameTextBox, "ContactNameTextBox")
        Me.ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactName", True))
        Me.ContactNameTextBox.Name = "ContactNameTextBox"
        '
        'AddressTextBox
        '
        resources.ApplyResources(Me.AddressTextBox, "AddressTextBox")
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address", True))
        Me.AddressTextBox.Name = "AddressTextBox"
        '
        'AddressNumberTextBox
        '
        resources.ApplyResources(Me.AddressNumberTextBox, "AddressNumberTextBox")
        Me.AddressNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        Me.AddressNumberTextBox.Name = "AddressNumberTextBox"
        '
        'PostalCodeTextBox
        '
        resources.ApplyResources(Me.PostalCodeTextBox, "PostalCodeTextBox")
        Me.PostalCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PostalCode", True))
        Me.PostalCodeTextBox.Name = "PostalCodeTextBox"
        '
        'PhoneTextBox
        '
        resources.ApplyResources(Me.PhoneTextBox, "PhoneTextBox")
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.PhoneTextBox.Name = "PhoneTextBox"
        '
        'ConsumerOnOrderTextBox
        '
        resources.ApplyResources(Me.ConsumerOnOrderTextBox, "ConsumerOnOrderTextBox")
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnOrder", True))
        Me.ConsumerOnOrderTextBox.Name = "ConsumerOnOrderTextBox"
        Me.ConsumerOnOrderTextBox.ReadOnly = True
        '
        'DiscountTextBox
        '
        resources.ApplyResources(Me.DiscountTextBox, "DiscountTextBox")
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        Me.DiscountTextBox.Name = "DiscountTextBox"
        '
        'LastPurchaseDateDateTimePicker
        '
        resources.ApplyResources(Me.LastPurchaseDateDateTimePicker, "LastPurchaseDateDateTimePicker")
        Me.LastPurchaseDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "LastPurchaseDate", True))
        Me.LastPurchaseDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LastPurchaseDateDateTimePicker.Name = "LastPurchaseDateDateTimePicker"
        '
        'PayDaysTextBox
        '
        resources.ApplyResources(Me.PayDaysTextBox, "PayDaysTextBox")
        Me.PayDaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PayDays", True))
        Me.PayDaysTextBox.Name = "PayDaysTextBox"
        '
        'PrepaidTextBox
        '
        resources.ApplyResources(Me.PrepaidTextBox, "PrepaidTextBox")
        Me.PrepaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Prepaid", True))
        Me.PrepaidTextBox.Name = "PrepaidTextBox"
        Me.PrepaidTextBox.ReadOnly = True
        '
        'TaxNumberTextBox
        '
        resources.ApplyResources(Me.TaxNumberTextBox, "TaxNumberTextBox")
        Me.TaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumber", True))
        Me.TaxNumberTextBox.Name = "TaxNumberTextBox"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBoxRegionISO)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBoxEmail)
        Me.TabPage1.Controls.Add(Me.TextBoxTaxNumberAtt)
        Me.TabPage1.Controls.Add(Me.TextBoxCountry)
        Me.TabPage1.Controls.Add(Me.TextBoxTaxNo2Address4)
        Me.TabPage1.Controls.Add(Me.ComboBoxRegion)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.ButtonADDAdress)
        Me.TabPage1.Controls.Add(Me.TextBoxVIP)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.ComboBoxCity)
        Me.TabPage1.Controls.Add(RemarkLabel)
        Me.TabPage1.Controls.Add(Me.RemarkTextBox)
        Me.TabPage1.Controls.Add(CustomerIDLabel)
        Me.TabPage1.Controls.Add(Me.CustomerIDLabel1)
        Me.TabPage1.Controls.Add(AddressLabel)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(Me.ContactNameTextBox)
        Me.TabPage1.Controls.Add(Me.AddressNumberTextBox)
        Me.TabPage1.Controls.Add(ContactNameLabel)
        Me.TabPage1.Controls.Add(CityLabel)
        Me.TabPage1.Controls.Add(CompanyNameLabel)
        Me.TabPage1.Controls.Add(Me.CompanyNameTextBox)
        Me.TabPage1.Controls.Add(RegionLabel)
        Me.TabPage1.Controls.Add(PostalCodeLabel)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.PostalCodeTextBox)
        Me.TabPage1.Controls.Add(TaxNumberLabel)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(Me.TaxNumberTextBox)
        Me.TabPage1.Controls.Add(Label14)
        Me.TabPage1.Controls.Add(Label15)
        Me.TabPage1.Controls.Add(Label1Address2)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Label18)
        Me.TabPage1.Controls.Add(Label19)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBoxRegionISO
        '
        resources.ApplyResources(Me.ComboBoxRegionISO, "ComboBoxRegionISO")
        Me.ComboBoxRegionISO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxRegionISO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxRegionISO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "field1", True))
        Me.ComboBoxRegionISO.FormattingEnabled = True
        Me.ComboBoxRegionISO.Items.AddRange(New Object() {resources.GetString("ComboBoxRegionISO.Items"), resources.GetString("ComboBoxRegionISO.Items1"), resources.GetString("ComboBoxRegionISO.Items2"), resources.GetString("ComboBoxRegionISO.Items3"), resources.GetString("ComboBoxRegionISO.Items4"), resources.GetString("ComboBoxRegionISO.Items5"), resources.GetString("ComboBoxRegionISO.Items6"), resources.GetString("ComboBoxRegionISO.Items7"), resources.GetString("ComboBoxRegionISO.Items8"), resources.GetString("ComboBoxRegionISO.Items9"), resources.GetString("ComboBoxRegionISO.Items10"), resources.GetString("ComboBoxRegionISO.Items11"), resources.GetString("ComboBoxRegionISO.Items12"), resources.GetString("ComboBoxRegionISO.Items13"), resources.GetString("ComboBoxRegionISO.Items14"), resources.GetString("ComboBoxRegionISO.Items15"), resources.GetString("ComboBoxRegionISO.Items16"), resources.GetString("ComboBoxRegionISO.Items17"), resources.GetString("ComboBoxRegionISO.Items18"), resources.GetString("ComboBoxRegionISO.Items19"), resources.GetString("ComboBoxRegionISO.Items20"), resources.GetString("ComboBoxRegionISO.Items21"), resources.GetString("ComboBoxRegionISO.Items22"), resources.GetString("ComboBoxRegionISO.Items23"), resources.GetString("ComboBoxRegionISO.Items24"), resources.GetString("ComboBoxRegionISO.Items25"), resources.GetString("ComboBoxRegionISO.Items26"), resources.GetString("ComboBoxRegionISO.Items27"), resources.GetString("ComboBoxRegionISO.Items28"), resources.GetString("ComboBoxRegionISO.Items29"), resources.GetString("ComboBoxRegionISO.Items30"), resources.GetString("ComboBoxRegionISO.Items31"), resources.GetString("ComboBoxRegionISO.Items32"), resources.GetString("ComboBoxRegionISO.Items33"), resources.GetString("ComboBoxRegionISO.Items34"), resources.GetString("ComboBoxRegionISO.Items35"), resources.GetString("ComboBoxRegionISO.Items36"), resources.GetString("ComboBoxRegionISO.Items37"), resources.GetString("ComboBoxRegionISO.Items38"), resources.GetString("ComboBoxRegionISO.Items39"), resources.GetString("ComboBoxRegionISO.Items40"), resources.GetString("ComboBoxRegionISO.Items41"), resources.GetString("ComboBoxRegionISO.Items42"), resources.GetString("ComboBoxRegionISO.Items43"), resources.GetString("ComboBoxRegionISO.Items44"), resources.GetString("ComboBoxRegionISO.Items45"), resources.GetString("ComboBoxRegionISO.Items46"), resources.GetString("ComboBoxRegionISO.Items47"), resources.GetString("ComboBoxRegionISO.Items48"), resources.GetString("ComboBoxRegionISO.Items49"), resources.GetString("ComboBoxRegionISO.Items50"), resources.GetString("ComboBoxRegionISO.Items51")})
        Me.ComboBoxRegionISO.Name = "ComboBoxRegionISO"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Name = "Label23"
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "emailAtt", True))
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBoxEmail
        '
        resources.ApplyResources(Me.TextBoxEmail, "TextBoxEmail")
        Me.TextBoxEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "email", True))
        Me.TextBoxEmail.Name = "TextBoxEmail"
        '
        'TextBoxTaxNumberAtt
        '
        resources.ApplyResources(Me.TextBoxTaxNumberAtt, "TextBoxTaxNumberAtt")
        Me.TextBoxTaxNumberAtt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumberAtt", True))
        Me.TextBoxTaxNumberAtt.Name = "TextBoxTaxNumberAtt"
        '
        'TextBoxCountry
        '
        resources.ApplyResources(Me.TextBoxCountry, "TextBoxCountry")
        Me.TextBoxCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Country", True))
        Me.TextBoxCountry.Name = "TextBoxCountry"
        '
        'TextBoxTaxNo2Address4
        '
        resources.ApplyResources(Me.TextBoxTaxNo2Address4, "TextBoxTaxNo2Address4")
        Me.TextBoxTaxNo2Address4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumber2", True))
        Me.TextBoxTaxNo2Address4.Name = "TextBoxTaxNo2Address4"
        '
        'ComboBoxRegion
        '
        resources.ApplyResources(Me.ComboBoxRegion, "ComboBoxRegion")
        Me.ComboBoxRegion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxRegion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxRegion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Region", True))
        Me.ComboBoxRegion.FormattingEnabled = True
        Me.ComboBoxRegion.Items.AddRange(New Object() {resources.GetString("ComboBoxRegion.Items"), resources.GetString("ComboBoxRegion.Items1"), resources.GetString("ComboBoxRegion.Items2"), resources.GetString("ComboBoxRegion.Items3"), resources.GetString("ComboBoxRegion.Items4"), resources.GetString("ComboBoxRegion.Items5"), resources.GetString("ComboBoxRegion.Items6"), resources.GetString("ComboBoxRegion.Items7"), resources.GetString("ComboBoxRegion.Items8"), resources.GetString("ComboBoxRegion.Items9"), resources.GetString("ComboBoxRegion.Items10"), resources.GetString("ComboBoxRegion.Items11"), resources.GetString("ComboBoxRegion.Items12"), resources.GetString("ComboBoxRegion.Items13"), resources.GetString("ComboBoxRegion.Items14"), resources.GetString("ComboBoxRegion.Items15"), resources.GetString("ComboBoxRegion.Items16"), resources.GetString("ComboBoxRegion.Items17"), resources.GetString("ComboBoxRegion.Items18"), resources.GetString("ComboBoxRegion.Items19"), resources.GetString("ComboBoxRegion.Items20"), resources.GetString("ComboBoxRegion.Items21"), resources.GetString("ComboBoxRegion.Items22"), resources.GetString("ComboBoxRegion.Items23"), resources.GetString("ComboBoxRegion.Items24"), resources.GetString("ComboBoxRegion.Items25"), resources.GetString("ComboBoxRegion.Items26"), resources.GetString("ComboBoxRegion.Items27"), resources.GetString("ComboBoxRegion.Items28"), resources.GetString("ComboBoxRegion.Items29"), resources.GetString("ComboBoxRegion.Items30"), resources.GetString("ComboBoxRegion.Items31"), resources.GetString("ComboBoxRegion.Items32"), resources.GetString("ComboBoxRegion.Items33"), resources.GetString("ComboBoxRegion.Items34"), resources.GetString("ComboBoxRegion.Items35"), resources.GetString("ComboBoxRegion.Items36"), resources.GetString("ComboBoxRegion.Items37"), resources.GetString("ComboBoxRegion.Items38"), resources.GetString("ComboBoxRegion.Items39"), resources.GetString("ComboBoxRegion.Items40"), resources.GetString("ComboBoxRegion.Items41"), resources.GetString("ComboBoxRegion.Items42"), resources.GetString("ComboBoxRegion.Items43"), resources.GetString("ComboBoxRegion.Items44"), resources.GetString("ComboBoxRegion.Items45"), resources.GetString("ComboBoxRegion.Items46"), resources.GetString("ComboBoxRegion.Items47"), resources.GetString("ComboBoxRegion.Items48"), resources.GetString("ComboBoxRegion.Items49"), resources.GetString("ComboBoxRegion.Items50"), resources.GetString("ComboBoxRegion.Items51")})
        Me.ComboBoxRegion.Name = "ComboBoxRegion"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'ButtonADDAdress
        '
        resources.ApplyResources(Me.ButtonADDAdress, "ButtonADDAdress")
        Me.ButtonADDAdress.Name = "ButtonADDAdress"
        Me.ButtonADDAdress.UseVisualStyleBackColor = True
        '
        'TextBoxVIP
        '
        resources.ApplyResources(Me.TextBoxVIP, "TextBoxVIP")
        Me.TextBoxVIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVIP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "VIPID", True))
        Me.TextBoxVIP.Name = "TextBoxVIP"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBoxCity
        '
        resources.ApplyResources(Me.ComboBoxCity, "ComboBoxCity")
        Me.ComboBoxCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "City", True))
        Me.ComboBoxCity.FormattingEnabled = True
        Me.ComboBoxCity.Name = "ComboBoxCity"
        '
        'RemarkTextBox
        '
        resources.ApplyResources(Me.RemarkTextBox, "RemarkTextBox")
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Remark", True))
        Me.RemarkTextBox.Name = "RemarkTextBox"
        '
        'CustomerIDLabel1
        '
        resources.ApplyResources(Me.CustomerIDLabel1, "CustomerIDLabel1")
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.LabelDG)
        Me.TabPage2.Controls.Add(Me.TextBoxEMP)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.ButtonADD)
        Me.TabPage2.Controls.Add(Me.TextBoxADD)
        Me.TabPage2.Controls.Add(Label6)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.NumericUpDownPriceType)
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(HomePageLabel)
        Me.TabPage2.Controls.Add(Me.ButtonTestTax)
        Me.TabPage2.Controls.Add(TaxTypeLabel)
        Me.TabPage2.Controls.Add(Me.TaxTypeComboBox)
        Me.TabPage2.Controls.Add(AttachTaxLabel)
        Me.TabPage2.Controls.Add(Me.AttachTaxCheckBox)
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
        Me.TabPage2.Controls.Add(LastPurchaseDateLabel)
        Me.TabPage2.Controls.Add(Me.HomePageRichTextBox)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LabelDG
        '
        resources.ApplyResources(Me.LabelDG, "LabelDG")
        Me.LabelDG.Name = "LabelDG"
        Me.LabelDG.TabStop = True
        '
        'TextBoxEMP
        '
        resources.ApplyResources(Me.TextBoxEMP, "TextBoxEMP")
        Me.TextBoxEMP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "EmployeeID", True))
        Me.TextBoxEMP.Name = "TextBoxEMP"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonADD
        '
        resources.ApplyResources(Me.ButtonADD, "ButtonADD")
        Me.ButtonADD.BackgroundImage = My.Resources.Resources.action_add_small
        Me.ButtonADD.Name = "ButtonADD"
        Me.ButtonADD.UseVisualStyleBackColor = True
        '
        'TextBoxADD
        '
        resources.ApplyResources(Me.TextBoxADD, "TextBoxADD")
        Me.TextBoxADD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnPurchase", True))
        Me.TextBoxADD.Name = "TextBoxADD"
        Me.TextBoxADD.ReadOnly = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'NumericUpDownPriceType
        '
        resources.ApplyResources(Me.NumericUpDownPriceType, "NumericUpDownPriceType")
        Me.NumericUpDownPriceType.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "PriceType", True))
        Me.NumericUpDownPriceType.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownPriceType.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownPriceType.Name = "NumericUpDownPriceType"
        Me.NumericUpDownPriceType.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = My.Resources.Resources.action_Lock2
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonTestTax
        '
        resources.ApplyResources(Me.ButtonTestTax, "ButtonTestTax")
        Me.ButtonTestTax.Name = "ButtonTestTax"
        Me.ButtonTestTax.UseVisualStyleBackColor = True
        '
        'TaxTypeComboBox
        '
        resources.ApplyResources(Me.TaxTypeComboBox, "TaxTypeComboBox")
        Me.TaxTypeComboBox.DisplayMember = "TaxType"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Items.AddRange(New Object() {resources.GetString("TaxTypeComboBox.Items"), resources.GetString("TaxTypeComboBox.Items1"), resources.GetString("TaxTypeComboBox.Items2"), resources.GetString("TaxTypeComboBox.Items3"), resources.GetString("TaxTypeComboBox.Items4"), resources.GetString("TaxTypeComboBox.Items5")})
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'AttachTaxCheckBox
        '
        Me.AttachTaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CustomersBindingSource, "AttachTax", True))
        resources.ApplyResources(Me.AttachTaxCheckBox, "AttachTaxCheckBox")
        Me.AttachTaxCheckBox.Name = "AttachTaxCheckBox"
        '
        'TextBoxNeedPay
        '
        resources.ApplyResources(Me.TextBoxNeedPay, "TextBoxNeedPay")
        Me.TextBoxNeedPay.Name = "TextBoxNeedPay"
        Me.TextBoxNeedPay.ReadOnly = True
        '
        'HomePageRichTextBox
        '
        resources.ApplyResources(Me.HomePageRichTextBox, "HomePageRichTextBox")
        Me.HomePageRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "HomePage", True))
        Me.HomePageRichTextBox.Name = "HomePageRichTextBox"
        '
        'TabPage3
        '
        Me.TabPage3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.PicturePictureBox)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.改变图片ToolStripMenuItem, Me.从剪贴板获取图片ToolStripMenuItem, Me.ToolStripSeparator1, Me.复制到剪贴板ToolStripMenuItem, Me.图片另存为ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '改变图片ToolStripMenuItem
        '
        Me.改变图片ToolStripMenuItem.Name = "改变图片ToolStripMenuItem"
        resources.ApplyResources(Me.改变图片ToolStripMenuItem, "改变图片ToolStripMenuItem")
        '
        '从剪贴板获取图片ToolStripMenuItem
        '
        Me.从剪贴板获取图片ToolStripMenuItem.Name = "从剪贴板获取图片ToolStripMenuItem"
        resources.ApplyResources(Me.从剪贴板获取图片ToolStripMenuItem, "从剪贴板获取图片ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '复制到剪贴板ToolStripMenuItem
        '
        Me.复制到剪贴板ToolStripMenuItem.Name = "复制到剪贴板ToolStripMenuItem"
        resources.ApplyResources(Me.复制到剪贴板ToolStripMenuItem, "复制到剪贴板ToolStripMenuItem")
        '
        '图片另存为ToolStripMenuItem
        '
        Me.图片另存为ToolStripMenuItem.Name = "图片另存为ToolStripMenuItem"
        resources.ApplyResources(Me.图片另存为ToolStripMenuItem, "图片另存为ToolStripMenuItem")
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CustomersBindingSource, "Picture", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox8)
        Me.TabPage4.Controls.Add(Me.btnStar1)
        Me.TabPage4.Controls.Add(Me.btnStar0)
        Me.TabPage4.Controls.Add(Label3)
        Me.TabPage4.Controls.Add(Me.TextBox9)
        Me.TabPage4.Controls.Add(Label21)
        Me.TabPage4.Controls.Add(Me.TextBoxRegionISOcode)
        Me.TabPage4.Controls.Add(Label20)
        Me.TabPage4.Controls.Add(Me.FaxTextBox)
        Me.TabPage4.Controls.Add(FaxLabel)
        Me.TabPage4.Controls.Add(Me.DateTimePicker3)
        Me.TabPage4.Controls.Add(Label17)
        Me.TabPage4.Controls.Add(Label16)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.ButtonUseBirthdayGift)
        Me.TabPage4.Controls.Add(Label13)
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.DateTimePicker2)
        Me.TabPage4.Controls.Add(Me.DateTimePicker1)
        Me.TabPage4.Controls.Add(Label12)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Controls.Add(Label10)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Label11)
        Me.TabPage4.Controls.Add(Label8)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Label9)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "field3", True))
        Me.TextBox8.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox8.Name = "TextBox8"
        '
        'btnStar1
        '
        Me.btnStar1.ForeColor = System.Drawing.Color.OrangeRed
        resources.ApplyResources(Me.btnStar1, "btnStar1")
        Me.btnStar1.Name = "btnStar1"
        Me.btnStar1.UseVisualStyleBackColor = True
        '
        'btnStar0
        '
        Me.btnStar0.ForeColor = System.Drawing.Color.OrangeRed
        resources.ApplyResources(Me.btnStar0, "btnStar0")
        Me.btnStar0.Name = "btnStar0"
        Me.btnStar0.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "field2", True))
        Me.TextBox9.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBoxRegionISOcode
        '
        resources.ApplyResources(Me.TextBoxRegionISOcode, "TextBoxRegionISOcode")
        Me.TextBoxRegionISOcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "field1", True))
        Me.TextBoxRegionISOcode.Name = "TextBoxRegionISOcode"
        '
        'FaxTextBox
        '
        resources.ApplyResources(Me.FaxTextBox, "FaxTextBox")
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        Me.FaxTextBox.Name = "FaxTextBox"
        '
        'DateTimePicker3
        '
        resources.ApplyResources(Me.DateTimePicker3, "DateTimePicker3")
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "VipExpDate", True))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Name = "DateTimePicker3"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "emailAtt", True))
        Me.TextBox5.Name = "TextBox5"
        '
        'ButtonUseBirthdayGift
        '
        resources.ApplyResources(Me.ButtonUseBirthdayGift, "ButtonUseBirthdayGift")
        Me.ButtonUseBirthdayGift.Name = "ButtonUseBirthdayGift"
        Me.ButtonUseBirthdayGift.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "email", True))
        Me.TextBox3.Name = "TextBox3"
        '
        'DateTimePicker2
        '
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "UseBirthdayGift", True))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "Birthday", True))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address3", True))
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address2", True))
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address4", True))
        Me.TextBox2.Name = "TextBox2"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBoxHide)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.ListBoxRegionAutoFill)
        Me.TabPage5.Controls.Add(Me.ButtonFjson)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBoxHide
        '
        Me.CheckBoxHide.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CustomersBindingSource, "hide", True))
        resources.ApplyResources(Me.CheckBoxHide, "CheckBoxHide")
        Me.CheckBoxHide.Name = "CheckBoxHide"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ListBoxRegionAutoFill
        '
        Me.ListBoxRegionAutoFill.FormattingEnabled = True
        resources.ApplyResources(Me.ListBoxRegionAutoFill, "ListBoxRegionAutoFill")
        Me.ListBoxRegionAutoFill.Items.AddRange(New Object() {resources.GetString("ListBoxRegionAutoFill.Items"), resources.GetString("ListBoxRegionAutoFill.Items1"), resources.GetString("ListBoxRegionAutoFill.Items2"), resources.GetString("ListBoxRegionAutoFill.Items3")})
        Me.ListBoxRegionAutoFill.Name = "ListBoxRegionAutoFill"
        '
        'ButtonFjson
        '
        resources.ApplyResources(Me.ButtonFjson, "ButtonFjson")
        Me.ButtonFjson.Name = "ButtonFjson"
        Me.ButtonFjson.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBoxCountryII)
        Me.TabPage6.Controls.Add(Label34)
        Me.TabPage6.Controls.Add(Me.TextBoxAddressFloorRoomII)
        Me.TabPage6.Controls.Add(Me.TextBoxAddressNumberII)
        Me.TabPage6.Controls.Add(Label32)
        Me.TabPage6.Controls.Add(Label33)
        Me.TabPage6.Controls.Add(Me.TextBoxUUID)
        Me.TabPage6.Controls.Add(Label31)
        Me.TabPage6.Controls.Add(Me.TextBoxPostalCodeII)
        Me.TabPage6.Controls.Add(Me.TextBoxPhoneII)
        Me.TabPage6.Controls.Add(Me.TextBoxRegionII)
        Me.TabPage6.Controls.Add(Me.TextBoxCityII)
        Me.TabPage6.Controls.Add(Me.TextBoxTaxNumberII)
        Me.TabPage6.Controls.Add(Me.TextBoxAddressII)
        Me.TabPage6.Controls.Add(Label22)
        Me.TabPage6.Controls.Add(Label25)
        Me.TabPage6.Controls.Add(Label26)
        Me.TabPage6.Controls.Add(Me.TextBoxCompanyNameII)
        Me.TabPage6.Controls.Add(Label27)
        Me.TabPage6.Controls.Add(Label28)
        Me.TabPage6.Controls.Add(Label29)
        Me.TabPage6.Controls.Add(Label30)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBoxUUID
        '
        resources.ApplyResources(Me.TextBoxUUID, "TextBoxUUID")
        Me.TextBoxUUID.Name = "TextBoxUUID"
        Me.TextBoxUUID.ReadOnly = True
        '
        'TextBoxPostalCodeII
        '
        resources.ApplyResources(Me.TextBoxPostalCodeII, "TextBoxPostalCodeII")
        Me.TextBoxPostalCodeII.Name = "TextBoxPostalCodeII"
        '
        'TextBoxPhoneII
        '
        resources.ApplyResources(Me.TextBoxPhoneII, "TextBoxPhoneII")
        Me.TextBoxPhoneII.Name = "TextBoxPhoneII"
        '
        'TextBoxRegionII
        '
        resources.ApplyResources(Me.TextBoxRegionII, "TextBoxRegionII")
        Me.TextBoxRegionII.Name = "TextBoxRegionII"
        '
        'TextBoxCityII
        '
        resources.ApplyResources(Me.TextBoxCityII, "TextBoxCityII")
        Me.TextBoxCityII.Name = "TextBoxCityII"
        '
        'TextBoxTaxNumberII
        '
        resources.ApplyResources(Me.TextBoxTaxNumberII, "TextBoxTaxNumberII")
        Me.TextBoxTaxNumberII.Name = "TextBoxTaxNumberII"
        '
        'TextBoxAddressII
        '
        resources.ApplyResources(Me.TextBoxAddressII, "TextBoxAddressII")
        Me.TextBoxAddressII.Name = "TextBoxAddressII"
        '
        'TextBoxCompanyNameII
        '
        resources.ApplyResources(Me.TextBoxCompanyNameII, "TextBoxCompanyNameII")
        Me.TextBoxCompanyNameII.Name = "TextBoxCompanyNameII"
        '
        'LabelTaxType
        '
        resources.ApplyResources(Me.LabelTaxType, "LabelTaxType")
        Me.LabelTaxType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxType", True))
        Me.LabelTaxType.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabelTaxType.Name = "LabelTaxType"
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'OpenFileDialogIMG
        '
        resources.ApplyResources(Me.OpenFileDialogIMG, "OpenFileDialogIMG")
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'TextBoxAddressFloorRoomII
        '
        resources.ApplyResources(Me.TextBoxAddressFloorRoomII, "TextBoxAddressFloorRoomII")
        Me.TextBoxAddressFloorRoomII.Name = "TextBoxAddressFloorRoomII"
        '
        'TextBoxAddressNumberII
        '
        resources.ApplyResources(Me.TextBoxAddressNumberII, "TextBoxAddressNumberII")
        Me.TextBoxAddressNumberII.Name = "TextBoxAddressNumberII"
        '
        'Label32
        '
        resources.ApplyResources(Label32, "Label32")
        Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Label33, "Label33")
        Label33.Name = "Label33"
        '
        'TextBoxCountryII
        '
        resources.ApplyResources(Me.TextBoxCountryII, "TextBoxCountryII")
        Me.TextBoxCountryII.Name = "TextBoxCountryII"
        '
        'Label34
        '
        resources.ApplyResources(Label34, "Label34")
        Label34.Name = "Label34"
        '
        'FormCustomerDetails20
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.CustomersBindingNavigator)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.LabelTaxType)
        Me.KeyPreview = True
        Me.Name = "FormCustomerDetails20"
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomersBindingNavigator.ResumeLayout(False)
        Me.CustomersBindingNavigator.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDownPriceType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
