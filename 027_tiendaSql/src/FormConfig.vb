' Declares the fields of FormConfig, a Windows Forms settings form: buttons, check boxes, numeric
' spinners, combo boxes, tab pages, a grid, a print document, a timer, and binding sources with
' table adapters typed on jalvitiaDataSet. It also declares private state for printer names,
' connection strings, a worker thread, thread counters, a completion event and load flags. Nothing
' here creates the controls, so each WithEvents field holds Nothing until an instance is assigned
' to it. Every plain field starts at its type default: Nothing for strings, lists and objects, 0
' for integers, False for booleans.
Imports Microsoft.VisualBasic.FileIO
Imports Newtonsoft.Json
Imports System.Management
Imports System.Printing
Imports System.Drawing.Printing
Imports Magicodes.IE.Excel
Imports Magicodes.IE.Core
Imports FreeSql.DataAnnotations
Imports System.Threading
Imports DORVOLIO.Services
Imports cc.microservice.AppService.服务
Imports Magicodes.IE.Excel.Config


Namespace tienda_Sql

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field compiles to a property. Assigning a new Button to ButtonSave detaches any
    ''' Handles-bound handlers from the old instance and attaches them to the new one. A control
    ''' that is reached only through some other variable gets no such wiring.
    ''' </summary>
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' A dialog component that can be reused between calls. Its FileName is meaningful only after
    ''' ShowDialog returns DialogResult.OK; a cancelled dialog leaves the previous value in place.
    ''' </summary>
    Friend WithEvents OpenFileDialogNet As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Inside this class the bare name jalvitiaDataSet in an expression means this field instance,
    ''' not the dataset type. The type itself is written with the tienda_Sql prefix.
    ''' </summary>
    Friend WithEvents jalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    ''' <summary>
    ''' A BindingSource tracks the current row and any edit in progress on it. EndEdit must run
    ''' before an adapter Update, or a value still being edited in a bound control is not yet in the
    ''' row and is not written.
    ''' </summary>
    Friend WithEvents StringBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Changes reach the database only when this adapter's Update is called on the dataset table.
    ''' Until then they exist only in jalvitiaDataSet.
    ''' </summary>
    Friend WithEvents StringTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter
    ''' <summary>
    ''' Follows the same source-plus-adapter pattern as the String table, but for a second table of
    ''' the same dataset.
    ''' </summary>
    Friend WithEvents TransStringBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each typed table adapter writes back only the table it is given. Saving changes in several
    ''' tables therefore takes one Update call per adapter, and rows changed in one table are not
    ''' sent by another table's adapter.
    ''' </summary>
    Friend WithEvents TransStringTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.TransStringTableAdapter
    ''' <summary>
    ''' A PrintDocument prints through events. Print raises BeginPrint, then PrintPage once per page
    ''' for as long as the handler sets e.HasMorePages to True, then EndPrint. A page handler that
    ''' never leaves HasMorePages False keeps producing pages.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. Its handler may
    ''' touch controls directly, but a slow handler freezes the form, and Tick does not fire while
    ''' Enabled is False.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StockNameBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed on the StockName table of the same dataset, in the same pattern as the String and
    ''' TransString adapters above.
    ''' </summary>
    Friend WithEvents StockNameTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter
    ''' <summary>
    ''' SelectedIndex is -1 whenever nothing is selected, for example right after the Items list is
    ''' filled. Indexing Items with it in that state throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBoxMenu As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Each TabPage belongs to a TabControl. The page objects and the controls on them exist
    ''' whether or not the user has opened that page, so their Checked and Value properties can be
    ''' read or set before the page is shown.
    ''' </summary>
    Friend WithEvents TabPageAlert As System.Windows.Forms.TabPage
    ''' <summary>
    ''' For a three-state CheckBox, CheckState.Indeterminate still makes Checked return True. Only
    ''' CheckState tells the two apart.
    ''' </summary>
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageExp As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageDBAdmin As System.Windows.Forms.TabPage
    Friend WithEvents LabelMSG As System.Windows.Forms.Label
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDelAll As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAutobak As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown Value is a Decimal limited to the Minimum..Maximum range, which is 0 to 100
    ''' unless changed. Assigning a value outside that range throws ArgumentOutOfRangeException. For
    ''' example, with Maximum 100, loading a stored 150 into Value fails instead of being clamped.
    ''' </summary>
    Friend WithEvents NumericUpDownXianSBFB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Converting Value with CInt uses banker's rounding. A Value of 2.5 becomes 2 and 3.5 becomes
    ''' 4, which matters only when DecimalPlaces allows fractions.
    ''' </summary>
    Friend WithEvents NumericUpDownAutobakNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAutobakDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonDelFile As System.Windows.Forms.Button
    Friend WithEvents ButtonRestore As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    ''' <summary>
    ''' With an empty item list, SelectedItem is Nothing and SelectedIndex is -1. In DropDown style,
    ''' Text can also hold typed input that matches no item.
    ''' </summary>
    Friend WithEvents ComboBoxDBbakList As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageDBbackup As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ProgressBar.Value must stay within Minimum..Maximum (0..100 by default) or assigning it
    ''' throws. Like every control here, it belongs to the UI thread, so updates from mythread must
    ''' go through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ButtonUpdateTaxType As System.Windows.Forms.Button
    Friend WithEvents ButtonSQL1 As System.Windows.Forms.Button
    Friend WithEvents ButtonUpdateDateBase As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a full DateTime including the time of day. Two pickers set to the same day at
    ''' different times differ unless both are compared through Value.Date.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxLog As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStockName As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBoxSupplie As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCatalogo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPStsta As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonClearDates As System.Windows.Forms.Button
    Friend WithEvents CheckBoxNoFapiao As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxShangpin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKuhu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxXiaoshoutongji As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJinhuoTongji As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFeiyong As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKucun As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJinhuo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDaijinquan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxXiaoshou As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageREG As System.Windows.Forms.TabPage
    Friend WithEvents ButtonREG As System.Windows.Forms.Button
    ''' <summary>
    ''' A LinkLabel reports activation through LinkClicked. LinkVisited is not set automatically; it
    ''' changes only when code assigns it.
    ''' </summary>
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelRegOnline As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxREG_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxREG_Key As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxREG_ID As System.Windows.Forms.TextBox
    Friend WithEvents TabPageProductStock As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxSavePtoP3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxDispPricePucharse As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonUpdateQueryReorderLevelZero As System.Windows.Forms.Button
    Friend WithEvents CheckBoxStockEdit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStockAlert As System.Windows.Forms.CheckBox
    Friend WithEvents TabPagePuchase As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonResetBuyLog As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' When DropDownStyle is DropDownList, Text always equals the selected item's text. In DropDown
    ''' style, Text may hold a value the user typed that is not in Items.
    ''' </summary>
    Friend WithEvents ComboBoxPucheseCount As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxUse3UnitsPu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDoubleUnitsPur As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBUnitPrice As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBProductID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBQuantity As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox0NoImp As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOrders As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A separate TabControl with its own SelectedIndex. Changing the selected page of another
    ''' TabControl does not change which page this one shows.
    ''' </summary>
    Friend WithEvents B00TabControlSale As System.Windows.Forms.TabControl
    Friend WithEvents B001TabPageInterFace As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A NumericUpDown that shows zero decimals still stores a Decimal. Its DecimalPlaces setting
    ''' rounds only the display, so Value can carry a fraction assigned from code.
    ''' </summary>
    Friend WithEvents B00231_AutoSaveOrderingInv_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents B0013_MainSaleDiamelBits_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents B0013_MainSaleDiamelBits_Label As System.Windows.Forms.Label
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents B00142_NoShowOID_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B00211_OrderDispChange_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B00201_AutoFillCash_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B0012_DateShowFormatEfec_Label As System.Windows.Forms.Label
    Friend WithEvents B00152_Order_max_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B0014_TicketCantDemil_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxDoubleUnits As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageDto As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxOrdersPunto1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents RemotePunto_CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents PUNTOServerDDNS_CheckBox65 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextBox input is limited by MaxLength, which defaults to 32767 characters. Text assigned
    ''' from code is not cut to MaxLength.
    ''' </summary>
    Friend WithEvents PUNTOServer_TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Orders_CheckBoxDtoOnTicket As System.Windows.Forms.CheckBox
    Friend WithEvents String1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TabPageReport As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents B00221_ReportAM_Label As System.Windows.Forms.Label
    Friend WithEvents B00221_ReportAM_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageAlmacen As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Once a ComboBox is bound through DataSource, Items cannot be changed directly, and
    ''' SelectedValue follows ValueMember. When the box is unbound, SelectedValue is Nothing.
    ''' </summary>
    Friend WithEvents ComboBoxDefaultAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents B0017_V_Stock_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFacturaNoStock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageCustomer As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBoxFoot1 As System.Windows.Forms.TextBox
    Friend WithEvents PrnNifAlways_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCompanyName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPhone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRegion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAdress As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents TaxNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents TabPagePrint As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxPrinterA4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrnA4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' A printer name chosen in a combo box is matched by exact string against
    ''' PrinterSettings.PrinterName. If the name is not installed, assigning it does not throw;
    ''' PrinterSettings.IsValid becomes False instead.
    ''' </summary>
    Friend WithEvents PrintA4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxPRINT_PREVIEW As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxOthers As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUsbPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DSP_ListBoxSerialPortNames As System.Windows.Forms.ComboBox
    Friend WithEvents DSP_Label29COM As System.Windows.Forms.Label
    Friend WithEvents DSP_ButtonTestDisp As System.Windows.Forms.Button
    Friend WithEvents DSP_Label23 As System.Windows.Forms.Label
    Friend WithEvents DSP_TextBoxTestDisp As System.Windows.Forms.TextBox
    Friend WithEvents DSP_ComboBoxCashCom As System.Windows.Forms.ComboBox
    Friend WithEvents DSP_NumericUpDownSerialPortNames As System.Windows.Forms.NumericUpDown
    Friend WithEvents DSP_ButtonTestCashCom As System.Windows.Forms.Button
    Friend WithEvents DSP_ComboBoxDSPType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxPrinterTicket As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxCashDrawer As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBoxDirectPrint As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelPrinterTicketCHN As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboxFont As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents PrintCHNTICKETComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTicketChn As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnicodeTicket As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label21 As Label
    Friend WithEvents NumericUpDownEndTicket As NumericUpDown
    ''' <summary>
    ''' Declared as a NumericUpDown despite its name, so the setting is read from its Decimal Value
    ''' and bounded by Minimum and Maximum.
    ''' </summary>
    Friend WithEvents TextBoxPrnOneLineWordsN As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents ComboBoxTicketLang1 As ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrint As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As CheckBox
    Friend WithEvents CheckBox101 As CheckBox
    Friend WithEvents View_bakchkBindingSource As BindingSource
    ''' <summary>
    ''' Written without the tienda_Sql prefix used on the adapters above. It resolves to the same
    ''' adapter namespace because the class sits inside Namespace tienda_Sql.
    ''' </summary>
    Friend WithEvents View_bakchkTableAdapter As jalvitiaDataSetTableAdapters.View_bakchkTableAdapter
    ''' <summary>
    ''' A bound DataGridView shows the rows of its BindingSource's current list. Cells for database
    ''' nulls hold DBNull.Value rather than Nothing, so a cell value must be checked before
    ''' converting it.
    ''' </summary>
    Friend WithEvents View_bakchkDataGridView As DataGridView
    Friend WithEvents LabelLastBakDate As Label
    Friend WithEvents TextBoxPCname As TextBox
    ''' <summary>
    ''' RadioButtons that share one parent container form one group, and checking one clears the
    ''' others. RadioButton5, 6 and 7 exclude each other only if they have the same parent.
    ''' </summary>
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents CheckBox102 As CheckBox
    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents CheckBox103 As CheckBox
    Friend WithEvents CheckBoxShowPucharseTotalInOrders As CheckBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents CheckBoxPLfamily As CheckBox
    Friend WithEvents CheckBoxPLstockbajo As CheckBox
    Friend WithEvents CheckBoxPLDto As CheckBox
    Friend WithEvents CheckBoxPLsupply As CheckBox
    Friend WithEvents CheckBoxPLstatus As CheckBox
    Friend WithEvents CheckBoxOrderInvoiceNumberResetFromZero As CheckBox
    Friend WithEvents CheckBoxOrderInvoiceNumberResetFromZeroYear As CheckBox
    Friend WithEvents CheckBoxOrderNumberResetFromZero As CheckBox
    Friend WithEvents LinkLabel12 As LinkLabel
    Friend WithEvents LinkLabel13 As LinkLabel
    Friend WithEvents CheckBoxPuntoRemoteUse As CheckBox
    Friend WithEvents Label36 As Label
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label37 As Label
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents CheckBox104 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents LinkLabel14 As LinkLabel
    Friend WithEvents LinkCusDspConfig As LinkLabel
    Friend WithEvents CheckBoxValeUseOtherTicket As CheckBox
    Friend WithEvents CheckBoxOrderValeUseTicketFoot As CheckBox
    Friend WithEvents CheckBoxOrderUseMultiPay As CheckBox
    Friend WithEvents CheckBoxOnExpVISA As CheckBox
    Friend WithEvents Label64 As Label
    Friend WithEvents NumericUpDownBale As NumericUpDown
    Friend WithEvents CheckBoxOrder2010PIC_showPrice2 As CheckBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox105 As CheckBox
    Friend WithEvents CheckBox106 As CheckBox
    Friend WithEvents Label65 As Label
    Friend WithEvents CheckBox_PurchaseplanFromOrders As CheckBox
    Friend WithEvents TextBoxSys_Default_TaxName As TextBox
    Friend WithEvents CheckBox107 As CheckBox
    Friend WithEvents ButtonSerialLector As Button
    Friend WithEvents LinkLabel15 As LinkLabel
    Friend WithEvents NumericUpDown20 As NumericUpDown
    Friend WithEvents Label33 As Label
    Friend WithEvents LinkLabel16 As LinkLabel
    Friend WithEvents Label80 As Label
    Friend WithEvents CheckBox108 As CheckBox
    Friend WithEvents CheckBox109 As CheckBox
    Friend WithEvents Label81 As Label
    Friend WithEvents LinkLabel17_sql As LinkLabel
    Friend WithEvents CheckBoxScanFirter As CheckBox
    Friend WithEvents ButtonResIni As Button
    Friend WithEvents LinkLabel17 As LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The DataPropertyName of this column decides which table column feeds it. Renaming the field
    ''' does not change the data it shows.
    ''' </summary>
    Friend WithEvents DBbakPath As DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxOrderReturnToPrepago As CheckBox
    Friend WithEvents GroupBoxNOtify As GroupBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label105 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents CheckBox144 As CheckBox
    Friend WithEvents CheckBoxExpExcelCfg1 As CheckBox
    Friend WithEvents LinkLabelExcel2007 As LinkLabel
    Friend WithEvents CheckBox145 As CheckBox
    Friend WithEvents CheckBox146 As CheckBox
    Friend WithEvents CheckBox147 As CheckBox
    Friend WithEvents CheckBox148 As CheckBox
    Friend WithEvents CheckBox151 As CheckBox
    Friend WithEvents CheckBoxStrictMode As CheckBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label107 As Label
    Friend WithEvents textboxOrdersDtoLevelA2 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA11 As TextBox
    Friend WithEvents LinkLabel18 As LinkLabel
    Friend WithEvents textboxOrdersDtoLevelA21 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA31 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA1 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA3 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA01 As TextBox
    Friend WithEvents textboxOrdersDtoLevelA0 As TextBox
    Friend WithEvents CheckBox140 As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TabPageWeb As TabPage
    Friend WithEvents UcSerchWeb As UcSerch
    ''' <summary>
    ''' A FlowLayoutPanel places children in the order of its Controls collection, so controls added
    ''' at run time appear after the existing ones. Wrapping bulk adds in SuspendLayout and
    ''' ResumeLayout avoids a layout pass for each control.
    ''' </summary>
    Friend WithEvents flpConfigWeb As FlowLayoutPanel
    Friend WithEvents LinkLabel刷新漫游设置 As LinkLabel
    Friend WithEvents LinkLabel刷新Web设置 As LinkLabel
    Friend WithEvents TabPageNewLocalSettings As TabPage
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents LocalSettings1 As UcLocalSettings
    Friend WithEvents ColorSettings1 As UcColorSettings
    Friend WithEvents InterfaceSettings1 As UcInterfaceSettings
    Friend WithEvents CheckBoxpuPriceFactory As CheckBox
    Friend WithEvents CheckBoxpuShowCode As CheckBox
    Friend WithEvents CheckBox132 As CheckBox

    ''' <summary>
    ''' Dim at class level declares a Private field. Both printer-name strings are Nothing until
    ''' assigned.
    ''' </summary>
    Dim PrinterName As String
    Dim PrinterCookName As String 'Impresora para cocina y/o bar.

    ''' <summary>
    ''' These four connection strings are separate private fields with no initial value. Each is
    ''' Nothing until set, and none is derived from the others here.
    ''' </summary>
    Dim ConnectionString As String
    Dim ConnectionStringFront As String
    Dim ConnectionStringFrontPath As String
    Dim ConnectionStringSQL As String
    Dim ENTERWW As String
    Dim woshitianshi As Boolean
    Dim demoVer As String

    ''' <summary>
    ''' VB reads &amp;H80000000 as an Integer literal, so GENERIC_READ holds -2147483648, with only
    ''' the top bit set. Combining it with GENERIC_WRITE gives &amp;HC0000000, which is -1073741824
    ''' as a signed Integer and the same 32-bit pattern when it is passed to a native call.
    ''' </summary>
    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const OPEN_EXISTING As Integer = 3

    ''' <summary>
    ''' Nothing until a Thread is created. A Thread object can be started only once, so running the
    ''' work again takes a new Thread assigned here. Code on that thread must marshal any control
    ''' access to the UI thread.
    ''' </summary>
    Dim mythread As System.Threading.Thread
    Dim step1 As Integer

    ''' <summary>
    ''' Protected fields are visible to any form derived from FormConfig, while _log is Friend and
    ''' reachable from anywhere in the assembly. All five start as Nothing. The ILogger(Of
    ''' FormConfig) type argument gives its entries this class's full type name as the log category.
    ''' </summary>
    Protected _state As DORVOLIO.Models.SessionState
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormConfig)
    Protected _公共 As Global.DORVOLIO.Services.GlobalValue
    Friend _log As Global.DORVOLIO.Services.POSLogService
    Protected _Connector As Global.DORVOLIO.Services.Connector

    ''' <summary>
    ''' A Date field defaults to DateTime.MinValue. Subtracting it from Now before it is assigned
    ''' yields a huge TimeSpan rather than an error.
    ''' </summary>
    Dim starttime As Date

    '''''''''''    4.0 新增
    '''''''''''    并发相关
    Private ThreadRowCount As Integer        ' 线程数
    ''' <summary>
    ''' Starts at 0. If several threads update it at once, each increment needs Interlocked or a
    ''' lock to be counted, because += reads, adds and writes in separate steps.
    ''' </summary>
    Private ThreadRowCountCompleted As Integer
    ''' <summary>
    ''' Uses the EventHandler delegate, so subscribers receive a sender and EventArgs. RaiseEvent is
    ''' allowed only inside FormConfig, and handlers run on whichever thread raises the event, which
    ''' may not be the UI thread.
    ''' </summary>
    Event Completed As EventHandler        ' 声明事件
    ' 线程通知
    Private AllThreadLoadFinish As Boolean
    ''' <summary>
    ''' The list is Nothing until a List(Of String) is created. Calling Add or reading Count before
    ''' then throws NullReferenceException.
    ''' </summary>
    Dim 字体列表 As List(Of String)
    ''' <summary>
    ''' These four flags start False for each new FormConfig instance and keep their values for the
    ''' life of that instance. Opening the settings through a fresh FormConfig starts them all False
    ''' again.
    ''' </summary>
    Dim Load接口授权 As Boolean
    Dim Load颜色 As Boolean
    Dim Load本地设置 As Boolean
    Dim Load默认仓库 As Boolean
End Class

End Namespace
