Namespace tienda_Sql
Partial Class FormConfigOld
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigOld))
        Dim Label4 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label144 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label82 As System.Windows.Forms.Label
        Dim Label81 As System.Windows.Forms.Label
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageNormal = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBoxLockTaxStyle = New System.Windows.Forms.CheckBox
        Me.EditOrdersNoModifySalerCheckBox = New System.Windows.Forms.CheckBox
        Me.TaxTypeToAllTypeCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBoxLanguage = New System.Windows.Forms.ComboBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.LabelLanguage = New System.Windows.Forms.Label
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBoxMultiUser = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.MinimaToSysbarCheckBox = New System.Windows.Forms.CheckBox
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.AutoOpenSaleWindowCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.AutoLoginCheckBox = New System.Windows.Forms.CheckBox
        Me.TextBoxINVOICE_PERCENTN = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.DSP_ListBoxSerialPortNames = New System.Windows.Forms.ComboBox
        Me.DSP_Label29COM = New System.Windows.Forms.Label
        Me.DSP_ButtonTestDisp = New System.Windows.Forms.Button
        Me.DSP_Label23 = New System.Windows.Forms.Label
        Me.DSP_TextBoxTestDisp = New System.Windows.Forms.TextBox
        Me.DSP_ComboBoxCashCom = New System.Windows.Forms.ComboBox
        Me.DSP_NumericUpDownSerialPortNames = New System.Windows.Forms.NumericUpDown
        Me.DSP_ButtonTestCashCom = New System.Windows.Forms.Button
        Me.DSP_ComboBoxDSPType = New System.Windows.Forms.ComboBox
        Me.TabPagePrint = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.LabelDate = New System.Windows.Forms.Label
        Me.ComboBoxDate = New System.Windows.Forms.ComboBox
        Me.CheckBoxPrnA4 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.PrintA4ComboBox = New System.Windows.Forms.ComboBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPRINT_PREVIEW = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBoxTicket = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.ComboBoxCashDrawer = New System.Windows.Forms.ComboBox
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.ComboBoxDirectPrint = New System.Windows.Forms.ComboBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.comboxFont = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.PrintCHNTICKETComboBox = New System.Windows.Forms.ComboBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTicketChn = New System.Windows.Forms.CheckBox
        Me.CheckBoxUnicodeTicket = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label57 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericUpDownEndTicket = New System.Windows.Forms.NumericUpDown
        Me.TextBoxPrnOneLineWordsN = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.PrintTaxDetailsCheckBox = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBoxTicketLang1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.CheckBoxPrint = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TabPageCustomer = New System.Windows.Forms.TabPage
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.PanelHead = New System.Windows.Forms.Panel
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBoxFoot1 = New System.Windows.Forms.TextBox
        Me.PrnNifAlways_CheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBoxCompanyName2 = New System.Windows.Forms.TextBox
        Me.TextBoxPhone = New System.Windows.Forms.TextBox
        Me.TextBoxFax = New System.Windows.Forms.TextBox
        Me.TextBoxRegion = New System.Windows.Forms.TextBox
        Me.TextBoxCity = New System.Windows.Forms.TextBox
        Me.TextBoxAdress = New System.Windows.Forms.TextBox
        Me.TextBoxPostalCode = New System.Windows.Forms.TextBox
        Me.TaxNoTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxCompanyName = New System.Windows.Forms.TextBox
        Me.TabPageOrders = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CheckBoxProductName = New System.Windows.Forms.CheckBox
        Me.CheckBoxProductID = New System.Windows.Forms.CheckBox
        Me.CheckBoxQuantity = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CheckBox3Units = New System.Windows.Forms.CheckBox
        Me.CheckBoxDoubleUnits = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.CheckBoxDiscount = New System.Windows.Forms.CheckBox
        Me.CheckBoxUnitPrice = New System.Windows.Forms.CheckBox
        Me.CheckBoxTax = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBoxFacturaNoStock = New System.Windows.Forms.CheckBox
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBoxShowPListWhen2SameBarcode = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoFillCash = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTodo100 = New System.Windows.Forms.CheckBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBoxDefaultAlmacen = New System.Windows.Forms.ComboBox
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.String1TextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Orders_CheckBoxDtoOnTicket = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAlbaranP = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFacturaP = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.TabPagePuchase = New System.Windows.Forms.TabPage
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBoxPucheseCount = New System.Windows.Forms.ComboBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.CheckBoxUse3UnitsPu = New System.Windows.Forms.CheckBox
        Me.CheckBoxDoubleUnitsPur = New System.Windows.Forms.CheckBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.CheckBoxBUnitPrice = New System.Windows.Forms.CheckBox
        Me.CheckBoxBDiscount = New System.Windows.Forms.CheckBox
        Me.CheckBoxBTax = New System.Windows.Forms.CheckBox
        Me.CheckBoxBProductID = New System.Windows.Forms.CheckBox
        Me.CheckBoxBQuantity = New System.Windows.Forms.CheckBox
        Me.CheckBoxBProductName = New System.Windows.Forms.CheckBox
        Me.CheckBox0NoImp = New System.Windows.Forms.CheckBox
        Me.TabPageProductStock = New System.Windows.Forms.TabPage
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.RemoteSyncSupplier_CheckBox82 = New System.Windows.Forms.CheckBox
        Me.RemoteSQL_CheckBox80 = New System.Windows.Forms.CheckBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.RemotePunto_CheckBox66 = New System.Windows.Forms.CheckBox
        Me.PUNTOServerDDNS_CheckBox65 = New System.Windows.Forms.CheckBox
        Me.PUNTOServer_Label79 = New System.Windows.Forms.Label
        Me.PUNTOServer_TextBox10 = New System.Windows.Forms.TextBox
        Me.SMSserverDDNS_CheckBox63 = New System.Windows.Forms.CheckBox
        Me.Stock_RemoteSQLStock_Label76 = New System.Windows.Forms.Label
        Me.SMSserver_TextBox9 = New System.Windows.Forms.TextBox
        Me.Stock_RemoteSQLStock_CheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDispPricePucharse = New System.Windows.Forms.CheckBox
        Me.CheckBoxStockEdit = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxStockAlert = New System.Windows.Forms.CheckBox
        Me.TabPageREG = New System.Windows.Forms.TabPage
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TextBox2010MBID = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelRegOnline = New System.Windows.Forms.LinkLabel
        Me.ButtonREG = New System.Windows.Forms.Button
        Me.TextBoxREG_Name = New System.Windows.Forms.TextBox
        Me.TextBoxREG_Key = New System.Windows.Forms.TextBox
        Me.TextBoxREG_ID = New System.Windows.Forms.TextBox
        Me.TabPageDBbackup = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.ButtonSQL1 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ButtonIMG = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.ButtonUpdateQueryReorderLevelZero = New System.Windows.Forms.Button
        Me.CheckBoxPStsta = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonClearDates = New System.Windows.Forms.Button
        Me.CheckBoxNoFapiao = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.CheckBoxShangpin = New System.Windows.Forms.CheckBox
        Me.RadioButtonAll = New System.Windows.Forms.RadioButton
        Me.CheckBoxKuhu = New System.Windows.Forms.CheckBox
        Me.RadioButtonCusTim = New System.Windows.Forms.RadioButton
        Me.CheckBoxXiaoshoutongji = New System.Windows.Forms.CheckBox
        Me.CheckBoxJinhuoTongji = New System.Windows.Forms.CheckBox
        Me.CheckBoxFeiyong = New System.Windows.Forms.CheckBox
        Me.CheckBoxKucun = New System.Windows.Forms.CheckBox
        Me.CheckBoxJinhuo = New System.Windows.Forms.CheckBox
        Me.CheckBoxDaijinquan = New System.Windows.Forms.CheckBox
        Me.CheckBoxXiaoshou = New System.Windows.Forms.CheckBox
        Me.TabPageDBAdmin = New System.Windows.Forms.TabPage
        Me.CheckBoxAutobak = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumericUpDownAutobakNumber = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.NumericUpDownAutobakDay = New System.Windows.Forms.NumericUpDown
        Me.ButtonDelFile = New System.Windows.Forms.Button
        Me.ButtonRestore = New System.Windows.Forms.Button
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ComboBoxDBbakList = New System.Windows.Forms.ComboBox
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.OpenFileDialogNet = New System.Windows.Forms.OpenFileDialog
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
        Me.PurchaseTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
        Me.StringTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter
        Me.TransStringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransStringTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.TransStringTableAdapter
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Label4 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label144 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label69 = New System.Windows.Forms.Label
        Label70 = New System.Windows.Forms.Label
        Label82 = New System.Windows.Forms.Label
        Label81 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPageNormal.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSP_NumericUpDownSerialPortNames, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrint.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTicket.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEndTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageCustomer.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHead.SuspendLayout()
        Me.TabPageOrders.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDownAlbaranP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFacturaP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePuchase.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.TabPageProductStock.SuspendLayout()
        Me.TabPageREG.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPageDBbackup.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageDBAdmin.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label10
        '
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
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        AddHandler Label13.Click, AddressOf Me.Label13_Click
        '
        'Label144
        '
        resources.ApplyResources(Label144, "Label144")
        Label144.ForeColor = System.Drawing.Color.Red
        Label144.Name = "Label144"
        AddHandler Label144.Click, AddressOf Me.Label14_Click
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        AddHandler Label15.Click, AddressOf Me.Label15_Click
        '
        'Label42
        '
        resources.ApplyResources(Label42, "Label42")
        Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Label42.Name = "Label42"
        '
        'Label48
        '
        resources.ApplyResources(Label48, "Label48")
        Label48.Name = "Label48"
        '
        'Label33
        '
        resources.ApplyResources(Label33, "Label33")
        Label33.Name = "Label33"
        '
        'Label69
        '
        resources.ApplyResources(Label69, "Label69")
        Label69.Name = "Label69"
        '
        'Label70
        '
        resources.ApplyResources(Label70, "Label70")
        Label70.Name = "Label70"
        '
        'Label82
        '
        resources.ApplyResources(Label82, "Label82")
        Label82.Name = "Label82"
        '
        'Label81
        '
        resources.ApplyResources(Label81, "Label81")
        Label81.ForeColor = System.Drawing.Color.Red
        Label81.Name = "Label81"
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageNormal)
        Me.TabControl1.Controls.Add(Me.TabPagePrint)
        Me.TabControl1.Controls.Add(Me.TabPageCustomer)
        Me.TabControl1.Controls.Add(Me.TabPageOrders)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPagePuchase)
        Me.TabControl1.Controls.Add(Me.TabPageProductStock)
        Me.TabControl1.Controls.Add(Me.TabPageREG)
        Me.TabControl1.Controls.Add(Me.TabPageDBbackup)
        Me.TabControl1.Controls.Add(Me.TabPageDBAdmin)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPageNormal
        '
        Me.TabPageNormal.Controls.Add(Me.GroupBox11)
        Me.TabPageNormal.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPageNormal, "TabPageNormal")
        Me.TabPageNormal.Name = "TabPageNormal"
        Me.TabPageNormal.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBoxLockTaxStyle)
        Me.GroupBox11.Controls.Add(Me.EditOrdersNoModifySalerCheckBox)
        Me.GroupBox11.Controls.Add(Me.TaxTypeToAllTypeCheckBox)
        Me.GroupBox11.Controls.Add(Me.CheckBox31)
        Me.GroupBox11.Controls.Add(Me.CheckBox81)
        Me.GroupBox11.Controls.Add(Me.CheckBox74)
        Me.GroupBox11.Controls.Add(Me.CheckBox64)
        Me.GroupBox11.Controls.Add(Me.CheckBox49)
        Me.GroupBox11.Controls.Add(Me.CheckBox47)
        Me.GroupBox11.Controls.Add(Me.CheckBox48)
        Me.GroupBox11.Controls.Add(Me.CheckBox51)
        Me.GroupBox11.Controls.Add(Me.Label72)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox11.Controls.Add(Me.Label71)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.ComboBoxLanguage)
        Me.GroupBox11.Controls.Add(Me.CheckBox53)
        Me.GroupBox11.Controls.Add(Me.LabelLanguage)
        Me.GroupBox11.Controls.Add(Me.CheckBox45)
        Me.GroupBox11.Controls.Add(Me.CheckBoxMultiUser)
        Me.GroupBox11.Controls.Add(Me.CheckBox28)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.MinimaToSysbarCheckBox)
        Me.GroupBox11.Controls.Add(Me.TaxTypeComboBox)
        Me.GroupBox11.Controls.Add(Me.CheckBox16)
        Me.GroupBox11.Controls.Add(Me.AutoOpenSaleWindowCheckBox)
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Controls.Add(Me.AutoLoginCheckBox)
        Me.GroupBox11.Controls.Add(Me.TextBoxINVOICE_PERCENTN)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'CheckBoxLockTaxStyle
        '
        resources.ApplyResources(Me.CheckBoxLockTaxStyle, "CheckBoxLockTaxStyle")
        Me.CheckBoxLockTaxStyle.Checked = My.MySettings.Default.LockTaxStyle
        Me.CheckBoxLockTaxStyle.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LockTaxStyle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxLockTaxStyle.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxLockTaxStyle.Name = "CheckBoxLockTaxStyle"
        Me.CheckBoxLockTaxStyle.UseVisualStyleBackColor = True
        '
        'EditOrdersNoModifySalerCheckBox
        '
        resources.ApplyResources(Me.EditOrdersNoModifySalerCheckBox, "EditOrdersNoModifySalerCheckBox")
        Me.EditOrdersNoModifySalerCheckBox.Checked = My.MySettings.Default.EditOrdersNoModifySaler
        Me.EditOrdersNoModifySalerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EditOrdersNoModifySaler", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EditOrdersNoModifySalerCheckBox.Name = "EditOrdersNoModifySalerCheckBox"
        Me.EditOrdersNoModifySalerCheckBox.UseVisualStyleBackColor = True
        '
        'TaxTypeToAllTypeCheckBox
        '
        Me.TaxTypeToAllTypeCheckBox.Checked = My.MySettings.Default.TaxTypeToAllType
        Me.TaxTypeToAllTypeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TaxTypeToAllType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TaxTypeToAllTypeCheckBox, "TaxTypeToAllTypeCheckBox")
        Me.TaxTypeToAllTypeCheckBox.Name = "TaxTypeToAllTypeCheckBox"
        Me.TaxTypeToAllTypeCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Checked = My.MySettings.Default.product_food
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "product_food", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.Checked = My.MySettings.Default.ImpValeCid1
        Me.CheckBox81.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpValeCid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        resources.ApplyResources(Me.CheckBox74, "CheckBox74")
        Me.CheckBox74.Checked = My.MySettings.Default.UseDoublePassword
        Me.CheckBox74.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseDoublePassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.Checked = My.MySettings.Default.Lote
        Me.CheckBox64.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Lote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.Checked = My.MySettings.Default.DebugDispSQL
        Me.CheckBox49.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DebugDispSQL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.Checked = My.MySettings.Default.CajeroNoOption
        Me.CheckBox47.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CajeroNoOption", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.Checked = My.MySettings.Default.StartWaitSqlArriveb
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StartWaitSqlArriveb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.Checked = My.MySettings.Default.CashDCtrlByAdmin
        Me.CheckBox51.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CashDCtrlByAdmin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DefaultPriceValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Value = My.MySettings.Default.DefaultPriceValue
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBoxLanguage
        '
        resources.ApplyResources(Me.ComboBoxLanguage, "ComboBoxLanguage")
        Me.ComboBoxLanguage.FormattingEnabled = True
        Me.ComboBoxLanguage.Items.AddRange(New Object() {resources.GetString("ComboBoxLanguage.Items"), resources.GetString("ComboBoxLanguage.Items1"), resources.GetString("ComboBoxLanguage.Items2")})
        Me.ComboBoxLanguage.Name = "ComboBoxLanguage"
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.Checked = My.MySettings.Default.RunOnly
        Me.CheckBox53.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RunOnly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'LabelLanguage
        '
        resources.ApplyResources(Me.LabelLanguage, "LabelLanguage")
        Me.LabelLanguage.Name = "LabelLanguage"
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.Checked = My.MySettings.Default.cus_Dadi
        Me.CheckBox45.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "cus_Dadi", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBoxMultiUser
        '
        resources.ApplyResources(Me.CheckBoxMultiUser, "CheckBoxMultiUser")
        Me.CheckBoxMultiUser.Checked = My.MySettings.Default.MultiUser
        Me.CheckBoxMultiUser.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MultiUser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxMultiUser.Name = "CheckBoxMultiUser"
        Me.CheckBoxMultiUser.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Checked = My.MySettings.Default.OrderReportFillAll
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReportFillAll", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'MinimaToSysbarCheckBox
        '
        resources.ApplyResources(Me.MinimaToSysbarCheckBox, "MinimaToSysbarCheckBox")
        Me.MinimaToSysbarCheckBox.Checked = My.MySettings.Default.MinimaToSysbar
        Me.MinimaToSysbarCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MinimaToSysbar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MinimaToSysbarCheckBox.Name = "MinimaToSysbarCheckBox"
        Me.MinimaToSysbarCheckBox.UseVisualStyleBackColor = True
        '
        'TaxTypeComboBox
        '
        Me.TaxTypeComboBox.DisplayMember = "TaxType"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Items.AddRange(New Object() {resources.GetString("TaxTypeComboBox.Items"), resources.GetString("TaxTypeComboBox.Items1"), resources.GetString("TaxTypeComboBox.Items2"), resources.GetString("TaxTypeComboBox.Items3"), resources.GetString("TaxTypeComboBox.Items4"), resources.GetString("TaxTypeComboBox.Items5")})
        resources.ApplyResources(Me.TaxTypeComboBox, "TaxTypeComboBox")
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Checked = My.MySettings.Default.V_Stock
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "V_Stock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'AutoOpenSaleWindowCheckBox
        '
        resources.ApplyResources(Me.AutoOpenSaleWindowCheckBox, "AutoOpenSaleWindowCheckBox")
        Me.AutoOpenSaleWindowCheckBox.Checked = My.MySettings.Default.AutoOpenSaleWindow
        Me.AutoOpenSaleWindowCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoOpenSaleWindow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoOpenSaleWindowCheckBox.Name = "AutoOpenSaleWindowCheckBox"
        Me.AutoOpenSaleWindowCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Checked = My.MySettings.Default.ShiPinBaoZhiQi
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShiPinBaoZhiQi", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'AutoLoginCheckBox
        '
        resources.ApplyResources(Me.AutoLoginCheckBox, "AutoLoginCheckBox")
        Me.AutoLoginCheckBox.Checked = My.MySettings.Default.AutoLogin
        Me.AutoLoginCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoLogin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoLoginCheckBox.Name = "AutoLoginCheckBox"
        Me.AutoLoginCheckBox.UseVisualStyleBackColor = True
        '
        'TextBoxINVOICE_PERCENTN
        '
        Me.TextBoxINVOICE_PERCENTN.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "INVOICE_PERCENT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxINVOICE_PERCENTN, "TextBoxINVOICE_PERCENTN")
        Me.TextBoxINVOICE_PERCENTN.Name = "TextBoxINVOICE_PERCENTN"
        Me.TextBoxINVOICE_PERCENTN.Value = My.MySettings.Default.INVOICE_PERCENT
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.DSP_ListBoxSerialPortNames)
        Me.GroupBox1.Controls.Add(Me.DSP_Label29COM)
        Me.GroupBox1.Controls.Add(Me.DSP_ButtonTestDisp)
        Me.GroupBox1.Controls.Add(Me.DSP_Label23)
        Me.GroupBox1.Controls.Add(Me.DSP_TextBoxTestDisp)
        Me.GroupBox1.Controls.Add(Me.DSP_ComboBoxCashCom)
        Me.GroupBox1.Controls.Add(Me.DSP_NumericUpDownSerialPortNames)
        Me.GroupBox1.Controls.Add(Me.DSP_ButtonTestCashCom)
        Me.GroupBox1.Controls.Add(Me.DSP_ComboBoxDSPType)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DSPLine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = My.MySettings.Default.DSPLine
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'DSP_ListBoxSerialPortNames
        '
        resources.ApplyResources(Me.DSP_ListBoxSerialPortNames, "DSP_ListBoxSerialPortNames")
        Me.DSP_ListBoxSerialPortNames.FormattingEnabled = True
        Me.DSP_ListBoxSerialPortNames.Name = "DSP_ListBoxSerialPortNames"
        '
        'DSP_Label29COM
        '
        resources.ApplyResources(Me.DSP_Label29COM, "DSP_Label29COM")
        Me.DSP_Label29COM.Name = "DSP_Label29COM"
        '
        'DSP_ButtonTestDisp
        '
        resources.ApplyResources(Me.DSP_ButtonTestDisp, "DSP_ButtonTestDisp")
        Me.DSP_ButtonTestDisp.Name = "DSP_ButtonTestDisp"
        Me.DSP_ButtonTestDisp.UseVisualStyleBackColor = True
        '
        'DSP_Label23
        '
        resources.ApplyResources(Me.DSP_Label23, "DSP_Label23")
        Me.DSP_Label23.Name = "DSP_Label23"
        '
        'DSP_TextBoxTestDisp
        '
        resources.ApplyResources(Me.DSP_TextBoxTestDisp, "DSP_TextBoxTestDisp")
        Me.DSP_TextBoxTestDisp.Name = "DSP_TextBoxTestDisp"
        '
        'DSP_ComboBoxCashCom
        '
        resources.ApplyResources(Me.DSP_ComboBoxCashCom, "DSP_ComboBoxCashCom")
        Me.DSP_ComboBoxCashCom.FormattingEnabled = True
        Me.DSP_ComboBoxCashCom.Name = "DSP_ComboBoxCashCom"
        '
        'DSP_NumericUpDownSerialPortNames
        '
        resources.ApplyResources(Me.DSP_NumericUpDownSerialPortNames, "DSP_NumericUpDownSerialPortNames")
        Me.DSP_NumericUpDownSerialPortNames.Name = "DSP_NumericUpDownSerialPortNames"
        Me.DSP_NumericUpDownSerialPortNames.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'DSP_ButtonTestCashCom
        '
        resources.ApplyResources(Me.DSP_ButtonTestCashCom, "DSP_ButtonTestCashCom")
        Me.DSP_ButtonTestCashCom.Name = "DSP_ButtonTestCashCom"
        Me.DSP_ButtonTestCashCom.UseVisualStyleBackColor = True
        '
        'DSP_ComboBoxDSPType
        '
        Me.DSP_ComboBoxDSPType.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DSPType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSP_ComboBoxDSPType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.DSP_ComboBoxDSPType, "DSP_ComboBoxDSPType")
        Me.DSP_ComboBoxDSPType.FormattingEnabled = True
        Me.DSP_ComboBoxDSPType.Items.AddRange(New Object() {resources.GetString("DSP_ComboBoxDSPType.Items"), resources.GetString("DSP_ComboBoxDSPType.Items1")})
        Me.DSP_ComboBoxDSPType.Name = "DSP_ComboBoxDSPType"
        Me.DSP_ComboBoxDSPType.Text = My.MySettings.Default.DSPType
        '
        'TabPagePrint
        '
        Me.TabPagePrint.Controls.Add(Me.Panel1)
        Me.TabPagePrint.Controls.Add(Me.GroupBoxTicket)
        Me.TabPagePrint.Controls.Add(Me.Label28)
        Me.TabPagePrint.Controls.Add(Me.CheckBoxPrint)
        Me.TabPagePrint.Controls.Add(Me.CheckBox34)
        Me.TabPagePrint.Controls.Add(Me.Label59)
        resources.ApplyResources(Me.TabPagePrint, "TabPagePrint")
        Me.TabPagePrint.Name = "TabPagePrint"
        Me.TabPagePrint.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.LabelDate)
        Me.Panel1.Controls.Add(Me.ComboBoxDate)
        Me.Panel1.Controls.Add(Me.CheckBoxPrnA4)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.PrintA4ComboBox)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBoxPRINT_PREVIEW)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label16)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = My.MySettings.Default.A4AlbarabPrintHead
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4AlbarabPrintHead", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = My.MySettings.Default.DiamelBits
        '
        'LabelDate
        '
        resources.ApplyResources(Me.LabelDate, "LabelDate")
        Me.LabelDate.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelDate.Name = "LabelDate"
        '
        'ComboBoxDate
        '
        Me.ComboBoxDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxDate, "ComboBoxDate")
        Me.ComboBoxDate.FormattingEnabled = True
        Me.ComboBoxDate.Items.AddRange(New Object() {resources.GetString("ComboBoxDate.Items"), resources.GetString("ComboBoxDate.Items1"), resources.GetString("ComboBoxDate.Items2")})
        Me.ComboBoxDate.Name = "ComboBoxDate"
        '
        'CheckBoxPrnA4
        '
        resources.ApplyResources(Me.CheckBoxPrnA4, "CheckBoxPrnA4")
        Me.CheckBoxPrnA4.Checked = My.MySettings.Default.PrnA4
        Me.CheckBoxPrnA4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrnA4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnA4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrnA4.Name = "CheckBoxPrnA4"
        Me.CheckBoxPrnA4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'PrintA4ComboBox
        '
        Me.PrintA4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.PrintA4ComboBox, "PrintA4ComboBox")
        Me.PrintA4ComboBox.FormattingEnabled = True
        Me.PrintA4ComboBox.Name = "PrintA4ComboBox"
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Checked = My.MySettings.Default.TicketCantDemil
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketCantDemil", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBoxPRINT_PREVIEW
        '
        resources.ApplyResources(Me.CheckBoxPRINT_PREVIEW, "CheckBoxPRINT_PREVIEW")
        Me.CheckBoxPRINT_PREVIEW.Checked = My.MySettings.Default.PRINT_PREVIEW
        Me.CheckBoxPRINT_PREVIEW.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PRINT_PREVIEW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPRINT_PREVIEW.Name = "CheckBoxPRINT_PREVIEW"
        Me.CheckBoxPRINT_PREVIEW.UseVisualStyleBackColor = True
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'GroupBoxTicket
        '
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox7)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox83)
        Me.GroupBoxTicket.Controls.Add(Me.ComboBoxCashDrawer)
        Me.GroupBoxTicket.Controls.Add(Me.LinkLabel4)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox76)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox73)
        Me.GroupBoxTicket.Controls.Add(Me.ComboBoxDirectPrint)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox57)
        Me.GroupBoxTicket.Controls.Add(Me.Panel2)
        Me.GroupBoxTicket.Controls.Add(Me.Button1)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox30)
        Me.GroupBoxTicket.Controls.Add(Me.LinkLabel2)
        Me.GroupBoxTicket.Controls.Add(Me.Label57)
        Me.GroupBoxTicket.Controls.Add(Me.NumericUpDown3)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox44)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox25)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox23)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox22)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox21)
        Me.GroupBoxTicket.Controls.Add(Me.LinkLabel1)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox20)
        Me.GroupBoxTicket.Controls.Add(Me.CheckBox9)
        Me.GroupBoxTicket.Controls.Add(Me.Label21)
        Me.GroupBoxTicket.Controls.Add(Me.NumericUpDownEndTicket)
        Me.GroupBoxTicket.Controls.Add(Me.TextBoxPrnOneLineWordsN)
        Me.GroupBoxTicket.Controls.Add(Me.Label53)
        Me.GroupBoxTicket.Controls.Add(Me.PrintTaxDetailsCheckBox)
        Me.GroupBoxTicket.Controls.Add(Me.Label18)
        Me.GroupBoxTicket.Controls.Add(Me.ComboBoxTicketLang1)
        Me.GroupBoxTicket.Controls.Add(Me.Label2)
        Me.GroupBoxTicket.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.GroupBoxTicket, "GroupBoxTicket")
        Me.GroupBoxTicket.Name = "GroupBoxTicket"
        Me.GroupBoxTicket.TabStop = False
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Checked = My.MySettings.Default.ImpAllNO
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpAllNO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        resources.ApplyResources(Me.CheckBox83, "CheckBox83")
        Me.CheckBox83.Checked = My.MySettings.Default.CheckBoxTaxDetailsAlb
        Me.CheckBox83.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxTaxDetailsAlb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'ComboBoxCashDrawer
        '
        Me.ComboBoxCashDrawer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CashDrawer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxCashDrawer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCashDrawer, "ComboBoxCashDrawer")
        Me.ComboBoxCashDrawer.FormattingEnabled = True
        Me.ComboBoxCashDrawer.Items.AddRange(New Object() {resources.GetString("ComboBoxCashDrawer.Items"), resources.GetString("ComboBoxCashDrawer.Items1"), resources.GetString("ComboBoxCashDrawer.Items2"), resources.GetString("ComboBoxCashDrawer.Items3"), resources.GetString("ComboBoxCashDrawer.Items4")})
        Me.ComboBoxCashDrawer.Name = "ComboBoxCashDrawer"
        Me.ComboBoxCashDrawer.Text = My.MySettings.Default.CashDrawer
        '
        'LinkLabel4
        '
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'CheckBox76
        '
        resources.ApplyResources(Me.CheckBox76, "CheckBox76")
        Me.CheckBox76.Checked = My.MySettings.Default.Imp3Units
        Me.CheckBox76.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Imp3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        resources.ApplyResources(Me.CheckBox73, "CheckBox73")
        Me.CheckBox73.Checked = My.MySettings.Default.OrdersTicketDetailsNoIncTax
        Me.CheckBox73.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersTicketDetailsNoIncTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'ComboBoxDirectPrint
        '
        Me.ComboBoxDirectPrint.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DirectPrint_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ComboBoxDirectPrint, "ComboBoxDirectPrint")
        Me.ComboBoxDirectPrint.FormattingEnabled = True
        Me.ComboBoxDirectPrint.Name = "ComboBoxDirectPrint"
        Me.ComboBoxDirectPrint.Text = My.MySettings.Default.DirectPrint_Port
        '
        'CheckBox57
        '
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.Checked = My.MySettings.Default.ComInicio
        Me.CheckBox57.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ComInicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.NumericUpDown18)
        Me.Panel2.Controls.Add(Me.NumericUpDown17)
        Me.Panel2.Controls.Add(Me.comboxFont)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.CheckBox39)
        Me.Panel2.Controls.Add(Me.PrintCHNTICKETComboBox)
        Me.Panel2.Controls.Add(Me.CheckBox38)
        Me.Panel2.Controls.Add(Me.CheckBoxTicketChn)
        Me.Panel2.Controls.Add(Me.CheckBoxUnicodeTicket)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CookFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = My.MySettings.Default.CookFontSize
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ChnTicketCusSpace", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = My.MySettings.Default.ChnTicketCusSpace
        '
        'comboxFont
        '
        Me.comboxFont.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ChnTicketDefaultFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.comboxFont.FormattingEnabled = True
        resources.ApplyResources(Me.comboxFont, "comboxFont")
        Me.comboxFont.Name = "comboxFont"
        Me.comboxFont.Text = My.MySettings.Default.ChnTicketDefaultFont
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.Checked = My.MySettings.Default.PrnTicketSplit2
        Me.CheckBox39.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketSplit2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'PrintCHNTICKETComboBox
        '
        Me.PrintCHNTICKETComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.PrintCHNTICKETComboBox, "PrintCHNTICKETComboBox")
        Me.PrintCHNTICKETComboBox.FormattingEnabled = True
        Me.PrintCHNTICKETComboBox.Name = "PrintCHNTICKETComboBox"
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.Checked = My.MySettings.Default.PrnTicketSplit
        Me.CheckBox38.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketSplit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBoxTicketChn
        '
        resources.ApplyResources(Me.CheckBoxTicketChn, "CheckBoxTicketChn")
        Me.CheckBoxTicketChn.Checked = My.MySettings.Default.TicketChn
        Me.CheckBoxTicketChn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketChn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxTicketChn.Name = "CheckBoxTicketChn"
        Me.CheckBoxTicketChn.UseVisualStyleBackColor = True
        '
        'CheckBoxUnicodeTicket
        '
        resources.ApplyResources(Me.CheckBoxUnicodeTicket, "CheckBoxUnicodeTicket")
        Me.CheckBoxUnicodeTicket.Checked = My.MySettings.Default.PrnTicketUnicode
        Me.CheckBoxUnicodeTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketUnicode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUnicodeTicket.Name = "CheckBoxUnicodeTicket"
        Me.CheckBoxUnicodeTicket.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Checked = My.MySettings.Default.prnLPT
        Me.CheckBox30.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnLPT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.LinkColor = System.Drawing.Color.MidnightBlue
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "POS_OutTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = My.MySettings.Default.POS_OutTime
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.Checked = My.MySettings.Default.prnTicketNoFormat
        Me.CheckBox44.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketNoFormat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.Checked = My.MySettings.Default.prnTicketUserCode
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketUserCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.Checked = My.MySettings.Default.prnCashOpenDelay
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnCashOpenDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Checked = My.MySettings.Default.prnTicketFootDto
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnTicketFootDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.Checked = My.MySettings.Default.PrnTicketFac
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketFac", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.Checked = My.MySettings.Default.PrnTicketCountTotal
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketCountTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Checked = My.MySettings.Default.TicketNew
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketNew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'NumericUpDownEndTicket
        '
        resources.ApplyResources(Me.NumericUpDownEndTicket, "NumericUpDownEndTicket")
        Me.NumericUpDownEndTicket.Name = "NumericUpDownEndTicket"
        '
        'TextBoxPrnOneLineWordsN
        '
        resources.ApplyResources(Me.TextBoxPrnOneLineWordsN, "TextBoxPrnOneLineWordsN")
        Me.TextBoxPrnOneLineWordsN.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.TextBoxPrnOneLineWordsN.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBoxPrnOneLineWordsN.Name = "TextBoxPrnOneLineWordsN"
        Me.TextBoxPrnOneLineWordsN.Value = New Decimal(New Integer() {42, 0, 0, 0})
        Me.TextBoxPrnOneLineWordsN.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PrnOneLineWords", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label53.Name = "Label53"
        '
        'PrintTaxDetailsCheckBox
        '
        resources.ApplyResources(Me.PrintTaxDetailsCheckBox, "PrintTaxDetailsCheckBox")
        Me.PrintTaxDetailsCheckBox.Checked = My.MySettings.Default.PrintTaxDetails
        Me.PrintTaxDetailsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintTaxDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrintTaxDetailsCheckBox.Name = "PrintTaxDetailsCheckBox"
        Me.PrintTaxDetailsCheckBox.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'ComboBoxTicketLang1
        '
        Me.ComboBoxTicketLang1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTicketLang1, "ComboBoxTicketLang1")
        Me.ComboBoxTicketLang1.FormattingEnabled = True
        Me.ComboBoxTicketLang1.Items.AddRange(New Object() {resources.GetString("ComboBoxTicketLang1.Items"), resources.GetString("ComboBoxTicketLang1.Items1"), resources.GetString("ComboBoxTicketLang1.Items2"), resources.GetString("ComboBoxTicketLang1.Items3")})
        Me.ComboBoxTicketLang1.Name = "ComboBoxTicketLang1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'CheckBoxPrint
        '
        resources.ApplyResources(Me.CheckBoxPrint, "CheckBoxPrint")
        Me.CheckBoxPrint.Checked = My.MySettings.Default.PrintTicket
        Me.CheckBoxPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrint.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintTicket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrint.Name = "CheckBoxPrint"
        Me.CheckBoxPrint.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Checked = My.MySettings.Default.AskPrn
        Me.CheckBox34.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AskPrn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label59.Name = "Label59"
        '
        'TabPageCustomer
        '
        Me.TabPageCustomer.Controls.Add(Label70)
        Me.TabPageCustomer.Controls.Add(Label69)
        Me.TabPageCustomer.Controls.Add(Me.NumericUpDown5)
        Me.TabPageCustomer.Controls.Add(Me.PanelHead)
        resources.ApplyResources(Me.TabPageCustomer, "TabPageCustomer")
        Me.TabPageCustomer.Name = "TabPageCustomer"
        Me.TabPageCustomer.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "prn_LPTFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = My.MySettings.Default.prn_LPTFont
        '
        'PanelHead
        '
        Me.PanelHead.Controls.Add(Me.TextBox9)
        Me.PanelHead.Controls.Add(Me.Button2)
        Me.PanelHead.Controls.Add(Me.CheckBox68)
        Me.PanelHead.Controls.Add(Me.TextBox5)
        Me.PanelHead.Controls.Add(Me.Button7)
        Me.PanelHead.Controls.Add(Me.TextBoxFoot1)
        Me.PanelHead.Controls.Add(Me.PrnNifAlways_CheckBox)
        Me.PanelHead.Controls.Add(Me.CheckBox27)
        Me.PanelHead.Controls.Add(Me.CheckBox26)
        Me.PanelHead.Controls.Add(Me.TextBox3)
        Me.PanelHead.Controls.Add(Label33)
        Me.PanelHead.Controls.Add(Me.TextBox2)
        Me.PanelHead.Controls.Add(Label48)
        Me.PanelHead.Controls.Add(Me.TextBoxCompanyName2)
        Me.PanelHead.Controls.Add(Label12)
        Me.PanelHead.Controls.Add(Me.TextBoxPhone)
        Me.PanelHead.Controls.Add(Label4)
        Me.PanelHead.Controls.Add(Me.TextBoxFax)
        Me.PanelHead.Controls.Add(Label8)
        Me.PanelHead.Controls.Add(Me.TextBoxRegion)
        Me.PanelHead.Controls.Add(Label7)
        Me.PanelHead.Controls.Add(Me.TextBoxCity)
        Me.PanelHead.Controls.Add(Label6)
        Me.PanelHead.Controls.Add(Me.TextBoxAdress)
        Me.PanelHead.Controls.Add(Label5)
        Me.PanelHead.Controls.Add(Me.TextBoxPostalCode)
        Me.PanelHead.Controls.Add(Label10)
        Me.PanelHead.Controls.Add(Me.TaxNoTextBox)
        Me.PanelHead.Controls.Add(Label11)
        Me.PanelHead.Controls.Add(Me.TextBoxCompanyName)
        resources.ApplyResources(Me.PanelHead, "PanelHead")
        Me.PanelHead.Name = "PanelHead"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PrnTicketIvaDEF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Text = My.MySettings.Default.PrnTicketIvaDEF
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        resources.ApplyResources(Me.CheckBox68, "CheckBox68")
        Me.CheckBox68.Checked = My.MySettings.Default.PrnHead2WhenFac
        Me.CheckBox68.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox68.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnHead2WhenFac", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "NewVV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = My.MySettings.Default.NewVV
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBoxFoot1
        '
        Me.TextBoxFoot1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "foot_txt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxFoot1, "TextBoxFoot1")
        Me.TextBoxFoot1.Name = "TextBoxFoot1"
        Me.TextBoxFoot1.Text = My.MySettings.Default.foot_txt
        '
        'PrnNifAlways_CheckBox
        '
        resources.ApplyResources(Me.PrnNifAlways_CheckBox, "PrnNifAlways_CheckBox")
        Me.PrnNifAlways_CheckBox.Checked = My.MySettings.Default.PrnNifAlways
        Me.PrnNifAlways_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnNifAlways", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrnNifAlways_CheckBox.Name = "PrnNifAlways_CheckBox"
        Me.PrnNifAlways_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Checked = My.MySettings.Default.PrnHead1
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnHead1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Checked = My.MySettings.Default.PrnHead2
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnHead2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CIF_text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = My.MySettings.Default.CIF_text
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PrnTicketIvaInclu", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = My.MySettings.Default.PrnTicketIvaInclu
        '
        'TextBoxCompanyName2
        '
        Me.TextBoxCompanyName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CompanyName2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxCompanyName2, "TextBoxCompanyName2")
        Me.TextBoxCompanyName2.Name = "TextBoxCompanyName2"
        Me.TextBoxCompanyName2.Text = My.MySettings.Default.CompanyName2
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Phone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxPhone, "TextBoxPhone")
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.Text = My.MySettings.Default.Phone
        '
        'TextBoxFax
        '
        Me.TextBoxFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxFax, "TextBoxFax")
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Text = My.MySettings.Default.Fax
        '
        'TextBoxRegion
        '
        Me.TextBoxRegion.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Region", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxRegion, "TextBoxRegion")
        Me.TextBoxRegion.Name = "TextBoxRegion"
        Me.TextBoxRegion.Text = My.MySettings.Default.Region
        '
        'TextBoxCity
        '
        Me.TextBoxCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "City", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxCity, "TextBoxCity")
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Text = My.MySettings.Default.City
        '
        'TextBoxAdress
        '
        Me.TextBoxAdress.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Adress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxAdress, "TextBoxAdress")
        Me.TextBoxAdress.Name = "TextBoxAdress"
        Me.TextBoxAdress.Text = My.MySettings.Default.Adress
        '
        'TextBoxPostalCode
        '
        Me.TextBoxPostalCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PostalCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxPostalCode, "TextBoxPostalCode")
        Me.TextBoxPostalCode.Name = "TextBoxPostalCode"
        Me.TextBoxPostalCode.Text = My.MySettings.Default.PostalCode
        '
        'TaxNoTextBox
        '
        Me.TaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TaxNo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TaxNoTextBox, "TaxNoTextBox")
        Me.TaxNoTextBox.Name = "TaxNoTextBox"
        Me.TaxNoTextBox.ReadOnly = True
        Me.TaxNoTextBox.Text = My.MySettings.Default.TaxNo
        '
        'TextBoxCompanyName
        '
        Me.TextBoxCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CompanyName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxCompanyName, "TextBoxCompanyName")
        Me.TextBoxCompanyName.Name = "TextBoxCompanyName"
        Me.TextBoxCompanyName.Text = My.MySettings.Default.CompanyName
        '
        'TabPageOrders
        '
        Me.TabPageOrders.Controls.Add(Me.GroupBox10)
        Me.TabPageOrders.Controls.Add(Me.GroupBox6)
        Me.TabPageOrders.Controls.Add(Me.GroupBox16)
        Me.TabPageOrders.Controls.Add(Me.GroupBox14)
        resources.ApplyResources(Me.TabPageOrders, "TabPageOrders")
        Me.TabPageOrders.Name = "TabPageOrders"
        Me.TabPageOrders.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.CheckBoxProductName)
        Me.GroupBox10.Controls.Add(Me.CheckBoxProductID)
        Me.GroupBox10.Controls.Add(Me.CheckBoxQuantity)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.CheckBox3Units)
        Me.GroupBox10.Controls.Add(Me.CheckBoxDoubleUnits)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.CheckBoxDiscount)
        Me.GroupBox10.Controls.Add(Me.CheckBoxUnitPrice)
        Me.GroupBox10.Controls.Add(Me.CheckBoxTax)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'CheckBoxProductName
        '
        resources.ApplyResources(Me.CheckBoxProductName, "CheckBoxProductName")
        Me.CheckBoxProductName.Checked = My.MySettings.Default.ProductName
        Me.CheckBoxProductName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductName.Name = "CheckBoxProductName"
        Me.CheckBoxProductName.UseVisualStyleBackColor = True
        '
        'CheckBoxProductID
        '
        resources.ApplyResources(Me.CheckBoxProductID, "CheckBoxProductID")
        Me.CheckBoxProductID.Checked = My.MySettings.Default.ProductID
        Me.CheckBoxProductID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxProductID.Name = "CheckBoxProductID"
        Me.CheckBoxProductID.UseVisualStyleBackColor = True
        '
        'CheckBoxQuantity
        '
        resources.ApplyResources(Me.CheckBoxQuantity, "CheckBoxQuantity")
        Me.CheckBoxQuantity.Checked = My.MySettings.Default.Quantity
        Me.CheckBoxQuantity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQuantity.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Quantity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxQuantity.Name = "CheckBoxQuantity"
        Me.CheckBoxQuantity.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'CheckBox3Units
        '
        resources.ApplyResources(Me.CheckBox3Units, "CheckBox3Units")
        Me.CheckBox3Units.Checked = My.MySettings.Default.Use3Units
        Me.CheckBox3Units.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3Units.Name = "CheckBox3Units"
        Me.CheckBox3Units.UseVisualStyleBackColor = True
        '
        'CheckBoxDoubleUnits
        '
        resources.ApplyResources(Me.CheckBoxDoubleUnits, "CheckBoxDoubleUnits")
        Me.CheckBoxDoubleUnits.Checked = My.MySettings.Default.DoubleUnits
        Me.CheckBoxDoubleUnits.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DoubleUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDoubleUnits.Name = "CheckBoxDoubleUnits"
        Me.CheckBoxDoubleUnits.UseVisualStyleBackColor = True
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'CheckBoxDiscount
        '
        resources.ApplyResources(Me.CheckBoxDiscount, "CheckBoxDiscount")
        Me.CheckBoxDiscount.Checked = My.MySettings.Default.Discount
        Me.CheckBoxDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Discount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDiscount.Name = "CheckBoxDiscount"
        Me.CheckBoxDiscount.UseVisualStyleBackColor = True
        '
        'CheckBoxUnitPrice
        '
        resources.ApplyResources(Me.CheckBoxUnitPrice, "CheckBoxUnitPrice")
        Me.CheckBoxUnitPrice.Checked = My.MySettings.Default.UnitPrice
        Me.CheckBoxUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UnitPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUnitPrice.Name = "CheckBoxUnitPrice"
        Me.CheckBoxUnitPrice.UseVisualStyleBackColor = True
        '
        'CheckBoxTax
        '
        resources.ApplyResources(Me.CheckBoxTax, "CheckBoxTax")
        Me.CheckBoxTax.Checked = My.MySettings.Default.Tax
        Me.CheckBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxTax.Name = "CheckBoxTax"
        Me.CheckBoxTax.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox33)
        Me.GroupBox6.Controls.Add(Me.CheckBox79)
        Me.GroupBox6.Controls.Add(Me.CheckBox77)
        Me.GroupBox6.Controls.Add(Me.CheckBox55)
        Me.GroupBox6.Controls.Add(Me.CheckBox50)
        Me.GroupBox6.Controls.Add(Me.CheckBox32)
        Me.GroupBox6.Controls.Add(Me.CheckBoxFacturaNoStock)
        Me.GroupBox6.Controls.Add(Me.CheckBox70)
        Me.GroupBox6.Controls.Add(Me.CheckBox18)
        Me.GroupBox6.Controls.Add(Me.CheckBox37)
        Me.GroupBox6.Controls.Add(Me.CheckBox52)
        Me.GroupBox6.Controls.Add(Me.CheckBox2)
        Me.GroupBox6.Controls.Add(Me.CheckBox36)
        Me.GroupBox6.Controls.Add(Me.CheckBox35)
        Me.GroupBox6.Controls.Add(Me.CheckBoxShowPListWhen2SameBarcode)
        Me.GroupBox6.Controls.Add(Me.CheckBox14)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Checked = My.MySettings.Default.orderSuper
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orderSuper", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        resources.ApplyResources(Me.CheckBox79, "CheckBox79")
        Me.CheckBox79.Checked = My.MySettings.Default.PrintedNoChgOrdersDetails
        Me.CheckBox79.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintedNoChgOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        resources.ApplyResources(Me.CheckBox77, "CheckBox77")
        Me.CheckBox77.Checked = My.MySettings.Default.OrderListShowEmplyye
        Me.CheckBox77.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderListShowEmplyye", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.Checked = My.MySettings.Default.OrdersPriceReadonly
        Me.CheckBox55.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersPriceReadonly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.Checked = My.MySettings.Default.OrderNOPerStockF
        Me.CheckBox50.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderNOPerStockF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Checked = My.MySettings.Default.OrdersCusCheck
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersCusCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBoxFacturaNoStock
        '
        resources.ApplyResources(Me.CheckBoxFacturaNoStock, "CheckBoxFacturaNoStock")
        Me.CheckBoxFacturaNoStock.Checked = My.MySettings.Default.FacturaNoStock
        Me.CheckBoxFacturaNoStock.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FacturaNoStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxFacturaNoStock.Name = "CheckBoxFacturaNoStock"
        Me.CheckBoxFacturaNoStock.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        resources.ApplyResources(Me.CheckBox70, "CheckBox70")
        Me.CheckBox70.Checked = My.MySettings.Default.OrdersEmployyeDayReport
        Me.CheckBox70.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersEmployyeDayReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.Checked = My.MySettings.Default.OrderUnRegPDel
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUnRegPDel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Checked = My.MySettings.Default.Todo1003
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo1003", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.Checked = My.MySettings.Default.OrderSaveTime
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderSaveTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = My.MySettings.Default.AfterAddProductTransToSale
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AfterAddProductTransToSale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Checked = My.MySettings.Default.Todo1002
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo1002", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Checked = My.MySettings.Default.OrderCheckStock
        Me.CheckBox35.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderCheckStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBoxShowPListWhen2SameBarcode
        '
        resources.ApplyResources(Me.CheckBoxShowPListWhen2SameBarcode, "CheckBoxShowPListWhen2SameBarcode")
        Me.CheckBoxShowPListWhen2SameBarcode.Checked = My.MySettings.Default.ShowPListWhen2SameBarcode
        Me.CheckBoxShowPListWhen2SameBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowPListWhen2SameBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowPListWhen2SameBarcode.Name = "CheckBoxShowPListWhen2SameBarcode"
        Me.CheckBoxShowPListWhen2SameBarcode.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Checked = My.MySettings.Default.OrdersVarioProductNoUpdate
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersVarioProductNoUpdate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox17)
        Me.GroupBox16.Controls.Add(Me.CheckBoxAutoFillCash)
        Me.GroupBox16.Controls.Add(Me.CheckBox42)
        Me.GroupBox16.Controls.Add(Me.Label56)
        Me.GroupBox16.Controls.Add(Me.CheckBox29)
        Me.GroupBox16.Controls.Add(Me.CheckBox15)
        Me.GroupBox16.Controls.Add(Me.CheckBox72)
        Me.GroupBox16.Controls.Add(Me.CheckBoxTodo100)
        Me.GroupBox16.Controls.Add(Me.Label55)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox16.Controls.Add(Me.CheckBox54)
        Me.GroupBox16.Controls.Add(Me.Label80)
        Me.GroupBox16.Controls.Add(Me.TextBox11)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Checked = My.MySettings.Default.OrderDispChange
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDispChange", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoFillCash
        '
        resources.ApplyResources(Me.CheckBoxAutoFillCash, "CheckBoxAutoFillCash")
        Me.CheckBoxAutoFillCash.Checked = My.MySettings.Default.AutoFillCash
        Me.CheckBoxAutoFillCash.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoFillCash", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAutoFillCash.Name = "CheckBoxAutoFillCash"
        Me.CheckBoxAutoFillCash.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.Checked = My.MySettings.Default.NoShowOID
        Me.CheckBox42.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoShowOID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Checked = My.MySettings.Default.Order_max
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order_max", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Checked = My.MySettings.Default.Todo100New
        Me.CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Todo100New", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        resources.ApplyResources(Me.CheckBox72, "CheckBox72")
        Me.CheckBox72.Checked = My.MySettings.Default.OrderF8NoShowEveryThing
        Me.CheckBox72.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderF8NoShowEveryThing", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBoxTodo100
        '
        resources.ApplyResources(Me.CheckBoxTodo100, "CheckBoxTodo100")
        Me.CheckBoxTodo100.Checked = My.MySettings.Default.todo100
        Me.CheckBoxTodo100.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "todo100", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxTodo100.Name = "CheckBoxTodo100"
        Me.CheckBoxTodo100.UseVisualStyleBackColor = True
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoSaveOrderingInv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = My.MySettings.Default.AutoSaveOrderingInv
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.Checked = My.MySettings.Default.orders_Pic_show
        Me.CheckBox54.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "orders_Pic_show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReportAM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Text = My.MySettings.Default.ReportAM
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBoxDefaultAlmacen)
        Me.GroupBox14.Controls.Add(Me.CheckBox24)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'ComboBoxDefaultAlmacen
        '
        Me.ComboBoxDefaultAlmacen.DataSource = Me.StockNameBindingSource
        Me.ComboBoxDefaultAlmacen.DisplayMember = "stock_ID"
        Me.ComboBoxDefaultAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxDefaultAlmacen, "ComboBoxDefaultAlmacen")
        Me.ComboBoxDefaultAlmacen.FormattingEnabled = True
        Me.ComboBoxDefaultAlmacen.Name = "ComboBoxDefaultAlmacen"
        Me.ComboBoxDefaultAlmacen.ValueMember = "id"
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'jalvitiaDataSet
        '
        Me.jalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.jalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.Checked = My.MySettings.Default.OrderCheckStockInDefaultAlmacen
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderCheckStockInDefaultAlmacen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton4)
        Me.GroupBox17.Controls.Add(Me.RadioButton3)
        Me.GroupBox17.Controls.Add(Me.RadioButton2)
        Me.GroupBox17.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Checked = My.MySettings.Default.OrderOrderByLast2Codes
        Me.RadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderOrderByLast2Codes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Checked = My.MySettings.Default.OrderPrnById
        Me.RadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPrnById", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Checked = My.MySettings.Default.OrderA4_NoSort
        Me.RadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderA4_NoSort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label85)
        Me.GroupBox15.Controls.Add(Me.Label86)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox15.Controls.Add(Me.Label84)
        Me.GroupBox15.Controls.Add(Me.Label83)
        Me.GroupBox15.Controls.Add(Me.Label50)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown10)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS3_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown13.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Value = My.MySettings.Default.IVA_SYS3_1
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS2_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown14.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Value = My.MySettings.Default.IVA_SYS2_1
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS1_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown15.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Value = My.MySettings.Default.IVA_SYS1_1
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Value = My.MySettings.Default.IVA_SYS3
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Value = My.MySettings.Default.IVA_SYS2
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "IVA_SYS1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Value = My.MySettings.Default.IVA_SYS1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox8.Controls.Add(Me.String1TextBox)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox8.Controls.Add(Me.CheckBox62)
        Me.GroupBox8.Controls.Add(Me.CheckBox75)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.CheckBox58)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.TextBox12)
        Me.GroupBox8.Controls.Add(Me.Orders_CheckBoxDtoOnTicket)
        Me.GroupBox8.Controls.Add(Me.CheckBox11)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.CheckBox12)
        Me.GroupBox8.Controls.Add(Me.CheckBox60)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Controls.Add(Me.TextBox8)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderAllDtoPersent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = My.MySettings.Default.OrderAllDtoPersent
        '
        'String1TextBox
        '
        Me.String1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Cus_Dto_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.String1TextBox, "String1TextBox")
        Me.String1TextBox.Name = "String1TextBox"
        Me.String1TextBox.Text = My.MySettings.Default.Cus_Dto_1
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderPuntoSaveToPreRate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = My.MySettings.Default.OrderPuntoSaveToPreRate
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.Checked = My.MySettings.Default.OrderPuntoSaveToPre
        Me.CheckBox62.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPuntoSaveToPre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        resources.ApplyResources(Me.CheckBox75, "CheckBox75")
        Me.CheckBox75.Checked = My.MySettings.Default.OrdersDtoDto
        Me.CheckBox75.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersDtoDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderPuntoRate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Value = My.MySettings.Default.OrderPuntoRate
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.Checked = My.MySettings.Default.OrdersPunto
        Me.CheckBox58.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersPunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "VIP_Dto_WZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Text = My.MySettings.Default.VIP_Dto_WZ
        '
        'Orders_CheckBoxDtoOnTicket
        '
        Me.Orders_CheckBoxDtoOnTicket.Checked = My.MySettings.Default.DtoOneTicket
        Me.Orders_CheckBoxDtoOnTicket.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Orders_CheckBoxDtoOnTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DtoOneTicket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.Orders_CheckBoxDtoOnTicket, "Orders_CheckBoxDtoOnTicket")
        Me.Orders_CheckBoxDtoOnTicket.Name = "Orders_CheckBoxDtoOnTicket"
        Me.Orders_CheckBoxDtoOnTicket.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Checked = My.MySettings.Default.OrderUseAllDto
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUseAllDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.Checked = My.MySettings.Default.OrderProductUseP4Dto
        Me.CheckBox60.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderProductUseP4Dto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProductCanNotDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Text = My.MySettings.Default.ProductCanNotDto
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox71)
        Me.GroupBox7.Controls.Add(Me.CheckBox43)
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.CheckBox40)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.CheckBox13)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownAlbaranP)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownFacturaP)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.CheckBox6)
        Me.GroupBox7.Controls.Add(Me.CheckBox61)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'CheckBox71
        '
        resources.ApplyResources(Me.CheckBox71, "CheckBox71")
        Me.CheckBox71.Checked = My.MySettings.Default.UseCustomerTax
        Me.CheckBox71.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseCustomerTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.Checked = My.MySettings.Default.Order_Customer
        Me.CheckBox43.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order_Customer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.Checked = My.MySettings.Default.OrderA4Ali
        Me.CheckBox40.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderA4Ali", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.OrdersImp2Codes
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersImp2Codes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Checked = My.MySettings.Default.FacturaIvaDetails
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FacturaIvaDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'NumericUpDownAlbaranP
        '
        Me.NumericUpDownAlbaranP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AlbaranP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDownAlbaranP, "NumericUpDownAlbaranP")
        Me.NumericUpDownAlbaranP.Name = "NumericUpDownAlbaranP"
        Me.NumericUpDownAlbaranP.Value = My.MySettings.Default.AlbaranP
        '
        'NumericUpDownFacturaP
        '
        Me.NumericUpDownFacturaP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "FacturaP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDownFacturaP, "NumericUpDownFacturaP")
        Me.NumericUpDownFacturaP.Name = "NumericUpDownFacturaP"
        Me.NumericUpDownFacturaP.Value = My.MySettings.Default.FacturaP
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Checked = My.MySettings.Default.OrderFormatNewA4
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderFormatNewA4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.Checked = My.MySettings.Default.OrdersFacturaCobocalleja
        Me.CheckBox61.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersFacturaCobocalleja", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'TabPagePuchase
        '
        Me.TabPagePuchase.Controls.Add(Me.NumericUpDown9)
        Me.TabPagePuchase.Controls.Add(Me.Label78)
        Me.TabPagePuchase.Controls.Add(Me.NumericUpDown8)
        Me.TabPagePuchase.Controls.Add(Me.Label77)
        Me.TabPagePuchase.Controls.Add(Me.Label20)
        Me.TabPagePuchase.Controls.Add(Me.ComboBoxPucheseCount)
        Me.TabPagePuchase.Controls.Add(Me.CheckBox41)
        Me.TabPagePuchase.Controls.Add(Me.GroupBox12)
        Me.TabPagePuchase.Controls.Add(Me.CheckBox0NoImp)
        resources.ApplyResources(Me.TabPagePuchase, "TabPagePuchase")
        Me.TabPagePuchase.Name = "TabPagePuchase"
        Me.TabPagePuchase.UseVisualStyleBackColor = True
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MainSaleDiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Value = My.MySettings.Default.MainSaleDiamelBits
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MainDiamelBits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Value = My.MySettings.Default.MainDiamelBits
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBoxPucheseCount
        '
        Me.ComboBoxPucheseCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPucheseCount, "ComboBoxPucheseCount")
        Me.ComboBoxPucheseCount.FormattingEnabled = True
        Me.ComboBoxPucheseCount.Items.AddRange(New Object() {resources.GetString("ComboBoxPucheseCount.Items"), resources.GetString("ComboBoxPucheseCount.Items1"), resources.GetString("ComboBoxPucheseCount.Items2")})
        Me.ComboBoxPucheseCount.Name = "ComboBoxPucheseCount"
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Checked = My.MySettings.Default.PuchaseInputPreBarcode
        Me.CheckBox41.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PuchaseInputPreBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBoxUse3UnitsPu)
        Me.GroupBox12.Controls.Add(Me.CheckBoxDoubleUnitsPur)
        Me.GroupBox12.Controls.Add(Me.Label60)
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.Label62)
        Me.GroupBox12.Controls.Add(Me.Label63)
        Me.GroupBox12.Controls.Add(Me.Label64)
        Me.GroupBox12.Controls.Add(Me.Label65)
        Me.GroupBox12.Controls.Add(Me.Label66)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBUnitPrice)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBDiscount)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBTax)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBProductID)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBQuantity)
        Me.GroupBox12.Controls.Add(Me.CheckBoxBProductName)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'CheckBoxUse3UnitsPu
        '
        Me.CheckBoxUse3UnitsPu.Checked = My.MySettings.Default.Use3UnitsPu
        Me.CheckBoxUse3UnitsPu.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3UnitsPu", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxUse3UnitsPu, "CheckBoxUse3UnitsPu")
        Me.CheckBoxUse3UnitsPu.Name = "CheckBoxUse3UnitsPu"
        Me.CheckBoxUse3UnitsPu.UseVisualStyleBackColor = True
        '
        'CheckBoxDoubleUnitsPur
        '
        Me.CheckBoxDoubleUnitsPur.Checked = My.MySettings.Default.DoubleUnitsPur
        Me.CheckBoxDoubleUnitsPur.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DoubleUnitsPur", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxDoubleUnitsPur, "CheckBoxDoubleUnitsPur")
        Me.CheckBoxDoubleUnitsPur.Name = "CheckBoxDoubleUnitsPur"
        Me.CheckBoxDoubleUnitsPur.UseVisualStyleBackColor = True
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'CheckBoxBUnitPrice
        '
        Me.CheckBoxBUnitPrice.Checked = My.MySettings.Default.BUnitPrice
        Me.CheckBoxBUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BUnitPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxBUnitPrice, "CheckBoxBUnitPrice")
        Me.CheckBoxBUnitPrice.Name = "CheckBoxBUnitPrice"
        Me.CheckBoxBUnitPrice.UseVisualStyleBackColor = True
        '
        'CheckBoxBDiscount
        '
        Me.CheckBoxBDiscount.Checked = My.MySettings.Default.BDiscount
        Me.CheckBoxBDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BDiscount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxBDiscount, "CheckBoxBDiscount")
        Me.CheckBoxBDiscount.Name = "CheckBoxBDiscount"
        Me.CheckBoxBDiscount.UseVisualStyleBackColor = True
        '
        'CheckBoxBTax
        '
        Me.CheckBoxBTax.Checked = My.MySettings.Default.BTax
        Me.CheckBoxBTax.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxBTax, "CheckBoxBTax")
        Me.CheckBoxBTax.Name = "CheckBoxBTax"
        Me.CheckBoxBTax.UseVisualStyleBackColor = True
        '
        'CheckBoxBProductID
        '
        Me.CheckBoxBProductID.Checked = My.MySettings.Default.BProductID
        Me.CheckBoxBProductID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BProductID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxBProductID, "CheckBoxBProductID")
        Me.CheckBoxBProductID.Name = "CheckBoxBProductID"
        Me.CheckBoxBProductID.UseVisualStyleBackColor = True
        '
        'CheckBoxBQuantity
        '
        resources.ApplyResources(Me.CheckBoxBQuantity, "CheckBoxBQuantity")
        Me.CheckBoxBQuantity.Checked = My.MySettings.Default.BQuantity
        Me.CheckBoxBQuantity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBQuantity.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BQuantity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxBQuantity.Name = "CheckBoxBQuantity"
        Me.CheckBoxBQuantity.UseVisualStyleBackColor = True
        '
        'CheckBoxBProductName
        '
        Me.CheckBoxBProductName.Checked = My.MySettings.Default.BProductName
        Me.CheckBoxBProductName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BProductName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.CheckBoxBProductName, "CheckBoxBProductName")
        Me.CheckBoxBProductName.Name = "CheckBoxBProductName"
        Me.CheckBoxBProductName.UseVisualStyleBackColor = True
        '
        'CheckBox0NoImp
        '
        resources.ApplyResources(Me.CheckBox0NoImp, "CheckBox0NoImp")
        Me.CheckBox0NoImp.Checked = My.MySettings.Default.Barcode0NoPrint
        Me.CheckBox0NoImp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox0NoImp.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Barcode0NoPrint", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox0NoImp.Name = "CheckBox0NoImp"
        Me.CheckBox0NoImp.UseVisualStyleBackColor = True
        '
        'TabPageProductStock
        '
        Me.TabPageProductStock.Controls.Add(Me.CheckBox63)
        Me.TabPageProductStock.Controls.Add(Me.RemoteSyncSupplier_CheckBox82)
        Me.TabPageProductStock.Controls.Add(Me.RemoteSQL_CheckBox80)
        Me.TabPageProductStock.Controls.Add(Me.CheckBox69)
        Me.TabPageProductStock.Controls.Add(Me.CheckBox67)
        Me.TabPageProductStock.Controls.Add(Me.RemotePunto_CheckBox66)
        Me.TabPageProductStock.Controls.Add(Me.PUNTOServerDDNS_CheckBox65)
        Me.TabPageProductStock.Controls.Add(Me.PUNTOServer_Label79)
        Me.TabPageProductStock.Controls.Add(Me.PUNTOServer_TextBox10)
        Me.TabPageProductStock.Controls.Add(Me.SMSserverDDNS_CheckBox63)
        Me.TabPageProductStock.Controls.Add(Me.Stock_RemoteSQLStock_Label76)
        Me.TabPageProductStock.Controls.Add(Me.SMSserver_TextBox9)
        Me.TabPageProductStock.Controls.Add(Me.Stock_RemoteSQLStock_CheckBox)
        Me.TabPageProductStock.Controls.Add(Me.CheckBox59)
        Me.TabPageProductStock.Controls.Add(Me.CheckBoxDispPricePucharse)
        Me.TabPageProductStock.Controls.Add(Me.CheckBoxStockEdit)
        Me.TabPageProductStock.Controls.Add(Me.CheckBox4)
        Me.TabPageProductStock.Controls.Add(Me.CheckBox3)
        Me.TabPageProductStock.Controls.Add(Me.CheckBoxStockAlert)
        resources.ApplyResources(Me.TabPageProductStock, "TabPageProductStock")
        Me.TabPageProductStock.Name = "TabPageProductStock"
        Me.TabPageProductStock.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.Checked = My.MySettings.Default.OrderPIC2010_Bulto2
        Me.CheckBox63.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'RemoteSyncSupplier_CheckBox82
        '
        resources.ApplyResources(Me.RemoteSyncSupplier_CheckBox82, "RemoteSyncSupplier_CheckBox82")
        Me.RemoteSyncSupplier_CheckBox82.Checked = My.MySettings.Default.RemoteSyncSupplier
        Me.RemoteSyncSupplier_CheckBox82.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSyncSupplier", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoteSyncSupplier_CheckBox82.Name = "RemoteSyncSupplier_CheckBox82"
        Me.RemoteSyncSupplier_CheckBox82.UseVisualStyleBackColor = True
        '
        'RemoteSQL_CheckBox80
        '
        resources.ApplyResources(Me.RemoteSQL_CheckBox80, "RemoteSQL_CheckBox80")
        Me.RemoteSQL_CheckBox80.Checked = My.MySettings.Default.RemoteSQL
        Me.RemoteSQL_CheckBox80.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSQL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoteSQL_CheckBox80.Name = "RemoteSQL_CheckBox80"
        Me.RemoteSQL_CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        resources.ApplyResources(Me.CheckBox69, "CheckBox69")
        Me.CheckBox69.Checked = My.MySettings.Default.ProductAutoClearExipDtoDate
        Me.CheckBox69.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductAutoClearExipDtoDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.Checked = My.MySettings.Default.PUNTOSqlLocal
        Me.CheckBox67.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox67.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PUNTOSqlLocal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'RemotePunto_CheckBox66
        '
        resources.ApplyResources(Me.RemotePunto_CheckBox66, "RemotePunto_CheckBox66")
        Me.RemotePunto_CheckBox66.Checked = My.MySettings.Default.RemotePunto
        Me.RemotePunto_CheckBox66.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemotePunto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemotePunto_CheckBox66.Name = "RemotePunto_CheckBox66"
        Me.RemotePunto_CheckBox66.UseVisualStyleBackColor = True
        '
        'PUNTOServerDDNS_CheckBox65
        '
        resources.ApplyResources(Me.PUNTOServerDDNS_CheckBox65, "PUNTOServerDDNS_CheckBox65")
        Me.PUNTOServerDDNS_CheckBox65.Checked = My.MySettings.Default.PUNTOServerDDNS
        Me.PUNTOServerDDNS_CheckBox65.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PUNTOServerDDNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PUNTOServerDDNS_CheckBox65.Name = "PUNTOServerDDNS_CheckBox65"
        Me.PUNTOServerDDNS_CheckBox65.UseVisualStyleBackColor = True
        '
        'PUNTOServer_Label79
        '
        resources.ApplyResources(Me.PUNTOServer_Label79, "PUNTOServer_Label79")
        Me.PUNTOServer_Label79.Name = "PUNTOServer_Label79"
        '
        'PUNTOServer_TextBox10
        '
        Me.PUNTOServer_TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PUNTOServer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.PUNTOServer_TextBox10, "PUNTOServer_TextBox10")
        Me.PUNTOServer_TextBox10.Name = "PUNTOServer_TextBox10"
        Me.PUNTOServer_TextBox10.Text = My.MySettings.Default.PUNTOServer
        '
        'SMSserverDDNS_CheckBox63
        '
        resources.ApplyResources(Me.SMSserverDDNS_CheckBox63, "SMSserverDDNS_CheckBox63")
        Me.SMSserverDDNS_CheckBox63.Checked = My.MySettings.Default.SMSserverDDNS
        Me.SMSserverDDNS_CheckBox63.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SMSserverDDNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSserverDDNS_CheckBox63.Name = "SMSserverDDNS_CheckBox63"
        Me.SMSserverDDNS_CheckBox63.UseVisualStyleBackColor = True
        '
        'Stock_RemoteSQLStock_Label76
        '
        resources.ApplyResources(Me.Stock_RemoteSQLStock_Label76, "Stock_RemoteSQLStock_Label76")
        Me.Stock_RemoteSQLStock_Label76.Name = "Stock_RemoteSQLStock_Label76"
        '
        'SMSserver_TextBox9
        '
        Me.SMSserver_TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SMSserver", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.SMSserver_TextBox9, "SMSserver_TextBox9")
        Me.SMSserver_TextBox9.Name = "SMSserver_TextBox9"
        Me.SMSserver_TextBox9.Text = My.MySettings.Default.SMSserver
        '
        'Stock_RemoteSQLStock_CheckBox
        '
        resources.ApplyResources(Me.Stock_RemoteSQLStock_CheckBox, "Stock_RemoteSQLStock_CheckBox")
        Me.Stock_RemoteSQLStock_CheckBox.Checked = My.MySettings.Default.RemoteSQLStock
        Me.Stock_RemoteSQLStock_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoteSQLStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Stock_RemoteSQLStock_CheckBox.Name = "Stock_RemoteSQLStock_CheckBox"
        Me.Stock_RemoteSQLStock_CheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.Checked = My.MySettings.Default.CajeroNoShowStock
        Me.CheckBox59.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CajeroNoShowStock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBoxDispPricePucharse
        '
        resources.ApplyResources(Me.CheckBoxDispPricePucharse, "CheckBoxDispPricePucharse")
        Me.CheckBoxDispPricePucharse.Checked = My.MySettings.Default.DispPricePucharse
        Me.CheckBoxDispPricePucharse.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DispPricePucharse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDispPricePucharse.Name = "CheckBoxDispPricePucharse"
        Me.CheckBoxDispPricePucharse.UseVisualStyleBackColor = True
        '
        'CheckBoxStockEdit
        '
        resources.ApplyResources(Me.CheckBoxStockEdit, "CheckBoxStockEdit")
        Me.CheckBoxStockEdit.Checked = My.MySettings.Default.StockEdit
        Me.CheckBoxStockEdit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StockEdit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxStockEdit.Name = "CheckBoxStockEdit"
        Me.CheckBoxStockEdit.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = My.MySettings.Default.prnStockNoCalcMzero
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnStockNoCalcMzero", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = My.MySettings.Default.prnPrductPuchasePrice
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnPrductPuchasePrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBoxStockAlert
        '
        resources.ApplyResources(Me.CheckBoxStockAlert, "CheckBoxStockAlert")
        Me.CheckBoxStockAlert.Checked = My.MySettings.Default.StockAlert
        Me.CheckBoxStockAlert.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxStockAlert.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StockAlert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxStockAlert.Name = "CheckBoxStockAlert"
        Me.CheckBoxStockAlert.UseVisualStyleBackColor = True
        '
        'TabPageREG
        '
        Me.TabPageREG.Controls.Add(Me.Label89)
        Me.TabPageREG.Controls.Add(Me.GroupBox13)
        Me.TabPageREG.Controls.Add(Label82)
        Me.TabPageREG.Controls.Add(Me.Button9)
        Me.TabPageREG.Controls.Add(Me.LinkLabel3)
        Me.TabPageREG.Controls.Add(Me.LinkLabelRegOnline)
        Me.TabPageREG.Controls.Add(Me.ButtonREG)
        Me.TabPageREG.Controls.Add(Me.TextBoxREG_Name)
        Me.TabPageREG.Controls.Add(Label15)
        Me.TabPageREG.Controls.Add(Me.TextBoxREG_Key)
        Me.TabPageREG.Controls.Add(Label13)
        Me.TabPageREG.Controls.Add(Me.TextBoxREG_ID)
        resources.ApplyResources(Me.TabPageREG, "TabPageREG")
        Me.TabPageREG.Name = "TabPageREG"
        Me.TabPageREG.UseVisualStyleBackColor = True
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Red
        Me.Label89.Name = "Label89"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Label144)
        Me.GroupBox13.Controls.Add(Label81)
        Me.GroupBox13.Controls.Add(Me.TextBox2010MBID)
        Me.GroupBox13.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "newVisionREG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Visible = My.MySettings.Default.newVisionREG
        '
        'TextBox2010MBID
        '
        resources.ApplyResources(Me.TextBox2010MBID, "TextBox2010MBID")
        Me.TextBox2010MBID.Name = "TextBox2010MBID"
        Me.TextBox2010MBID.ReadOnly = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'LinkLabelRegOnline
        '
        resources.ApplyResources(Me.LinkLabelRegOnline, "LinkLabelRegOnline")
        Me.LinkLabelRegOnline.Name = "LinkLabelRegOnline"
        Me.LinkLabelRegOnline.TabStop = True
        '
        'ButtonREG
        '
        resources.ApplyResources(Me.ButtonREG, "ButtonREG")
        Me.ButtonREG.Name = "ButtonREG"
        Me.ButtonREG.UseVisualStyleBackColor = True
        '
        'TextBoxREG_Name
        '
        Me.TextBoxREG_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "NAME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxREG_Name, "TextBoxREG_Name")
        Me.TextBoxREG_Name.Name = "TextBoxREG_Name"
        Me.TextBoxREG_Name.Text = My.MySettings.Default.NAME
        '
        'TextBoxREG_Key
        '
        Me.TextBoxREG_Key.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "REG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxREG_Key, "TextBoxREG_Key")
        Me.TextBoxREG_Key.Name = "TextBoxREG_Key"
        Me.TextBoxREG_Key.Text = My.MySettings.Default.REG
        '
        'TextBoxREG_ID
        '
        Me.TextBoxREG_ID.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TextBoxREG_ID, "TextBoxREG_ID")
        Me.TextBoxREG_ID.Name = "TextBoxREG_ID"
        Me.TextBoxREG_ID.ReadOnly = True
        '
        'TabPageDBbackup
        '
        resources.ApplyResources(Me.TabPageDBbackup, "TabPageDBbackup")
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox9)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox5)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox4)
        Me.TabPageDBbackup.Controls.Add(Me.ButtonIMG)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox3)
        Me.TabPageDBbackup.Name = "TabPageDBbackup"
        Me.TabPageDBbackup.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button6)
        Me.GroupBox9.Controls.Add(Me.DateTimePickerStart)
        Me.GroupBox9.Controls.Add(Label42)
        Me.GroupBox9.Controls.Add(Me.DateTimePickerEnd)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerStart, "DateTimePickerStart")
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerEnd, "DateTimePickerEnd")
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.CheckBox56)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "F3_Txt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Text = My.MySettings.Default.F3_Txt
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "F2_Txt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Text = My.MySettings.Default.F2_Txt
        '
        'CheckBox56
        '
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.Checked = My.MySettings.Default.Use3SerialFacturaID
        Me.CheckBox56.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3SerialFacturaID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.ButtonSQL1)
        Me.GroupBox4.Controls.Add(Me.Button5)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ButtonSQL1
        '
        resources.ApplyResources(Me.ButtonSQL1, "ButtonSQL1")
        Me.ButtonSQL1.Name = "ButtonSQL1"
        Me.ButtonSQL1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ButtonIMG
        '
        resources.ApplyResources(Me.ButtonIMG, "ButtonIMG")
        Me.ButtonIMG.Name = "ButtonIMG"
        Me.ButtonIMG.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox46)
        Me.GroupBox3.Controls.Add(Me.ButtonUpdateQueryReorderLevelZero)
        Me.GroupBox3.Controls.Add(Me.CheckBoxPStsta)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.ButtonClearDates)
        Me.GroupBox3.Controls.Add(Me.CheckBoxNoFapiao)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.CheckBoxShangpin)
        Me.GroupBox3.Controls.Add(Me.RadioButtonAll)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKuhu)
        Me.GroupBox3.Controls.Add(Me.RadioButtonCusTim)
        Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshoutongji)
        Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuoTongji)
        Me.GroupBox3.Controls.Add(Me.CheckBoxFeiyong)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKucun)
        Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuo)
        Me.GroupBox3.Controls.Add(Me.CheckBoxDaijinquan)
        Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshou)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'ButtonUpdateQueryReorderLevelZero
        '
        resources.ApplyResources(Me.ButtonUpdateQueryReorderLevelZero, "ButtonUpdateQueryReorderLevelZero")
        Me.ButtonUpdateQueryReorderLevelZero.Name = "ButtonUpdateQueryReorderLevelZero"
        Me.ButtonUpdateQueryReorderLevelZero.UseVisualStyleBackColor = True
        '
        'CheckBoxPStsta
        '
        resources.ApplyResources(Me.CheckBoxPStsta, "CheckBoxPStsta")
        Me.CheckBoxPStsta.Checked = True
        Me.CheckBoxPStsta.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPStsta.Name = "CheckBoxPStsta"
        Me.CheckBoxPStsta.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonClearDates
        '
        resources.ApplyResources(Me.ButtonClearDates, "ButtonClearDates")
        Me.ButtonClearDates.Name = "ButtonClearDates"
        Me.ButtonClearDates.UseVisualStyleBackColor = True
        '
        'CheckBoxNoFapiao
        '
        resources.ApplyResources(Me.CheckBoxNoFapiao, "CheckBoxNoFapiao")
        Me.CheckBoxNoFapiao.Checked = True
        Me.CheckBoxNoFapiao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNoFapiao.Name = "CheckBoxNoFapiao"
        Me.CheckBoxNoFapiao.UseVisualStyleBackColor = True
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Name = "Label25"
        '
        'CheckBoxShangpin
        '
        resources.ApplyResources(Me.CheckBoxShangpin, "CheckBoxShangpin")
        Me.CheckBoxShangpin.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxShangpin.Name = "CheckBoxShangpin"
        Me.CheckBoxShangpin.UseVisualStyleBackColor = True
        '
        'RadioButtonAll
        '
        resources.ApplyResources(Me.RadioButtonAll, "RadioButtonAll")
        Me.RadioButtonAll.Checked = True
        Me.RadioButtonAll.Name = "RadioButtonAll"
        Me.RadioButtonAll.TabStop = True
        Me.RadioButtonAll.UseVisualStyleBackColor = True
        '
        'CheckBoxKuhu
        '
        resources.ApplyResources(Me.CheckBoxKuhu, "CheckBoxKuhu")
        Me.CheckBoxKuhu.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxKuhu.Name = "CheckBoxKuhu"
        Me.CheckBoxKuhu.UseVisualStyleBackColor = True
        '
        'RadioButtonCusTim
        '
        resources.ApplyResources(Me.RadioButtonCusTim, "RadioButtonCusTim")
        Me.RadioButtonCusTim.Name = "RadioButtonCusTim"
        Me.RadioButtonCusTim.UseVisualStyleBackColor = True
        '
        'CheckBoxXiaoshoutongji
        '
        resources.ApplyResources(Me.CheckBoxXiaoshoutongji, "CheckBoxXiaoshoutongji")
        Me.CheckBoxXiaoshoutongji.Checked = True
        Me.CheckBoxXiaoshoutongji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXiaoshoutongji.Name = "CheckBoxXiaoshoutongji"
        Me.CheckBoxXiaoshoutongji.UseVisualStyleBackColor = True
        '
        'CheckBoxJinhuoTongji
        '
        resources.ApplyResources(Me.CheckBoxJinhuoTongji, "CheckBoxJinhuoTongji")
        Me.CheckBoxJinhuoTongji.Checked = True
        Me.CheckBoxJinhuoTongji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxJinhuoTongji.Name = "CheckBoxJinhuoTongji"
        Me.CheckBoxJinhuoTongji.UseVisualStyleBackColor = True
        '
        'CheckBoxFeiyong
        '
        resources.ApplyResources(Me.CheckBoxFeiyong, "CheckBoxFeiyong")
        Me.CheckBoxFeiyong.Checked = True
        Me.CheckBoxFeiyong.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFeiyong.Name = "CheckBoxFeiyong"
        Me.CheckBoxFeiyong.UseVisualStyleBackColor = True
        '
        'CheckBoxKucun
        '
        resources.ApplyResources(Me.CheckBoxKucun, "CheckBoxKucun")
        Me.CheckBoxKucun.Checked = True
        Me.CheckBoxKucun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxKucun.Name = "CheckBoxKucun"
        Me.CheckBoxKucun.UseVisualStyleBackColor = True
        '
        'CheckBoxJinhuo
        '
        resources.ApplyResources(Me.CheckBoxJinhuo, "CheckBoxJinhuo")
        Me.CheckBoxJinhuo.Checked = True
        Me.CheckBoxJinhuo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxJinhuo.Name = "CheckBoxJinhuo"
        Me.CheckBoxJinhuo.UseVisualStyleBackColor = True
        '
        'CheckBoxDaijinquan
        '
        resources.ApplyResources(Me.CheckBoxDaijinquan, "CheckBoxDaijinquan")
        Me.CheckBoxDaijinquan.Checked = True
        Me.CheckBoxDaijinquan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDaijinquan.Name = "CheckBoxDaijinquan"
        Me.CheckBoxDaijinquan.UseVisualStyleBackColor = True
        '
        'CheckBoxXiaoshou
        '
        resources.ApplyResources(Me.CheckBoxXiaoshou, "CheckBoxXiaoshou")
        Me.CheckBoxXiaoshou.Checked = True
        Me.CheckBoxXiaoshou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXiaoshou.Name = "CheckBoxXiaoshou"
        Me.CheckBoxXiaoshou.UseVisualStyleBackColor = True
        '
        'TabPageDBAdmin
        '
        Me.TabPageDBAdmin.Controls.Add(Me.CheckBoxAutobak)
        Me.TabPageDBAdmin.Controls.Add(Me.CheckBox19)
        Me.TabPageDBAdmin.Controls.Add(Me.GroupBox18)
        Me.TabPageDBAdmin.Controls.Add(Me.Label58)
        Me.TabPageDBAdmin.Controls.Add(Me.TextBox4)
        Me.TabPageDBAdmin.Controls.Add(Me.GroupBox2)
        Me.TabPageDBAdmin.Controls.Add(Me.ButtonDelFile)
        Me.TabPageDBAdmin.Controls.Add(Me.ButtonRestore)
        Me.TabPageDBAdmin.Controls.Add(Me.ButtonBack)
        Me.TabPageDBAdmin.Controls.Add(Me.ComboBoxDBbakList)
        resources.ApplyResources(Me.TabPageDBAdmin, "TabPageDBAdmin")
        Me.TabPageDBAdmin.Name = "TabPageDBAdmin"
        Me.TabPageDBAdmin.UseVisualStyleBackColor = True
        '
        'CheckBoxAutobak
        '
        resources.ApplyResources(Me.CheckBoxAutobak, "CheckBoxAutobak")
        Me.CheckBoxAutobak.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAutobak.Checked = My.MySettings.Default.AutoBak
        Me.CheckBoxAutobak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutobak.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoBak", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAutobak.Name = "CheckBoxAutobak"
        Me.CheckBoxAutobak.UseVisualStyleBackColor = False
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox19.Checked = My.MySettings.Default.AutoCleanAlbaran
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoCleanAlbaran", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label76)
        Me.GroupBox18.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox18.Controls.Add(Me.Label88)
        Me.GroupBox18.Controls.Add(Me.Label90)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox18.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "AutoCleanAlbaran", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox18.Enabled = My.MySettings.Default.AutoCleanAlbaran
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoCleanAlbaranDIA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown21, "NumericUpDown21")
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Value = My.MySettings.Default.AutoCleanAlbaranDIA
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DBphDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = My.MySettings.Default.DBphDir
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakNumber)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakDay)
        Me.GroupBox2.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "AutoBak", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox2.Enabled = My.MySettings.Default.AutoBak
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'NumericUpDownAutobakNumber
        '
        resources.ApplyResources(Me.NumericUpDownAutobakNumber, "NumericUpDownAutobakNumber")
        Me.NumericUpDownAutobakNumber.Name = "NumericUpDownAutobakNumber"
        Me.NumericUpDownAutobakNumber.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'NumericUpDownAutobakDay
        '
        resources.ApplyResources(Me.NumericUpDownAutobakDay, "NumericUpDownAutobakDay")
        Me.NumericUpDownAutobakDay.Name = "NumericUpDownAutobakDay"
        Me.NumericUpDownAutobakDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonDelFile
        '
        resources.ApplyResources(Me.ButtonDelFile, "ButtonDelFile")
        Me.ButtonDelFile.Name = "ButtonDelFile"
        Me.ButtonDelFile.UseVisualStyleBackColor = True
        '
        'ButtonRestore
        '
        resources.ApplyResources(Me.ButtonRestore, "ButtonRestore")
        Me.ButtonRestore.Name = "ButtonRestore"
        Me.ButtonRestore.UseVisualStyleBackColor = True
        '
        'ButtonBack
        '
        resources.ApplyResources(Me.ButtonBack, "ButtonBack")
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.UseVisualStyleBackColor = True
        '
        'ComboBoxDBbakList
        '
        Me.ComboBoxDBbakList.DropDownHeight = 100
        Me.ComboBoxDBbakList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxDBbakList.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxDBbakList, "ComboBoxDBbakList")
        Me.ComboBoxDBbakList.Name = "ComboBoxDBbakList"
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialogNet
        '
        Me.OpenFileDialogNet.FileName = "date.mdb"
        resources.ApplyResources(Me.OpenFileDialogNet, "OpenFileDialogNet")
        Me.OpenFileDialogNet.SupportMultiDottedExtensions = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "Stock"
        Me.StockBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'StockTableAdapter
        '
        Me.StockTableAdapter.ClearBeforeFill = True
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'TransStringBindingSource
        '
        Me.TransStringBindingSource.DataMember = "TransString"
        Me.TransStringBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'TransStringTableAdapter
        '
        Me.TransStringTableAdapter.ClearBeforeFill = True
        '
        'FormConfigOld
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormConfigOld"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageNormal.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSP_NumericUpDownSerialPortNames, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePrint.ResumeLayout(False)
        Me.TabPagePrint.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTicket.ResumeLayout(False)
        Me.GroupBoxTicket.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEndTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageCustomer.ResumeLayout(False)
        Me.TabPageCustomer.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.TabPageOrders.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDownAlbaranP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFacturaP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePuchase.ResumeLayout(False)
        Me.TabPagePuchase.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPageProductStock.ResumeLayout(False)
        Me.TabPageProductStock.PerformLayout()
        Me.TabPageREG.ResumeLayout(False)
        Me.TabPageREG.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPageDBbackup.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPageDBAdmin.ResumeLayout(False)
        Me.TabPageDBAdmin.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
