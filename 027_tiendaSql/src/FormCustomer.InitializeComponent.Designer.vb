Namespace tienda_Sql
Partial Class FormCustomer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.新添ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.倒入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.付款天数ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出货单ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.列表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIP卡ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据列表统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.发票单据列表统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.经营历程流水账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用PUNTOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxSqlType = New System.Windows.Forms.ComboBox()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.CustomerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonVIP = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.ProductsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonPayStatus = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonConfig = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SmartFillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户编号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联系人ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.账户状况ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.消费合计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.已付款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最后消费日期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示默认价格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIP过期日ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.税号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.税号2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsumerOnPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.地址ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.城市ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.地区ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国家ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.邮编ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生日ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售员ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.附加号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.附加EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JSONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预留1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预留2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预留3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.计税方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.欠款客户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询发票金额3000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.新窗口打开本年消费总计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询本年消费总计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量设置ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售员ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.付款天数ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.修复商品客户供应商名称异常字符ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.出货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员生日表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIP列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生日表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员生日表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TimerDelSave = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFind = New System.Windows.Forms.Timer(Me.components)
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.TimerPunto = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAutApp = New System.Windows.Forms.Timer(Me.components)
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIPIDCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VipExpDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Birthday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Region = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostalCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxNumber2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxNumberAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.emailAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsumerOnOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Account_Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastPurchaseDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsumerOnPurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPunto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsumerOnOrderThisYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Salesman = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.field1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.field2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.field3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttachTax = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomersDataGridView
        '
        Me.CustomersDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.CustomersDataGridView, "CustomersDataGridView")
        Me.CustomersDataGridView.AutoGenerateColumns = False
        Me.CustomersDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID, Me.VIPIDCol, Me.VipExpDate, Me.TaxNumber, Me.CompanyName, Me.ContactName, Me.Phone, Me.Birthday, Me.PriceType, Me.Discount, Me.Address, Me.City, Me.Region, Me.PostalCode, Me.Country, Me.email, Me.TaxNumber2, Me.TaxNumberAtt, Me.emailAtt, Me.Remark, Me.ConsumerOnOrder, Me.Prepaid, Me.Account_Status, Me.LastPurchaseDate, Me.ConsumerOnPurchase, Me.ColumnPunto, Me.ConsumerOnOrderThisYear, Me.Salesman, Me.ColumnUP, Me.fjson, Me.field1, Me.field2, Me.field3, Me.TaxType, Me.AttachTax})
        Me.CustomersDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource
        Me.CustomersDataGridView.Name = "CustomersDataGridView"
        Me.CustomersDataGridView.RowHeadersVisible = False
        Me.CustomersDataGridView.RowTemplate.Height = 23
        Me.CustomersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.编辑ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripSeparator3, Me.新添ToolStripMenuItem, Me.ToolStripSeparator2, Me.导出ToolStripMenuItem, Me.倒入ToolStripMenuItem, Me.ToolStripSeparator4, Me.类别ToolStripMenuItem, Me.单据列表ToolStripMenuItem, Me.设置ToolStripMenuItem, Me.批量设置ToolStripMenuItem, Me.打印ToolStripMenuItem, Me.单据列表统计ToolStripMenuItem, Me.发票单据列表统计ToolStripMenuItem, Me.ToolStripSeparator5, Me.经营历程流水账ToolStripMenuItem, Me.使用PUNTOToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        resources.ApplyResources(Me.编辑ToolStripMenuItem, "编辑ToolStripMenuItem")
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        resources.ApplyResources(Me.删除ToolStripMenuItem, "删除ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '新添ToolStripMenuItem
        '
        Me.新添ToolStripMenuItem.Name = "新添ToolStripMenuItem"
        resources.ApplyResources(Me.新添ToolStripMenuItem, "新添ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '导出ToolStripMenuItem
        '
        Me.导出ToolStripMenuItem.Name = "导出ToolStripMenuItem"
        resources.ApplyResources(Me.导出ToolStripMenuItem, "导出ToolStripMenuItem")
        '
        '倒入ToolStripMenuItem
        '
        Me.倒入ToolStripMenuItem.Name = "倒入ToolStripMenuItem"
        resources.ApplyResources(Me.倒入ToolStripMenuItem, "倒入ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '类别ToolStripMenuItem
        '
        Me.类别ToolStripMenuItem.Name = "类别ToolStripMenuItem"
        resources.ApplyResources(Me.类别ToolStripMenuItem, "类别ToolStripMenuItem")
        '
        '单据列表ToolStripMenuItem
        '
        Me.单据列表ToolStripMenuItem.Name = "单据列表ToolStripMenuItem"
        resources.ApplyResources(Me.单据列表ToolStripMenuItem, "单据列表ToolStripMenuItem")
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        resources.ApplyResources(Me.设置ToolStripMenuItem, "设置ToolStripMenuItem")
        '
        '批量设置ToolStripMenuItem
        '
        Me.批量设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售员ToolStripMenuItem, Me.付款天数ToolStripMenuItem})
        Me.批量设置ToolStripMenuItem.Name = "批量设置ToolStripMenuItem"
        resources.ApplyResources(Me.批量设置ToolStripMenuItem, "批量设置ToolStripMenuItem")
        '
        '销售员ToolStripMenuItem
        '
        Me.销售员ToolStripMenuItem.Name = "销售员ToolStripMenuItem"
        resources.ApplyResources(Me.销售员ToolStripMenuItem, "销售员ToolStripMenuItem")
        '
        '付款天数ToolStripMenuItem
        '
        Me.付款天数ToolStripMenuItem.Name = "付款天数ToolStripMenuItem"
        resources.ApplyResources(Me.付款天数ToolStripMenuItem, "付款天数ToolStripMenuItem")
        '
        '打印ToolStripMenuItem
        '
        Me.打印ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.出货单ToolStripMenuItem1, Me.列表ToolStripMenuItem1, Me.VIP卡ToolStripMenuItem})
        Me.打印ToolStripMenuItem.Name = "打印ToolStripMenuItem"
        resources.ApplyResources(Me.打印ToolStripMenuItem, "打印ToolStripMenuItem")
        '
        '出货单ToolStripMenuItem1
        '
        Me.出货单ToolStripMenuItem1.Name = "出货单ToolStripMenuItem1"
        resources.ApplyResources(Me.出货单ToolStripMenuItem1, "出货单ToolStripMenuItem1")
        '
        '列表ToolStripMenuItem1
        '
        Me.列表ToolStripMenuItem1.Name = "列表ToolStripMenuItem1"
        resources.ApplyResources(Me.列表ToolStripMenuItem1, "列表ToolStripMenuItem1")
        '
        'VIP卡ToolStripMenuItem
        '
        Me.VIP卡ToolStripMenuItem.Name = "VIP卡ToolStripMenuItem"
        resources.ApplyResources(Me.VIP卡ToolStripMenuItem, "VIP卡ToolStripMenuItem")
        '
        '单据列表统计ToolStripMenuItem
        '
        Me.单据列表统计ToolStripMenuItem.Name = "单据列表统计ToolStripMenuItem"
        resources.ApplyResources(Me.单据列表统计ToolStripMenuItem, "单据列表统计ToolStripMenuItem")
        '
        '发票单据列表统计ToolStripMenuItem
        '
        Me.发票单据列表统计ToolStripMenuItem.Name = "发票单据列表统计ToolStripMenuItem"
        resources.ApplyResources(Me.发票单据列表统计ToolStripMenuItem, "发票单据列表统计ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '经营历程流水账ToolStripMenuItem
        '
        Me.经营历程流水账ToolStripMenuItem.Name = "经营历程流水账ToolStripMenuItem"
        resources.ApplyResources(Me.经营历程流水账ToolStripMenuItem, "经营历程流水账ToolStripMenuItem")
        '
        '使用PUNTOToolStripMenuItem
        '
        Me.使用PUNTOToolStripMenuItem.Name = "使用PUNTOToolStripMenuItem"
        resources.ApplyResources(Me.使用PUNTOToolStripMenuItem, "使用PUNTOToolStripMenuItem")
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
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBoxSqlType
        '
        Me.ComboBoxSqlType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxSqlType, "ComboBoxSqlType")
        Me.ComboBoxSqlType.FormattingEnabled = True
        Me.ComboBoxSqlType.Items.AddRange(New Object() {resources.GetString("ComboBoxSqlType.Items"), resources.GetString("ComboBoxSqlType.Items1"), resources.GetString("ComboBoxSqlType.Items2"), resources.GetString("ComboBoxSqlType.Items3")})
        Me.ComboBoxSqlType.Name = "ComboBoxSqlType"
        '
        'LabelMsg
        '
        resources.ApplyResources(Me.LabelMsg, "LabelMsg")
        Me.LabelMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Name = "LabelMsg"
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'CustomerBindingNavigator
        '
        Me.CustomerBindingNavigator.AddNewItem = Nothing
        Me.CustomerBindingNavigator.BindingSource = Me.CustomersBindingSource
        Me.CustomerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomerBindingNavigator.DeleteItem = Nothing
        Me.CustomerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorAddNewItem, Me.ToolStripButtonEdit, Me.ToolStripButtonVIP, Me.BindingNavigatorDeleteItem1, Me.ProductsBindingNavigatorSaveItem, Me.ToolStripButton4, Me.ToolStripButtonExport, Me.ToolStripSplitButton1, Me.ToolStripButtonPayStatus, Me.ToolStripSeparator1, Me.ToolStripButtonConfig, Me.ToolStripButtonPrint})
        resources.ApplyResources(Me.CustomerBindingNavigator, "CustomerBindingNavigator")
        Me.CustomerBindingNavigator.MoveFirstItem = Nothing
        Me.CustomerBindingNavigator.MoveLastItem = Nothing
        Me.CustomerBindingNavigator.MoveNextItem = Nothing
        Me.CustomerBindingNavigator.MovePreviousItem = Nothing
        Me.CustomerBindingNavigator.Name = "CustomerBindingNavigator"
        Me.CustomerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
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
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.Image = My.Resources.Resources.NetOk
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        resources.ApplyResources(Me.ToolStripButtonEdit, "ToolStripButtonEdit")
        '
        'ToolStripButtonVIP
        '
        Me.ToolStripButtonVIP.Image = My.Resources.Resources.action_search3
        Me.ToolStripButtonVIP.Name = "ToolStripButtonVIP"
        resources.ApplyResources(Me.ToolStripButtonVIP, "ToolStripButtonVIP")
        '
        'BindingNavigatorDeleteItem1
        '
        resources.ApplyResources(Me.BindingNavigatorDeleteItem1, "BindingNavigatorDeleteItem1")
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        '
        'ProductsBindingNavigatorSaveItem
        '
        resources.ApplyResources(Me.ProductsBindingNavigatorSaveItem, "ProductsBindingNavigatorSaveItem")
        Me.ProductsBindingNavigatorSaveItem.Name = "ProductsBindingNavigatorSaveItem"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        '
        'ToolStripButtonExport
        '
        Me.ToolStripButtonExport.Image = My.Resources.Resources.action_add_small
        Me.ToolStripButtonExport.Name = "ToolStripButtonExport"
        resources.ApplyResources(Me.ToolStripButtonExport, "ToolStripButtonExport")
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        '
        'ToolStripButtonPayStatus
        '
        Me.ToolStripButtonPayStatus.AutoToolTip = False
        Me.ToolStripButtonPayStatus.Image = My.Resources.Resources.action_search3
        Me.ToolStripButtonPayStatus.Name = "ToolStripButtonPayStatus"
        resources.ApplyResources(Me.ToolStripButtonPayStatus, "ToolStripButtonPayStatus")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButtonConfig
        '
        Me.ToolStripButtonConfig.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmartFillToolStripMenuItem, Me.显示列ToolStripMenuItem, Me.欠款客户ToolStripMenuItem, Me.查询发票金额3000ToolStripMenuItem, Me.ToolStripSeparator6, Me.新窗口打开本年消费总计ToolStripMenuItem, Me.查询本年消费总计ToolStripMenuItem, Me.批量设置ToolStripMenuItem1})
        Me.ToolStripButtonConfig.Image = My.Resources.Resources.action_preferences
        Me.ToolStripButtonConfig.Name = "ToolStripButtonConfig"
        resources.ApplyResources(Me.ToolStripButtonConfig, "ToolStripButtonConfig")
        '
        'SmartFillToolStripMenuItem
        '
        Me.SmartFillToolStripMenuItem.Name = "SmartFillToolStripMenuItem"
        resources.ApplyResources(Me.SmartFillToolStripMenuItem, "SmartFillToolStripMenuItem")
        '
        '显示列ToolStripMenuItem
        '
        Me.显示列ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.客户编号ToolStripMenuItem, Me.联系人ToolStripMenuItem, Me.账户状况ToolStripMenuItem, Me.消费合计ToolStripMenuItem, Me.已付款ToolStripMenuItem, Me.最后消费日期ToolStripMenuItem, Me.显示默认价格ToolStripMenuItem, Me.VIPToolStripMenuItem, Me.VIP过期日ToolStripMenuItem, Me.税号ToolStripMenuItem, Me.税号2ToolStripMenuItem, Me.折扣ToolStripMenuItem, Me.ConsumerOnPurchaseToolStripMenuItem, Me.地址ToolStripMenuItem, Me.城市ToolStripMenuItem, Me.地区ToolStripMenuItem, Me.国家ToolStripMenuItem, Me.邮编ToolStripMenuItem, Me.生日ToolStripMenuItem, Me.EmailToolStripMenuItem, Me.销售员ToolStripMenuItem2, Me.备注ToolStripMenuItem, Me.ToolStripSeparator7, Me.附加号ToolStripMenuItem, Me.附加EmailToolStripMenuItem, Me.JSONToolStripMenuItem, Me.预留1ToolStripMenuItem, Me.预留2ToolStripMenuItem, Me.预留3ToolStripMenuItem, Me.计税方式ToolStripMenuItem})
        Me.显示列ToolStripMenuItem.Name = "显示列ToolStripMenuItem"
        resources.ApplyResources(Me.显示列ToolStripMenuItem, "显示列ToolStripMenuItem")
        '
        '客户编号ToolStripMenuItem
        '
        Me.客户编号ToolStripMenuItem.Checked = True
        Me.客户编号ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.客户编号ToolStripMenuItem.Name = "客户编号ToolStripMenuItem"
        resources.ApplyResources(Me.客户编号ToolStripMenuItem, "客户编号ToolStripMenuItem")
        '
        '联系人ToolStripMenuItem
        '
        Me.联系人ToolStripMenuItem.Checked = True
        Me.联系人ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.联系人ToolStripMenuItem.Name = "联系人ToolStripMenuItem"
        resources.ApplyResources(Me.联系人ToolStripMenuItem, "联系人ToolStripMenuItem")
        '
        '账户状况ToolStripMenuItem
        '
        Me.账户状况ToolStripMenuItem.Checked = True
        Me.账户状况ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.账户状况ToolStripMenuItem.Name = "账户状况ToolStripMenuItem"
        resources.ApplyResources(Me.账户状况ToolStripMenuItem, "账户状况ToolStripMenuItem")
        '
        '消费合计ToolStripMenuItem
        '
        Me.消费合计ToolStripMenuItem.Name = "消费合计ToolStripMenuItem"
        resources.ApplyResources(Me.消费合计ToolStripMenuItem, "消费合计ToolStripMenuItem")
        '
        '已付款ToolStripMenuItem
        '
        Me.已付款ToolStripMenuItem.Name = "已付款ToolStripMenuItem"
        resources.ApplyResources(Me.已付款ToolStripMenuItem, "已付款ToolStripMenuItem")
        '
        '最后消费日期ToolStripMenuItem
        '
        Me.最后消费日期ToolStripMenuItem.Checked = True
        Me.最后消费日期ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.最后消费日期ToolStripMenuItem.Name = "最后消费日期ToolStripMenuItem"
        resources.ApplyResources(Me.最后消费日期ToolStripMenuItem, "最后消费日期ToolStripMenuItem")
        '
        '显示默认价格ToolStripMenuItem
        '
        Me.显示默认价格ToolStripMenuItem.Name = "显示默认价格ToolStripMenuItem"
        resources.ApplyResources(Me.显示默认价格ToolStripMenuItem, "显示默认价格ToolStripMenuItem")
        '
        'VIPToolStripMenuItem
        '
        Me.VIPToolStripMenuItem.Name = "VIPToolStripMenuItem"
        resources.ApplyResources(Me.VIPToolStripMenuItem, "VIPToolStripMenuItem")
        '
        'VIP过期日ToolStripMenuItem
        '
        Me.VIP过期日ToolStripMenuItem.Name = "VIP过期日ToolStripMenuItem"
        resources.ApplyResources(Me.VIP过期日ToolStripMenuItem, "VIP过期日ToolStripMenuItem")
        '
        '税号ToolStripMenuItem
        '
        Me.税号ToolStripMenuItem.Name = "税号ToolStripMenuItem"
        resources.ApplyResources(Me.税号ToolStripMenuItem, "税号ToolStripMenuItem")
        '
        '税号2ToolStripMenuItem
        '
        Me.税号2ToolStripMenuItem.Name = "税号2ToolStripMenuItem"
        resources.ApplyResources(Me.税号2ToolStripMenuItem, "税号2ToolStripMenuItem")
        '
        '折扣ToolStripMenuItem
        '
        Me.折扣ToolStripMenuItem.Checked = True
        Me.折扣ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.折扣ToolStripMenuItem.Name = "折扣ToolStripMenuItem"
        resources.ApplyResources(Me.折扣ToolStripMenuItem, "折扣ToolStripMenuItem")
        '
        'ConsumerOnPurchaseToolStripMenuItem
        '
        Me.ConsumerOnPurchaseToolStripMenuItem.Name = "ConsumerOnPurchaseToolStripMenuItem"
        resources.ApplyResources(Me.ConsumerOnPurchaseToolStripMenuItem, "ConsumerOnPurchaseToolStripMenuItem")
        '
        '地址ToolStripMenuItem
        '
        Me.地址ToolStripMenuItem.Name = "地址ToolStripMenuItem"
        resources.ApplyResources(Me.地址ToolStripMenuItem, "地址ToolStripMenuItem")
        '
        '城市ToolStripMenuItem
        '
        Me.城市ToolStripMenuItem.Name = "城市ToolStripMenuItem"
        resources.ApplyResources(Me.城市ToolStripMenuItem, "城市ToolStripMenuItem")
        '
        '地区ToolStripMenuItem
        '
        Me.地区ToolStripMenuItem.Name = "地区ToolStripMenuItem"
        resources.ApplyResources(Me.地区ToolStripMenuItem, "地区ToolStripMenuItem")
        '
        '国家ToolStripMenuItem
        '
        Me.国家ToolStripMenuItem.Name = "国家ToolStripMenuItem"
        resources.ApplyResources(Me.国家ToolStripMenuItem, "国家ToolStripMenuItem")
        '
        '邮编ToolStripMenuItem
        '
        Me.邮编ToolStripMenuItem.Name = "邮编ToolStripMenuItem"
        resources.ApplyResources(Me.邮编ToolStripMenuItem, "邮编ToolStripMenuItem")
        '
        '生日ToolStripMenuItem
        '
        Me.生日ToolStripMenuItem.Name = "生日ToolStripMenuItem"
        resources.ApplyResources(Me.生日ToolStripMenuItem, "生日ToolStripMenuItem")
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        resources.ApplyResources(Me.EmailToolStripMenuItem, "EmailToolStripMenuItem")
        '
        '销售员ToolStripMenuItem2
        '
        Me.销售员ToolStripMenuItem2.Name = "销售员ToolStripMenuItem2"
        resources.ApplyResources(Me.销售员ToolStripMenuItem2, "销售员ToolStripMenuItem2")
        '
        '备注ToolStripMenuItem
        '
        Me.备注ToolStripMenuItem.Name = "备注ToolStripMenuItem"
        resources.ApplyResources(Me.备注ToolStripMenuItem, "备注ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '附加号ToolStripMenuItem
        '
        Me.附加号ToolStripMenuItem.Name = "附加号ToolStripMenuItem"
        resources.ApplyResources(Me.附加号ToolStripMenuItem, "附加号ToolStripMenuItem")
        '
        '附加EmailToolStripMenuItem
        '
        Me.附加EmailToolStripMenuItem.Name = "附加EmailToolStripMenuItem"
        resources.ApplyResources(Me.附加EmailToolStripMenuItem, "附加EmailToolStripMenuItem")
        '
        'JSONToolStripMenuItem
        '
        Me.JSONToolStripMenuItem.Name = "JSONToolStripMenuItem"
        resources.ApplyResources(Me.JSONToolStripMenuItem, "JSONToolStripMenuItem")
        '
        '预留1ToolStripMenuItem
        '
        Me.预留1ToolStripMenuItem.Name = "预留1ToolStripMenuItem"
        resources.ApplyResources(Me.预留1ToolStripMenuItem, "预留1ToolStripMenuItem")
        '
        '预留2ToolStripMenuItem
        '
        Me.预留2ToolStripMenuItem.Name = "预留2ToolStripMenuItem"
        resources.ApplyResources(Me.预留2ToolStripMenuItem, "预留2ToolStripMenuItem")
        '
        '预留3ToolStripMenuItem
        '
        Me.预留3ToolStripMenuItem.Name = "预留3ToolStripMenuItem"
        resources.ApplyResources(Me.预留3ToolStripMenuItem, "预留3ToolStripMenuItem")
        '
        '计税方式ToolStripMenuItem
        '
        Me.计税方式ToolStripMenuItem.Name = "计税方式ToolStripMenuItem"
        resources.ApplyResources(Me.计税方式ToolStripMenuItem, "计税方式ToolStripMenuItem")
        '
        '欠款客户ToolStripMenuItem
        '
        Me.欠款客户ToolStripMenuItem.Name = "欠款客户ToolStripMenuItem"
        resources.ApplyResources(Me.欠款客户ToolStripMenuItem, "欠款客户ToolStripMenuItem")
        '
        '查询发票金额3000ToolStripMenuItem
        '
        Me.查询发票金额3000ToolStripMenuItem.Name = "查询发票金额3000ToolStripMenuItem"
        resources.ApplyResources(Me.查询发票金额3000ToolStripMenuItem, "查询发票金额3000ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '新窗口打开本年消费总计ToolStripMenuItem
        '
        Me.新窗口打开本年消费总计ToolStripMenuItem.Name = "新窗口打开本年消费总计ToolStripMenuItem"
        resources.ApplyResources(Me.新窗口打开本年消费总计ToolStripMenuItem, "新窗口打开本年消费总计ToolStripMenuItem")
        '
        '查询本年消费总计ToolStripMenuItem
        '
        Me.查询本年消费总计ToolStripMenuItem.Name = "查询本年消费总计ToolStripMenuItem"
        resources.ApplyResources(Me.查询本年消费总计ToolStripMenuItem, "查询本年消费总计ToolStripMenuItem")
        '
        '批量设置ToolStripMenuItem1
        '
        Me.批量设置ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售员ToolStripMenuItem1, Me.付款天数ToolStripMenuItem1, Me.修复商品客户供应商名称异常字符ToolStripMenuItem})
        Me.批量设置ToolStripMenuItem1.Name = "批量设置ToolStripMenuItem1"
        resources.ApplyResources(Me.批量设置ToolStripMenuItem1, "批量设置ToolStripMenuItem1")
        '
        '销售员ToolStripMenuItem1
        '
        Me.销售员ToolStripMenuItem1.Name = "销售员ToolStripMenuItem1"
        resources.ApplyResources(Me.销售员ToolStripMenuItem1, "销售员ToolStripMenuItem1")
        '
        '付款天数ToolStripMenuItem1
        '
        Me.付款天数ToolStripMenuItem1.Name = "付款天数ToolStripMenuItem1"
        resources.ApplyResources(Me.付款天数ToolStripMenuItem1, "付款天数ToolStripMenuItem1")
        '
        '修复商品客户供应商名称异常字符ToolStripMenuItem
        '
        Me.修复商品客户供应商名称异常字符ToolStripMenuItem.Name = "修复商品客户供应商名称异常字符ToolStripMenuItem"
        resources.ApplyResources(Me.修复商品客户供应商名称异常字符ToolStripMenuItem, "修复商品客户供应商名称异常字符ToolStripMenuItem")
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.出货单ToolStripMenuItem, Me.列表ToolStripMenuItem, Me.会员生日表ToolStripMenuItem, Me.VIP列表ToolStripMenuItem, Me.生日表ToolStripMenuItem, Me.会员生日表ToolStripMenuItem1})
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        resources.ApplyResources(Me.ToolStripButtonPrint, "ToolStripButtonPrint")
        '
        '出货单ToolStripMenuItem
        '
        Me.出货单ToolStripMenuItem.Name = "出货单ToolStripMenuItem"
        resources.ApplyResources(Me.出货单ToolStripMenuItem, "出货单ToolStripMenuItem")
        '
        '列表ToolStripMenuItem
        '
        Me.列表ToolStripMenuItem.Name = "列表ToolStripMenuItem"
        resources.ApplyResources(Me.列表ToolStripMenuItem, "列表ToolStripMenuItem")
        '
        '会员生日表ToolStripMenuItem
        '
        Me.会员生日表ToolStripMenuItem.Name = "会员生日表ToolStripMenuItem"
        resources.ApplyResources(Me.会员生日表ToolStripMenuItem, "会员生日表ToolStripMenuItem")
        '
        'VIP列表ToolStripMenuItem
        '
        Me.VIP列表ToolStripMenuItem.Name = "VIP列表ToolStripMenuItem"
        resources.ApplyResources(Me.VIP列表ToolStripMenuItem, "VIP列表ToolStripMenuItem")
        '
        '生日表ToolStripMenuItem
        '
        Me.生日表ToolStripMenuItem.Name = "生日表ToolStripMenuItem"
        resources.ApplyResources(Me.生日表ToolStripMenuItem, "生日表ToolStripMenuItem")
        '
        '会员生日表ToolStripMenuItem1
        '
        Me.会员生日表ToolStripMenuItem1.Name = "会员生日表ToolStripMenuItem1"
        resources.ApplyResources(Me.会员生日表ToolStripMenuItem1, "会员生日表ToolStripMenuItem1")
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Customer.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "Customer.txt"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        Me.OpenFileDialog.InitialDirectory = "Bakup"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerMonthF_end, "DateTimePickerMonthF_end")
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerMonthF, "DateTimePickerMonthF")
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        '
        'ButtonExp
        '
        resources.ApplyResources(Me.ButtonExp, "ButtonExp")
        Me.ButtonExp.Image = My.Resources.Resources.action_save
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'TimerPunto
        '
        Me.TimerPunto.Interval = 200
        '
        'TimerAutApp
        '
        Me.TimerAutApp.Interval = 200
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        Me.CustomerID.FillWeight = 50.0!
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'VIPIDCol
        '
        Me.VIPIDCol.DataPropertyName = "VIPID"
        resources.ApplyResources(Me.VIPIDCol, "VIPIDCol")
        Me.VIPIDCol.Name = "VIPIDCol"
        Me.VIPIDCol.ReadOnly = True
        '
        'VipExpDate
        '
        Me.VipExpDate.DataPropertyName = "VipExpDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.VipExpDate.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.VipExpDate, "VipExpDate")
        Me.VipExpDate.Name = "VipExpDate"
        '
        'TaxNumber
        '
        Me.TaxNumber.DataPropertyName = "TaxNumber"
        resources.ApplyResources(Me.TaxNumber, "TaxNumber")
        Me.TaxNumber.Name = "TaxNumber"
        Me.TaxNumber.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.FillWeight = 200.0!
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'ContactName
        '
        Me.ContactName.DataPropertyName = "ContactName"
        resources.ApplyResources(Me.ContactName, "ContactName")
        Me.ContactName.Name = "ContactName"
        Me.ContactName.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.FillWeight = 110.0!
        resources.ApplyResources(Me.Phone, "Phone")
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'Birthday
        '
        Me.Birthday.DataPropertyName = "Birthday"
        resources.ApplyResources(Me.Birthday, "Birthday")
        Me.Birthday.Name = "Birthday"
        '
        'PriceType
        '
        Me.PriceType.DataPropertyName = "PriceType"
        Me.PriceType.FillWeight = 50.0!
        resources.ApplyResources(Me.PriceType, "PriceType")
        Me.PriceType.Name = "PriceType"
        Me.PriceType.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.FillWeight = 50.0!
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Address
        '
        Me.Address.DataPropertyName = "Address"
        Me.Address.FillWeight = 200.0!
        resources.ApplyResources(Me.Address, "Address")
        Me.Address.Name = "Address"
        '
        'City
        '
        Me.City.DataPropertyName = "City"
        resources.ApplyResources(Me.City, "City")
        Me.City.Name = "City"
        Me.City.ReadOnly = True
        '
        'Region
        '
        Me.Region.DataPropertyName = "Region"
        resources.ApplyResources(Me.Region, "Region")
        Me.Region.Name = "Region"
        '
        'PostalCode
        '
        Me.PostalCode.DataPropertyName = "PostalCode"
        resources.ApplyResources(Me.PostalCode, "PostalCode")
        Me.PostalCode.Name = "PostalCode"
        '
        'Country
        '
        Me.Country.DataPropertyName = "Country"
        resources.ApplyResources(Me.Country, "Country")
        Me.Country.Name = "Country"
        '
        'email
        '
        Me.email.DataPropertyName = "email"
        resources.ApplyResources(Me.email, "email")
        Me.email.Name = "email"
        '
        'TaxNumber2
        '
        Me.TaxNumber2.DataPropertyName = "TaxNumber2"
        resources.ApplyResources(Me.TaxNumber2, "TaxNumber2")
        Me.TaxNumber2.Name = "TaxNumber2"
        '
        'TaxNumberAtt
        '
        Me.TaxNumberAtt.DataPropertyName = "TaxNumberAtt"
        resources.ApplyResources(Me.TaxNumberAtt, "TaxNumberAtt")
        Me.TaxNumberAtt.Name = "TaxNumberAtt"
        '
        'emailAtt
        '
        Me.emailAtt.DataPropertyName = "emailAtt"
        resources.ApplyResources(Me.emailAtt, "emailAtt")
        Me.emailAtt.Name = "emailAtt"
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        '
        'ConsumerOnOrder
        '
        Me.ConsumerOnOrder.DataPropertyName = "ConsumerOnOrder"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.ConsumerOnOrder.DefaultCellStyle = DataGridViewCellStyle2
        Me.ConsumerOnOrder.FillWeight = 90.0!
        resources.ApplyResources(Me.ConsumerOnOrder, "ConsumerOnOrder")
        Me.ConsumerOnOrder.Name = "ConsumerOnOrder"
        Me.ConsumerOnOrder.ReadOnly = True
        '
        'Prepaid
        '
        Me.Prepaid.DataPropertyName = "Prepaid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.Prepaid.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Prepaid, "Prepaid")
        Me.Prepaid.Name = "Prepaid"
        Me.Prepaid.ReadOnly = True
        '
        'Account_Status
        '
        Me.Account_Status.DataPropertyName = "Account_Status"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Account_Status.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Account_Status, "Account_Status")
        Me.Account_Status.Name = "Account_Status"
        Me.Account_Status.ReadOnly = True
        '
        'LastPurchaseDate
        '
        Me.LastPurchaseDate.DataPropertyName = "LastPurchaseDate"
        resources.ApplyResources(Me.LastPurchaseDate, "LastPurchaseDate")
        Me.LastPurchaseDate.Name = "LastPurchaseDate"
        Me.LastPurchaseDate.ReadOnly = True
        '
        'ConsumerOnPurchase
        '
        Me.ConsumerOnPurchase.DataPropertyName = "ConsumerOnPurchase"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle5.Format = "N2"
        Me.ConsumerOnPurchase.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ConsumerOnPurchase, "ConsumerOnPurchase")
        Me.ConsumerOnPurchase.Name = "ConsumerOnPurchase"
        Me.ConsumerOnPurchase.ReadOnly = True
        '
        'ColumnPunto
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnPunto.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.ColumnPunto, "ColumnPunto")
        Me.ColumnPunto.Name = "ColumnPunto"
        '
        'ConsumerOnOrderThisYear
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ConsumerOnOrderThisYear.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.ConsumerOnOrderThisYear, "ConsumerOnOrderThisYear")
        Me.ConsumerOnOrderThisYear.Name = "ConsumerOnOrderThisYear"
        '
        'Salesman
        '
        Me.Salesman.DataPropertyName = "EmployeeID"
        Me.Salesman.FillWeight = 50.0!
        resources.ApplyResources(Me.Salesman, "Salesman")
        Me.Salesman.Name = "Salesman"
        '
        'ColumnUP
        '
        Me.ColumnUP.FillWeight = 50.0!
        resources.ApplyResources(Me.ColumnUP, "ColumnUP")
        Me.ColumnUP.Name = "ColumnUP"
        '
        'fjson
        '
        Me.fjson.DataPropertyName = "fjson"
        resources.ApplyResources(Me.fjson, "fjson")
        Me.fjson.Name = "fjson"
        '
        'field1
        '
        Me.field1.DataPropertyName = "field1"
        resources.ApplyResources(Me.field1, "field1")
        Me.field1.Name = "field1"
        '
        'field2
        '
        Me.field2.DataPropertyName = "field2"
        resources.ApplyResources(Me.field2, "field2")
        Me.field2.Name = "field2"
        '
        'field3
        '
        Me.field3.DataPropertyName = "field3"
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.OrangeRed
        Me.field3.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.field3, "field3")
        Me.field3.Name = "field3"
        '
        'TaxType
        '
        Me.TaxType.DataPropertyName = "TaxType"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TaxType.DefaultCellStyle = DataGridViewCellStyle9
        Me.TaxType.FillWeight = 50.0!
        resources.ApplyResources(Me.TaxType, "TaxType")
        Me.TaxType.Name = "TaxType"
        Me.TaxType.ReadOnly = True
        '
        'AttachTax
        '
        Me.AttachTax.DataPropertyName = "AttachTax"
        Me.AttachTax.FillWeight = 40.0!
        resources.ApplyResources(Me.AttachTax, "AttachTax")
        Me.AttachTax.Name = "AttachTax"
        Me.AttachTax.ReadOnly = True
        '
        'FormCustomer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.CustomerBindingNavigator)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxSqlType)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.CustomersDataGridView)
        Me.Controls.Add(Me.LabelMsg)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.KeyPreview = True
        Me.Name = "FormCustomer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerBindingNavigator.ResumeLayout(False)
        Me.CustomerBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
