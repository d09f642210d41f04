Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormClienteInfo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label16 As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim AddressNumberLabel As System.Windows.Forms.Label
        Dim ContactNameLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim TaxNumberLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.TextBoxVIP = New System.Windows.Forms.TextBox()
        Me.TextBoxCity = New System.Windows.Forms.ComboBox()
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label()
        Me.TextBoxAddress = New System.Windows.Forms.TextBox()
        Me.TextBoxContactName = New System.Windows.Forms.TextBox()
        Me.TextBoxAddressNumber = New System.Windows.Forms.TextBox()
        Me.TextBoxCompanyName = New System.Windows.Forms.TextBox()
        Me.TextBoxRegion = New System.Windows.Forms.TextBox()
        Me.TextBoxPhone = New System.Windows.Forms.TextBox()
        Me.TextBoxPostalCode = New System.Windows.Forms.TextBox()
        Me.TextBoxCIF = New System.Windows.Forms.TextBox()
        Me.TextBoxFax = New System.Windows.Forms.TextBox()
        Me.TextBoxDiscount = New System.Windows.Forms.TextBox()
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Label16 = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        AddressNumberLabel = New System.Windows.Forms.Label()
        ContactNameLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        CompanyNameLabel = New System.Windows.Forms.Label()
        RegionLabel = New System.Windows.Forms.Label()
        PostalCodeLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        TaxNumberLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        DiscountLabel = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label16.Location = New System.Drawing.Point(217, 28)
        Label16.Name = "Label5"
        Label16.Size = New System.Drawing.Size(53, 12)
        Label16.TabIndex = 68
        Label16.Text = "VIP编号:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CustomerIDLabel.Location = New System.Drawing.Point(28, 27)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(59, 12)
        CustomerIDLabel.TabIndex = 66
        CustomerIDLabel.Text = "客户编号:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.ForeColor = System.Drawing.Color.MidnightBlue
        AddressLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressLabel.Location = New System.Drawing.Point(52, 123)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(35, 12)
        AddressLabel.TabIndex = 57
        AddressLabel.Text = "地址:"
        '
        'AddressNumberLabel
        '
        AddressNumberLabel.AutoSize = True
        AddressNumberLabel.ForeColor = System.Drawing.Color.MidnightBlue
        AddressNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressNumberLabel.Location = New System.Drawing.Point(28, 147)
        AddressNumberLabel.Name = "AddressNumberLabel"
        AddressNumberLabel.Size = New System.Drawing.Size(59, 12)
        AddressNumberLabel.TabIndex = 60
        AddressNumberLabel.Text = "街道号码:"
        '
        'ContactNameLabel
        '
        ContactNameLabel.AutoSize = True
        ContactNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ContactNameLabel.Location = New System.Drawing.Point(40, 99)
        ContactNameLabel.Name = "ContactNameLabel"
        ContactNameLabel.Size = New System.Drawing.Size(47, 12)
        ContactNameLabel.TabIndex = 55
        ContactNameLabel.Text = "联系人:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.ForeColor = System.Drawing.Color.MidnightBlue
        CityLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CityLabel.Location = New System.Drawing.Point(52, 171)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(35, 12)
        CityLabel.TabIndex = 61
        CityLabel.Text = "城市:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CompanyNameLabel.Location = New System.Drawing.Point(28, 51)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(59, 12)
        CompanyNameLabel.TabIndex = 52
        CompanyNameLabel.Text = "公司名称:"
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.ForeColor = System.Drawing.Color.MidnightBlue
        RegionLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RegionLabel.Location = New System.Drawing.Point(52, 195)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(35, 12)
        RegionLabel.TabIndex = 62
        RegionLabel.Text = "地区:"
        '
        'PostalCodeLabel
        '
        PostalCodeLabel.AutoSize = True
        PostalCodeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        PostalCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PostalCodeLabel.Location = New System.Drawing.Point(52, 219)
        PostalCodeLabel.Name = "PostalCodeLabel"
        PostalCodeLabel.Size = New System.Drawing.Size(35, 12)
        PostalCodeLabel.TabIndex = 63
        PostalCodeLabel.Text = "邮编:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PhoneLabel.Location = New System.Drawing.Point(52, 75)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(35, 12)
        PhoneLabel.TabIndex = 64
        PhoneLabel.Text = "电话:"
        '
        'TaxNumberLabel
        '
        TaxNumberLabel.AutoSize = True
        TaxNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TaxNumberLabel.Location = New System.Drawing.Point(52, 243)
        TaxNumberLabel.Name = "TaxNumberLabel"
        TaxNumberLabel.Size = New System.Drawing.Size(35, 12)
        TaxNumberLabel.TabIndex = 65
        TaxNumberLabel.Text = "税号:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        FaxLabel.Location = New System.Drawing.Point(58, 270)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(29, 12)
        FaxLabel.TabIndex = 71
        FaxLabel.Text = "Fax:"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        DiscountLabel.Location = New System.Drawing.Point(29, 300)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(59, 12)
        DiscountLabel.TabIndex = 73
        DiscountLabel.Text = "默认折扣:"
        '
        'RemarkLabel
        '
        RemarkLabel.AutoSize = True
        RemarkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RemarkLabel.Location = New System.Drawing.Point(52, 324)
        RemarkLabel.Name = "RemarkLabel"
        RemarkLabel.Size = New System.Drawing.Size(35, 12)
        RemarkLabel.TabIndex = 75
        RemarkLabel.Text = "备注:"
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
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TextBoxVIP
        '
        Me.TextBoxVIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVIP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "VIPID", True))
        Me.TextBoxVIP.Location = New System.Drawing.Point(276, 24)
        Me.TextBoxVIP.Name = "TextBoxVIP"
        Me.TextBoxVIP.ReadOnly = True
        Me.TextBoxVIP.Size = New System.Drawing.Size(117, 21)
        Me.TextBoxVIP.TabIndex = 69
        '
        'TextBoxCity
        '
        Me.TextBoxCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TextBoxCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "City", True))
        Me.TextBoxCity.FormattingEnabled = True
        Me.TextBoxCity.Items.AddRange(New Object() {"ALBACETE", "ALICANTE", "ALMERIA", "ASTURIAS", "AVILA", "BADAJOZ", "BARCELONA", "BURGOS", "CACERES", "CADIZ", "CASTELLON", "CIUDAD REAL", "CORDOBA", "CORUÑA (LA)", "CUENCA", "GRANADA", "GUADALAJARA", "HUELVA", "JAEN", "LEON", "LUGO", "LA CORUÑA", "MADRID", "MALAGA", "MURCIA", "ORENSE", "PALENCIA", "PONTEVEDRA", "SALAMANCA", "SEGOVIA", "SEVILLA", "TERUEL", "TOLEDO", "VALENCIA", "VALLADOLID", "ZAMORA", "ZARAGOZA"})
        Me.TextBoxCity.Location = New System.Drawing.Point(100, 170)
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Size = New System.Drawing.Size(352, 20)
        Me.TextBoxCity.TabIndex = 54
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerIDLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(100, 26)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(112, 19)
        Me.CustomerIDLabel1.TabIndex = 67
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address", True))
        Me.TextBoxAddress.Location = New System.Drawing.Point(100, 122)
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.ReadOnly = True
        Me.TextBoxAddress.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxAddress.TabIndex = 51
        '
        'TextBoxContactName
        '
        Me.TextBoxContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactName", True))
        Me.TextBoxContactName.Location = New System.Drawing.Point(100, 98)
        Me.TextBoxContactName.Name = "TextBoxContactName"
        Me.TextBoxContactName.ReadOnly = True
        Me.TextBoxContactName.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxContactName.TabIndex = 50
        '
        'TextBoxAddressNumber
        '
        Me.TextBoxAddressNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        Me.TextBoxAddressNumber.Location = New System.Drawing.Point(100, 146)
        Me.TextBoxAddressNumber.Name = "TextBoxAddressNumber"
        Me.TextBoxAddressNumber.ReadOnly = True
        Me.TextBoxAddressNumber.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxAddressNumber.TabIndex = 53
        '
        'TextBoxCompanyName
        '
        Me.TextBoxCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.TextBoxCompanyName.Location = New System.Drawing.Point(100, 50)
        Me.TextBoxCompanyName.Name = "TextBoxCompanyName"
        Me.TextBoxCompanyName.ReadOnly = True
        Me.TextBoxCompanyName.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxCompanyName.TabIndex = 48
        '
        'TextBoxRegion
        '
        Me.TextBoxRegion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Region", True))
        Me.TextBoxRegion.Location = New System.Drawing.Point(100, 194)
        Me.TextBoxRegion.Name = "TextBoxRegion"
        Me.TextBoxRegion.ReadOnly = True
        Me.TextBoxRegion.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxRegion.TabIndex = 56
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.TextBoxPhone.Location = New System.Drawing.Point(100, 74)
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.ReadOnly = True
        Me.TextBoxPhone.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxPhone.TabIndex = 49
        '
        'TextBoxPostalCode
        '
        Me.TextBoxPostalCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PostalCode", True))
        Me.TextBoxPostalCode.Location = New System.Drawing.Point(100, 218)
        Me.TextBoxPostalCode.Name = "TextBoxPostalCode"
        Me.TextBoxPostalCode.ReadOnly = True
        Me.TextBoxPostalCode.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxPostalCode.TabIndex = 58
        '
        'TextBoxCIF
        '
        Me.TextBoxCIF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumber", True))
        Me.TextBoxCIF.Location = New System.Drawing.Point(100, 242)
        Me.TextBoxCIF.Name = "TextBoxCIF"
        Me.TextBoxCIF.ReadOnly = True
        Me.TextBoxCIF.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxCIF.TabIndex = 59
        '
        'TextBoxFax
        '
        Me.TextBoxFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        Me.TextBoxFax.Location = New System.Drawing.Point(100, 269)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.ReadOnly = True
        Me.TextBoxFax.Size = New System.Drawing.Size(352, 21)
        Me.TextBoxFax.TabIndex = 70
        '
        'TextBoxDiscount
        '
        Me.TextBoxDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        Me.TextBoxDiscount.Location = New System.Drawing.Point(100, 296)
        Me.TextBoxDiscount.Name = "TextBoxDiscount"
        Me.TextBoxDiscount.ReadOnly = True
        Me.TextBoxDiscount.Size = New System.Drawing.Size(114, 21)
        Me.TextBoxDiscount.TabIndex = 72
        '
        'TextBoxRemark
        '
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Remark", True))
        Me.TextBoxRemark.Location = New System.Drawing.Point(100, 323)
        Me.TextBoxRemark.Multiline = True
        Me.TextBoxRemark.Name = "TextBoxRemark"
        Me.TextBoxRemark.ReadOnly = True
        Me.TextBoxRemark.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRemark.Size = New System.Drawing.Size(352, 107)
        Me.TextBoxRemark.TabIndex = 74
        '
        'FormClienteInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 536)
        Me.Controls.Add(RemarkLabel)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(DiscountLabel)
        Me.Controls.Add(Me.TextBoxDiscount)
        Me.Controls.Add(Me.TextBoxFax)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.TextBoxVIP)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Me.TextBoxCity)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.TextBoxAddress)
        Me.Controls.Add(AddressNumberLabel)
        Me.Controls.Add(Me.TextBoxContactName)
        Me.Controls.Add(Me.TextBoxAddressNumber)
        Me.Controls.Add(ContactNameLabel)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(CompanyNameLabel)
        Me.Controls.Add(Me.TextBoxCompanyName)
        Me.Controls.Add(RegionLabel)
        Me.Controls.Add(Me.TextBoxRegion)
        Me.Controls.Add(PostalCodeLabel)
        Me.Controls.Add(Me.TextBoxPhone)
        Me.Controls.Add(Me.TextBoxPostalCode)
        Me.Controls.Add(TaxNumberLabel)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.TextBoxCIF)
        Me.Name = "FormClienteInfo"
        Me.ShowInTaskbar = False
        Me.Text = "FormClienteInfo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents TextBoxVIP As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCity As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxContactName As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAddressNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRegion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPhone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCIF As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDiscount As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRemark As System.Windows.Forms.TextBox
End Class
End Namespace
