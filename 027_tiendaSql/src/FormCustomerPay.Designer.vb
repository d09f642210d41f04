Namespace tienda_Sql
Partial Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PayIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomerPay))
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim PayDateLabel As System.Windows.Forms.Label
        Dim ReceivdLabel3 As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim LabelCid As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonPay = New System.Windows.Forms.Button()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.CustomerPayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerPayTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomerPayTableAdapter()
        Me.CustomerPayBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomerPayBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAllClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.付款后关闭窗口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonCashBox = New System.Windows.Forms.ToolStripButton()
        Me.PayIDLabel1 = New System.Windows.Forms.Label()
        Me.CustomerIDComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayDateLabel1 = New System.Windows.Forms.Label()
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ButtonDto = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxPayMode = New System.Windows.Forms.ComboBox()
        Me.GroupBoxDto = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelDtoEnd = New System.Windows.Forms.Label()
        Me.ButtonDtoOk = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxDto = New System.Windows.Forms.TextBox()
        Me.TextBoxDtoOrg = New System.Windows.Forms.TextBox()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter()
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonFill = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelTotalNoPay = New System.Windows.Forms.Label()
        Me.CustomerOrdersOfPayStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerOrdersOfPayStatusTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomerOrdersOfPayStatusTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomerPayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayUserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.ButtonCheckNetive = New System.Windows.Forms.Button()
        Me.ButtonCheckAll = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonPrn = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receivd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoPayMoney = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NowPay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VISA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayOthers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        PayIDLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        PayDateLabel = New System.Windows.Forms.Label()
        ReceivdLabel3 = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        LabelCid = New System.Windows.Forms.Label()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerPayBindingNavigator.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxDto.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CustomerOrdersOfPayStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PayIDLabel
        '
        resources.ApplyResources(PayIDLabel, "PayIDLabel")
        PayIDLabel.Name = "PayIDLabel"
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'PayDateLabel
        '
        resources.ApplyResources(PayDateLabel, "PayDateLabel")
        PayDateLabel.Name = "PayDateLabel"
        '
        'ReceivdLabel3
        '
        resources.ApplyResources(ReceivdLabel3, "ReceivdLabel3")
        ReceivdLabel3.Name = "ReceivdLabel3"
        '
        'RemarkLabel
        '
        resources.ApplyResources(RemarkLabel, "RemarkLabel")
        RemarkLabel.Name = "RemarkLabel"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.Name = "StatusLabel"
        '
        'LabelCid
        '
        resources.ApplyResources(LabelCid, "LabelCid")
        LabelCid.Name = "LabelCid"
        '
        'ButtonPay
        '
        resources.ApplyResources(Me.ButtonPay, "ButtonPay")
        Me.ButtonPay.Name = "ButtonPay"
        Me.ButtonPay.UseVisualStyleBackColor = True
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerPayBindingSource
        '
        Me.CustomerPayBindingSource.DataMember = "CustomerPay"
        Me.CustomerPayBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomerPayTableAdapter
        '
        Me.CustomerPayTableAdapter.ClearBeforeFill = True
        '
        'CustomerPayBindingNavigator
        '
        Me.CustomerPayBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomerPayBindingNavigator.BindingSource = Me.CustomerPayBindingSource
        Me.CustomerPayBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomerPayBindingNavigator.DeleteItem = Nothing
        Me.CustomerPayBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CustomerPayBindingNavigatorSaveItem, Me.ToolStripButtonAllClient, Me.ToolStripDropDownButton1, Me.ToolStripButtonCashBox})
        resources.ApplyResources(Me.CustomerPayBindingNavigator, "CustomerPayBindingNavigator")
        Me.CustomerPayBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CustomerPayBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CustomerPayBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CustomerPayBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CustomerPayBindingNavigator.Name = "CustomerPayBindingNavigator"
        Me.CustomerPayBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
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
        'CustomerPayBindingNavigatorSaveItem
        '
        resources.ApplyResources(Me.CustomerPayBindingNavigatorSaveItem, "CustomerPayBindingNavigatorSaveItem")
        Me.CustomerPayBindingNavigatorSaveItem.Name = "CustomerPayBindingNavigatorSaveItem"
        '
        'ToolStripButtonAllClient
        '
        Me.ToolStripButtonAllClient.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonAllClient, "ToolStripButtonAllClient")
        Me.ToolStripButtonAllClient.Name = "ToolStripButtonAllClient"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.付款后关闭窗口ToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        '付款后关闭窗口ToolStripMenuItem
        '
        Me.付款后关闭窗口ToolStripMenuItem.Checked = True
        Me.付款后关闭窗口ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.付款后关闭窗口ToolStripMenuItem.Name = "付款后关闭窗口ToolStripMenuItem"
        resources.ApplyResources(Me.付款后关闭窗口ToolStripMenuItem, "付款后关闭窗口ToolStripMenuItem")
        '
        'ToolStripButtonCashBox
        '
        Me.ToolStripButtonCashBox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonCashBox, "ToolStripButtonCashBox")
        Me.ToolStripButtonCashBox.Name = "ToolStripButtonCashBox"
        '
        'PayIDLabel1
        '
        Me.PayIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PayIDLabel1, "PayIDLabel1")
        Me.PayIDLabel1.Name = "PayIDLabel1"
        '
        'CustomerIDComboBox
        '
        Me.CustomerIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerPayBindingSource, "CustomerID", True))
        Me.CustomerIDComboBox.DataSource = Me.CustomersBindingSource
        Me.CustomerIDComboBox.DisplayMember = "CompanyName"
        Me.CustomerIDComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.CustomerIDComboBox, "CustomerIDComboBox")
        Me.CustomerIDComboBox.Name = "CustomerIDComboBox"
        Me.CustomerIDComboBox.ValueMember = "CustomerID"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PayDateLabel1
        '
        Me.PayDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PayDateLabel1, "PayDateLabel1")
        Me.PayDateLabel1.Name = "PayDateLabel1"
        '
        'ReceivdTextBox
        '
        resources.ApplyResources(Me.ReceivdTextBox, "ReceivdTextBox")
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        '
        'RemarkTextBox
        '
        resources.ApplyResources(Me.RemarkTextBox, "RemarkTextBox")
        Me.RemarkTextBox.Name = "RemarkTextBox"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'StatusComboBox
        '
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Name = "StatusComboBox"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.ButtonDto)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBoxPayMode)
        Me.Panel1.Controls.Add(LabelCid)
        Me.Panel1.Controls.Add(PayIDLabel)
        Me.Panel1.Controls.Add(StatusLabel)
        Me.Panel1.Controls.Add(Me.RemarkTextBox)
        Me.Panel1.Controls.Add(Me.StatusComboBox)
        Me.Panel1.Controls.Add(RemarkLabel)
        Me.Panel1.Controls.Add(Me.ReceivdTextBox)
        Me.Panel1.Controls.Add(ReceivdLabel3)
        Me.Panel1.Controls.Add(Me.PayIDLabel1)
        Me.Panel1.Controls.Add(Me.PayDateLabel1)
        Me.Panel1.Controls.Add(CustomerIDLabel)
        Me.Panel1.Controls.Add(PayDateLabel)
        Me.Panel1.Controls.Add(Me.CustomerIDComboBox)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = Global.My.MySettings.Default.PayCusDefPayMode4
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "PayCusDefPayMode4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ButtonDto
        '
        resources.ApplyResources(Me.ButtonDto, "ButtonDto")
        Me.ButtonDto.Name = "ButtonDto"
        Me.ButtonDto.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = Global.My.MySettings.Default.PayCusDefPayMode3
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "PayCusDefPayMode3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBoxPayMode
        '
        Me.ComboBoxPayMode.DisplayMember = "stock_ID"
        Me.ComboBoxPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPayMode, "ComboBoxPayMode")
        Me.ComboBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxPayMode.FormattingEnabled = True
        Me.ComboBoxPayMode.Items.AddRange(New Object() {resources.GetString("ComboBoxPayMode.Items"), resources.GetString("ComboBoxPayMode.Items1"), resources.GetString("ComboBoxPayMode.Items2"), resources.GetString("ComboBoxPayMode.Items3")})
        Me.ComboBoxPayMode.Name = "ComboBoxPayMode"
        Me.ComboBoxPayMode.TabStop = False
        '
        'GroupBoxDto
        '
        Me.GroupBoxDto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBoxDto.Controls.Add(Me.Panel2)
        Me.GroupBoxDto.Controls.Add(Me.LabelDtoEnd)
        Me.GroupBoxDto.Controls.Add(Me.ButtonDtoOk)
        Me.GroupBoxDto.Controls.Add(Me.Label6)
        Me.GroupBoxDto.Controls.Add(Me.TextBoxDto)
        Me.GroupBoxDto.Controls.Add(Me.TextBoxDtoOrg)
        resources.ApplyResources(Me.GroupBoxDto, "GroupBoxDto")
        Me.GroupBoxDto.Name = "GroupBoxDto"
        Me.GroupBoxDto.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'LabelDtoEnd
        '
        resources.ApplyResources(Me.LabelDtoEnd, "LabelDtoEnd")
        Me.LabelDtoEnd.ForeColor = System.Drawing.Color.Red
        Me.LabelDtoEnd.Name = "LabelDtoEnd"
        '
        'ButtonDtoOk
        '
        resources.ApplyResources(Me.ButtonDtoOk, "ButtonDtoOk")
        Me.ButtonDtoOk.Name = "ButtonDtoOk"
        Me.ButtonDtoOk.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TextBoxDto
        '
        resources.ApplyResources(Me.TextBoxDto, "TextBoxDto")
        Me.TextBoxDto.Name = "TextBoxDto"
        '
        'TextBoxDtoOrg
        '
        resources.ApplyResources(Me.TextBoxDtoOrg, "TextBoxDtoOrg")
        Me.TextBoxDtoOrg.Name = "TextBoxDtoOrg"
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.OrdersDataGridView, "OrdersDataGridView")
        Me.OrdersDataGridView.AutoGenerateColumns = False
        Me.OrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OrdersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.OrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.OrderID, Me.OrderDate, Me.CompanyName, Me.CustomerID, Me.UserID, Me.FacturaID, Me.AlbaranID, Me.SubTotal, Me.Receivd, Me.NoPayMoney, Me.NowPay, Me.Cash, Me.VISA, Me.Bank, Me.PayOthers})
        Me.OrdersDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OrdersDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OrdersDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.OrdersDataGridView.RowHeadersVisible = False
        Me.OrdersDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.OrdersDataGridView.RowTemplate.Height = 23
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开单据ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '打开单据ToolStripMenuItem
        '
        Me.打开单据ToolStripMenuItem.Name = "打开单据ToolStripMenuItem"
        resources.ApplyResources(Me.打开单据ToolStripMenuItem, "打开单据ToolStripMenuItem")
        '
        'ButtonFill
        '
        resources.ApplyResources(Me.ButtonFill, "ButtonFill")
        Me.ButtonFill.Name = "ButtonFill"
        Me.ButtonFill.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        '
        'LabelTotalNoPay
        '
        resources.ApplyResources(Me.LabelTotalNoPay, "LabelTotalNoPay")
        Me.LabelTotalNoPay.ForeColor = System.Drawing.Color.Red
        Me.LabelTotalNoPay.Name = "LabelTotalNoPay"
        '
        'CustomerOrdersOfPayStatusBindingSource
        '
        Me.CustomerOrdersOfPayStatusBindingSource.DataMember = "CustomerOrdersOfPayStatus"
        Me.CustomerOrdersOfPayStatusBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CustomerOrdersOfPayStatusTableAdapter
        '
        Me.CustomerOrdersOfPayStatusTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'CustomerPayDataGridView
        '
        Me.CustomerPayDataGridView.AllowUserToAddRows = False
        Me.CustomerPayDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.CustomerPayDataGridView, "CustomerPayDataGridView")
        Me.CustomerPayDataGridView.AutoGenerateColumns = False
        Me.CustomerPayDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerPayDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.CustomerPayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.PayUserID, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Discount, Me.Amount, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.CustomerPayDataGridView.DataSource = Me.CustomerPayBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerPayDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.CustomerPayDataGridView.Name = "CustomerPayDataGridView"
        Me.CustomerPayDataGridView.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerPayDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.CustomerPayDataGridView.RowHeadersVisible = False
        Me.CustomerPayDataGridView.RowTemplate.Height = 23
        Me.CustomerPayDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "PayID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PayUserID
        '
        Me.PayUserID.DataPropertyName = "UserID"
        resources.ApplyResources(Me.PayUserID, "PayUserID")
        Me.PayUserID.Name = "PayUserID"
        Me.PayUserID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PayDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Receivd"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        resources.ApplyResources(Me.Amount, "Amount")
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Remark"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'ButtonCheckNetive
        '
        resources.ApplyResources(Me.ButtonCheckNetive, "ButtonCheckNetive")
        Me.ButtonCheckNetive.Name = "ButtonCheckNetive"
        Me.ButtonCheckNetive.UseVisualStyleBackColor = True
        '
        'ButtonCheckAll
        '
        resources.ApplyResources(Me.ButtonCheckAll, "ButtonCheckAll")
        Me.ButtonCheckAll.Name = "ButtonCheckAll"
        Me.ButtonCheckAll.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Name = "Label5"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = Global.My.MySettings.Default.CusPay_TodayNoCalc
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "CusPay_TodayNoCalc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'ButtonPrn
        '
        resources.ApplyResources(Me.ButtonPrn, "ButtonPrn")
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'Column1
        '
        Me.Column1.FillWeight = 60.0!
        Me.Column1.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderID, "OrderID")
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "OrderDate"
        Me.OrderDate.FillWeight = 70.0!
        resources.ApplyResources(Me.OrderDate, "OrderDate")
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyNameOnly"
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        '
        'UserID
        '
        Me.UserID.DataPropertyName = "UserID"
        resources.ApplyResources(Me.UserID, "UserID")
        Me.UserID.Name = "UserID"
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        Me.FacturaID.FillWeight = 60.0!
        resources.ApplyResources(Me.FacturaID, "FacturaID")
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        Me.AlbaranID.FillWeight = 60.0!
        resources.ApplyResources(Me.AlbaranID, "AlbaranID")
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        '
        'SubTotal
        '
        Me.SubTotal.DataPropertyName = "SubTotal"
        DataGridViewCellStyle10.Format = "N2"
        Me.SubTotal.DefaultCellStyle = DataGridViewCellStyle10
        Me.SubTotal.FillWeight = 90.0!
        resources.ApplyResources(Me.SubTotal, "SubTotal")
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.ReadOnly = True
        '
        'Receivd
        '
        Me.Receivd.DataPropertyName = "Receivd"
        DataGridViewCellStyle13.Format = "N2"
        Me.Receivd.DefaultCellStyle = DataGridViewCellStyle13
        Me.Receivd.FillWeight = 90.0!
        resources.ApplyResources(Me.Receivd, "Receivd")
        Me.Receivd.Name = "Receivd"
        Me.Receivd.ReadOnly = True
        '
        'NoPayMoney
        '
        Me.NoPayMoney.DataPropertyName = "NeedPay"
        DataGridViewCellStyle12.Format = "N2"
        Me.NoPayMoney.DefaultCellStyle = DataGridViewCellStyle12
        Me.NoPayMoney.FillWeight = 90.0!
        resources.ApplyResources(Me.NoPayMoney, "NoPayMoney")
        Me.NoPayMoney.Name = "NoPayMoney"
        Me.NoPayMoney.ReadOnly = True
        '
        'NowPay
        '
        DataGridViewCellStyle11.Format = "N2"
        Me.NowPay.DefaultCellStyle = DataGridViewCellStyle11
        Me.NowPay.FillWeight = 90.0!
        resources.ApplyResources(Me.NowPay, "NowPay")
        Me.NowPay.Name = "NowPay"
        Me.NowPay.ReadOnly = True
        '
        'Cash
        '
        Me.Cash.DataPropertyName = "Cash"
        DataGridViewCellStyle7.Format = "N2"
        Me.Cash.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Cash, "Cash")
        Me.Cash.Name = "Cash"
        Me.Cash.ReadOnly = True
        '
        'VISA
        '
        Me.VISA.DataPropertyName = "VISA"
        DataGridViewCellStyle2.Format = "N2"
        Me.VISA.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.VISA, "VISA")
        Me.VISA.Name = "VISA"
        '
        'Bank
        '
        Me.Bank.DataPropertyName = "Bank"
        resources.ApplyResources(Me.Bank, "Bank")
        Me.Bank.Name = "Bank"
        '
        'PayOthers
        '
        Me.PayOthers.DataPropertyName = "PayOthers"
        DataGridViewCellStyle14.Format = "N2"
        Me.PayOthers.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.PayOthers, "PayOthers")
        Me.PayOthers.Name = "PayOthers"
        '
        'FormCustomerPay
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBoxDto)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ButtonPrn)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonCheckNetive)
        Me.Controls.Add(Me.ButtonCheckAll)
        Me.Controls.Add(Me.CustomerPayDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelTotalNoPay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OrdersDataGridView)
        Me.Controls.Add(Me.ButtonFill)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CustomerPayBindingNavigator)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonPay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormCustomerPay"
        Me.TopMost = True
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerPayBindingNavigator.ResumeLayout(False)
        Me.CustomerPayBindingNavigator.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBoxDto.ResumeLayout(False)
        Me.GroupBoxDto.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CustomerOrdersOfPayStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
