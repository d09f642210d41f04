Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersA4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim AddressLabel As System.Windows.Forms.Label
        Dim AddressNumberLabel As System.Windows.Forms.Label
        Dim AlbaranIDLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim EmployeLabel As System.Windows.Forms.Label
        Dim FacturaIDLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim PayModeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim RequiredDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrdersA4))
        Me.DataTableA4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip
        Me.OrderIDToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.OrderIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.RequiredDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.EmployeTextBox = New System.Windows.Forms.TextBox
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressNumberTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.RegionTextBox = New System.Windows.Forms.TextBox
        Me.PostalCodeTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DtoTotalTextBox = New System.Windows.Forms.TextBox
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.TaxNumberTextBox = New System.Windows.Forms.TextBox
        Me.PayModeTextBox = New System.Windows.Forms.TextBox
        Me.SubTotalTextBox = New System.Windows.Forms.TextBox
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataTableA4TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.DataTableA4TableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ButtonPageSetup = New System.Windows.Forms.Button
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
        Me.PanelTax = New System.Windows.Forms.Panel
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxTax = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxBase = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        OrderIDLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        AlbaranIDLabel = New System.Windows.Forms.Label
        FacturaIDLabel = New System.Windows.Forms.Label
        RequiredDateLabel = New System.Windows.Forms.Label
        EmployeLabel = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        AddressNumberLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        RegionLabel = New System.Windows.Forms.Label
        PostalCodeLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        Dim ShipNameLabel As System.Windows.Forms.Label
        Dim SubTotalLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        PayModeLabel = New System.Windows.Forms.Label
        Dim TaxNumberLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        DiscountLabel = New System.Windows.Forms.Label
        ShipNameLabel = New System.Windows.Forms.Label
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTax.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.Location = New System.Drawing.Point(8, 7)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(59, 12)
        OrderIDLabel.TabIndex = 4
        OrderIDLabel.Text = "Order ID:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(8, 30)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(77, 12)
        CustomerIDLabel.TabIndex = 6
        CustomerIDLabel.Text = "Customer ID:"
        '
        'AlbaranIDLabel
        '
        AlbaranIDLabel.AutoSize = True
        AlbaranIDLabel.Location = New System.Drawing.Point(8, 44)
        AlbaranIDLabel.Name = "AlbaranIDLabel"
        AlbaranIDLabel.Size = New System.Drawing.Size(71, 12)
        AlbaranIDLabel.TabIndex = 8
        AlbaranIDLabel.Text = "Albaran ID:"
        '
        'FacturaIDLabel
        '
        FacturaIDLabel.AutoSize = True
        FacturaIDLabel.Location = New System.Drawing.Point(8, 66)
        FacturaIDLabel.Name = "FacturaIDLabel"
        FacturaIDLabel.Size = New System.Drawing.Size(71, 12)
        FacturaIDLabel.TabIndex = 10
        FacturaIDLabel.Text = "Factura ID:"
        '
        'RequiredDateLabel
        '
        RequiredDateLabel.AutoSize = True
        RequiredDateLabel.Location = New System.Drawing.Point(8, 81)
        RequiredDateLabel.Name = "RequiredDateLabel"
        RequiredDateLabel.Size = New System.Drawing.Size(89, 12)
        RequiredDateLabel.TabIndex = 12
        RequiredDateLabel.Text = "Required Date:"
        '
        'EmployeLabel
        '
        EmployeLabel.AutoSize = True
        EmployeLabel.Location = New System.Drawing.Point(16, 103)
        EmployeLabel.Name = "EmployeLabel"
        EmployeLabel.Size = New System.Drawing.Size(53, 12)
        EmployeLabel.TabIndex = 16
        EmployeLabel.Text = "Employe:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.Location = New System.Drawing.Point(224, 7)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(83, 12)
        CompanyNameLabel.TabIndex = 40
        CompanyNameLabel.Text = "Company Name:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(264, 25)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(53, 12)
        AddressLabel.TabIndex = 42
        AddressLabel.Text = "Address:"
        '
        'AddressNumberLabel
        '
        AddressNumberLabel.AutoSize = True
        AddressNumberLabel.Location = New System.Drawing.Point(232, 47)
        AddressNumberLabel.Name = "AddressNumberLabel"
        AddressNumberLabel.Size = New System.Drawing.Size(95, 12)
        AddressNumberLabel.TabIndex = 44
        AddressNumberLabel.Text = "Address Number:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(280, 62)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(35, 12)
        CityLabel.TabIndex = 46
        CityLabel.Text = "City:"
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.Location = New System.Drawing.Point(264, 77)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(47, 12)
        RegionLabel.TabIndex = 48
        RegionLabel.Text = "Region:"
        '
        'PostalCodeLabel
        '
        PostalCodeLabel.AutoSize = True
        PostalCodeLabel.Location = New System.Drawing.Point(240, 99)
        PostalCodeLabel.Name = "PostalCodeLabel"
        PostalCodeLabel.Size = New System.Drawing.Size(77, 12)
        PostalCodeLabel.TabIndex = 50
        PostalCodeLabel.Text = "Postal Code:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(264, 121)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 12)
        PhoneLabel.TabIndex = 52
        PhoneLabel.Text = "Phone:"
        '
        'SubTotalLabel
        '
        SubTotalLabel.AutoSize = True
        SubTotalLabel.Location = New System.Drawing.Point(40, 118)
        SubTotalLabel.Name = "SubTotalLabel"
        SubTotalLabel.Size = New System.Drawing.Size(65, 12)
        SubTotalLabel.TabIndex = 53
        SubTotalLabel.Text = "Sub Total:"
        '
        'PayModeLabel
        '
        PayModeLabel.AutoSize = True
        PayModeLabel.Location = New System.Drawing.Point(256, 136)
        PayModeLabel.Name = "PayModeLabel"
        PayModeLabel.Size = New System.Drawing.Size(59, 12)
        PayModeLabel.TabIndex = 54
        PayModeLabel.Text = "Pay Mode:"
        '
        'TaxNumberLabel
        '
        TaxNumberLabel.AutoSize = True
        TaxNumberLabel.Location = New System.Drawing.Point(24, 140)
        TaxNumberLabel.Name = "TaxNumberLabel"
        TaxNumberLabel.Size = New System.Drawing.Size(71, 12)
        TaxNumberLabel.TabIndex = 55
        TaxNumberLabel.Text = "Tax Number:"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.Location = New System.Drawing.Point(432, 7)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(59, 12)
        DiscountLabel.TabIndex = 56
        DiscountLabel.Text = "Discount:"
        '
        'ShipNameLabel
        '
        ShipNameLabel.AutoSize = True
        ShipNameLabel.Location = New System.Drawing.Point(424, 44)
        ShipNameLabel.Name = "ShipNameLabel"
        ShipNameLabel.Size = New System.Drawing.Size(53, 12)
        ShipNameLabel.TabIndex = 57
        ShipNameLabel.Text = "DtoTotal"
        '
        'DataTableA4BindingSource
        '
        Me.DataTableA4BindingSource.DataMember = "DataTableA4"
        Me.DataTableA4BindingSource.DataSource = Me.jalvitiaDataSet
        '
        'jalvitiaDataSet
        '
        Me.jalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.jalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderIDToolStripLabel, Me.OrderIDToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(248, 242)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(200, 25)
        Me.FillToolStrip.TabIndex = 1
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'OrderIDToolStripLabel
        '
        Me.OrderIDToolStripLabel.Name = "OrderIDToolStripLabel"
        Me.OrderIDToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.OrderIDToolStripLabel.Text = "OrderID:"
        '
        'OrderIDToolStripTextBox
        '
        Me.OrderIDToolStripTextBox.Name = "OrderIDToolStripTextBox"
        Me.OrderIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(33, 22)
        Me.FillToolStripButton.Text = "Fill"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "jalvitiaDataSet_DataTableA4"
        ReportDataSource1.Value = Me.DataTableA4BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "tienda_Sql.ReportFacturaJS.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(16, 22)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(616, 517)
        Me.ReportViewer1.TabIndex = 3
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "OrderID", True))
        Me.OrderIDTextBox.Location = New System.Drawing.Point(104, 5)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(104, 21)
        Me.OrderIDTextBox.TabIndex = 5
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(104, 23)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(104, 21)
        Me.CustomerIDTextBox.TabIndex = 7
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "AlbaranID", True))
        Me.AlbaranIDTextBox.Location = New System.Drawing.Point(104, 42)
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.Size = New System.Drawing.Size(104, 21)
        Me.AlbaranIDTextBox.TabIndex = 9
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "FacturaID", True))
        Me.FacturaIDTextBox.Location = New System.Drawing.Point(104, 60)
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.Size = New System.Drawing.Size(104, 21)
        Me.FacturaIDTextBox.TabIndex = 11
        '
        'RequiredDateDateTimePicker
        '
        Me.RequiredDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataTableA4BindingSource, "RequiredDate", True))
        Me.RequiredDateDateTimePicker.Location = New System.Drawing.Point(104, 78)
        Me.RequiredDateDateTimePicker.Name = "RequiredDateDateTimePicker"
        Me.RequiredDateDateTimePicker.Size = New System.Drawing.Size(104, 21)
        Me.RequiredDateDateTimePicker.TabIndex = 13
        '
        'EmployeTextBox
        '
        Me.EmployeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "Employe", True))
        Me.EmployeTextBox.Location = New System.Drawing.Point(104, 97)
        Me.EmployeTextBox.Name = "EmployeTextBox"
        Me.EmployeTextBox.Size = New System.Drawing.Size(104, 21)
        Me.EmployeTextBox.TabIndex = 17
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(320, 5)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(96, 21)
        Me.CompanyNameTextBox.TabIndex = 41
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(320, 23)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(96, 21)
        Me.AddressTextBox.TabIndex = 43
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'AddressNumberTextBox
        '
        Me.AddressNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        Me.AddressNumberTextBox.Location = New System.Drawing.Point(320, 42)
        Me.AddressNumberTextBox.Name = "AddressNumberTextBox"
        Me.AddressNumberTextBox.Size = New System.Drawing.Size(96, 21)
        Me.AddressNumberTextBox.TabIndex = 45
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(320, 60)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(96, 21)
        Me.CityTextBox.TabIndex = 47
        '
        'RegionTextBox
        '
        Me.RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Region", True))
        Me.RegionTextBox.Location = New System.Drawing.Point(320, 78)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.Size = New System.Drawing.Size(96, 21)
        Me.RegionTextBox.TabIndex = 49
        '
        'PostalCodeTextBox
        '
        Me.PostalCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PostalCode", True))
        Me.PostalCodeTextBox.Location = New System.Drawing.Point(320, 97)
        Me.PostalCodeTextBox.Name = "PostalCodeTextBox"
        Me.PostalCodeTextBox.Size = New System.Drawing.Size(96, 21)
        Me.PostalCodeTextBox.TabIndex = 51
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(320, 115)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(96, 21)
        Me.PhoneTextBox.TabIndex = 53
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ShipNameLabel)
        Me.Panel1.Controls.Add(Me.DtoTotalTextBox)
        Me.Panel1.Controls.Add(DiscountLabel)
        Me.Panel1.Controls.Add(Me.DiscountTextBox)
        Me.Panel1.Controls.Add(TaxNumberLabel)
        Me.Panel1.Controls.Add(Me.TaxNumberTextBox)
        Me.Panel1.Controls.Add(PayModeLabel)
        Me.Panel1.Controls.Add(Me.PayModeTextBox)
        Me.Panel1.Controls.Add(SubTotalLabel)
        Me.Panel1.Controls.Add(Me.SubTotalTextBox)
        Me.Panel1.Controls.Add(OrderIDLabel)
        Me.Panel1.Controls.Add(Me.OrderIDTextBox)
        Me.Panel1.Controls.Add(CustomerIDLabel)
        Me.Panel1.Controls.Add(Me.PhoneTextBox)
        Me.Panel1.Controls.Add(Me.CustomerIDTextBox)
        Me.Panel1.Controls.Add(PhoneLabel)
        Me.Panel1.Controls.Add(AlbaranIDLabel)
        Me.Panel1.Controls.Add(Me.PostalCodeTextBox)
        Me.Panel1.Controls.Add(Me.AlbaranIDTextBox)
        Me.Panel1.Controls.Add(PostalCodeLabel)
        Me.Panel1.Controls.Add(FacturaIDLabel)
        Me.Panel1.Controls.Add(Me.RegionTextBox)
        Me.Panel1.Controls.Add(Me.FacturaIDTextBox)
        Me.Panel1.Controls.Add(RegionLabel)
        Me.Panel1.Controls.Add(RequiredDateLabel)
        Me.Panel1.Controls.Add(Me.CityTextBox)
        Me.Panel1.Controls.Add(Me.RequiredDateDateTimePicker)
        Me.Panel1.Controls.Add(CityLabel)
        Me.Panel1.Controls.Add(EmployeLabel)
        Me.Panel1.Controls.Add(Me.AddressNumberTextBox)
        Me.Panel1.Controls.Add(Me.EmployeTextBox)
        Me.Panel1.Controls.Add(AddressNumberLabel)
        Me.Panel1.Controls.Add(CompanyNameLabel)
        Me.Panel1.Controls.Add(Me.AddressTextBox)
        Me.Panel1.Controls.Add(Me.CompanyNameTextBox)
        Me.Panel1.Controls.Add(AddressLabel)
        Me.Panel1.Location = New System.Drawing.Point(40, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 170)
        Me.Panel1.TabIndex = 56
        '
        'DtoTotalTextBox
        '
        Me.DtoTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipName", True))
        Me.DtoTotalTextBox.Location = New System.Drawing.Point(424, 59)
        Me.DtoTotalTextBox.Name = "DtoTotalTextBox"
        Me.DtoTotalTextBox.Size = New System.Drawing.Size(100, 21)
        Me.DtoTotalTextBox.TabIndex = 58
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(424, 22)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(100, 21)
        Me.DiscountTextBox.TabIndex = 57
        '
        'TaxNumberTextBox
        '
        Me.TaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "TaxNumber", True))
        Me.TaxNumberTextBox.Location = New System.Drawing.Point(104, 138)
        Me.TaxNumberTextBox.Name = "TaxNumberTextBox"
        Me.TaxNumberTextBox.Size = New System.Drawing.Size(100, 21)
        Me.TaxNumberTextBox.TabIndex = 56
        '
        'PayModeTextBox
        '
        Me.PayModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "PayMode", True))
        Me.PayModeTextBox.Location = New System.Drawing.Point(320, 133)
        Me.PayModeTextBox.Name = "PayModeTextBox"
        Me.PayModeTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PayModeTextBox.TabIndex = 55
        '
        'SubTotalTextBox
        '
        Me.SubTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableA4BindingSource, "SubTotal", True))
        Me.SubTotalTextBox.Location = New System.Drawing.Point(104, 115)
        Me.SubTotalTextBox.Name = "SubTotalTextBox"
        Me.SubTotalTextBox.Size = New System.Drawing.Size(100, 21)
        Me.SubTotalTextBox.TabIndex = 54
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.BackgroundImage = CType(resources.GetObject("ButtonPrint.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ButtonPrint.Image = My.Resources.Resources.action_printer
        Me.ButtonPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPrint.Location = New System.Drawing.Point(648, 74)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(104, 30)
        Me.ButtonPrint.TabIndex = 57
        Me.ButtonPrint.Text = "   打印[F11]"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ButtonClose.Image = My.Resources.Resources.action_Close
        Me.ButtonClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonClose.Location = New System.Drawing.Point(648, 162)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(104, 30)
        Me.ButtonClose.TabIndex = 58
        Me.ButtonClose.Text = " 关闭[ESC]"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'DataTableA4TableAdapter
        '
        Me.DataTableA4TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(648, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "-"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.DataSource = Me.OrdersBindingSource
        Me.ComboBox1.DisplayMember = "OrderID"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(656, 37)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox1.TabIndex = 65
        Me.ComboBox1.ValueMember = "OrderID"
        '
        'ButtonPageSetup
        '
        Me.ButtonPageSetup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPageSetup.BackgroundImage = CType(resources.GetObject("ButtonPageSetup.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPageSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ButtonPageSetup.Image = My.Resources.Resources.action_Close
        Me.ButtonPageSetup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPageSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPageSetup.Location = New System.Drawing.Point(648, 118)
        Me.ButtonPageSetup.Name = "ButtonPageSetup"
        Me.ButtonPageSetup.Size = New System.Drawing.Size(104, 30)
        Me.ButtonPageSetup.TabIndex = 67
        Me.ButtonPageSetup.Text = "页面设置"
        Me.ButtonPageSetup.UseVisualStyleBackColor = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'PanelTax
        '
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.Label9)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.Label6)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.Label7)
        Me.PanelTax.Location = New System.Drawing.Point(48, 222)
        Me.PanelTax.Name = "PanelTax"
        Me.PanelTax.Size = New System.Drawing.Size(130, 162)
        Me.PanelTax.TabIndex = 151
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AttachTax", True))
        Me.TextBoxAttachTax.Enabled = False
        Me.TextBoxAttachTax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttachTax.Location = New System.Drawing.Point(16, 118)
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxAttachTax.TabIndex = 152
        Me.TextBoxAttachTax.TabStop = False
        Me.TextBoxAttachTax.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(16, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 17)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "附加税"
        '
        'TextBoxTax
        '
        Me.TextBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TaxC", True))
        Me.TextBoxTax.Enabled = False
        Me.TextBoxTax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTax.Location = New System.Drawing.Point(16, 26)
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxTax.TabIndex = 148
        Me.TextBoxTax.TabStop = False
        Me.TextBoxTax.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(16, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 17)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "税"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceBase", True))
        Me.TextBoxBase.Enabled = False
        Me.TextBoxBase.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBase.Location = New System.Drawing.Point(16, 65)
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxBase.TabIndex = 146
        Me.TextBoxBase.TabStop = False
        Me.TextBoxBase.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(16, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 17)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "不含税合计"
        '
        'FormOrdersA4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(763, 546)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(Me.ButtonPageSetup)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "FormOrdersA4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "打印预览.O."
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents jalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents DataTableA4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTableA4TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.DataTableA4TableAdapter
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaranIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RequiredDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmployeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostalCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents SubTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PayModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonPageSetup As System.Windows.Forms.Button
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DtoTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents PanelTax As System.Windows.Forms.Panel
    Friend WithEvents TextBoxAttachTax As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTax As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBase As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
End Namespace
