' Declares the controls and working state of a Windows Forms form that holds product grids, import
' menus, pricing inputs and a status bar, together with typed dataset adapters for products,
' suppliers and categories. Every control field before DialogResult1 is Friend WithEvents, so
' event handlers elsewhere in the partial class can attach with Handles clauses and other code in
' the assembly can reach the controls. None of the fields is initialized here: object fields stay
' Nothing, numbers zero and Booleans False until other code assigns them, so any method that reads
' them needs that setup to have run first.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports System.Threading
Imports DORVOLIO.Controles
Imports DORVOLIO.SyncDB
Imports DORVOLIO.Comun
Imports System.Data.SqlClient
Imports DORVOLIO.Services
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Typed dataset, binding source and table adapter for products: the binding source sits
    ''' between a dataset table and the controls bound to it, and the adapter moves rows between
    ''' that table and the database.
    ''' </summary>
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    ''' <summary>
    ''' Field names containing non-Latin characters are ordinary identifiers in Visual Basic and
    ''' must be referenced exactly as spelled here.
    ''' </summary>
    Friend WithEvents Button粘贴 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDownPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxPrice As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonAsk As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUpdateAll As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    ''' <summary>
    ''' Suppliers and categories each get their own binding source and table adapter, so each table
    ''' is filled and bound independently of the products trio.
    ''' </summary>
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents SuppliersTableAdapter As jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents ButtonAddSuoolier As Button
    Friend WithEvents ButtonAddCategory As Button
    Friend WithEvents CategoryIDComboBox As ComboBox
    Friend WithEvents SupplierIDComboBox As ComboBox
    Friend WithEvents CategoriesBindingSource As BindingSource
    Friend WithEvents CategoriesTableAdapter As jalvitiaDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents CheckBoxUpdate1 As CheckBox
    Friend WithEvents CheckBoxNoAddStock As CheckBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBoxUpDateBarcode As CheckBox
    Friend WithEvents CheckBox35 As CheckBox
    Friend WithEvents CheckBoxP1 As CheckBox
    Friend WithEvents CheckBox33 As CheckBox
    Friend WithEvents CheckBox32 As CheckBox
    Friend WithEvents CheckBox31 As CheckBox
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBoxUseSelectUpdate As CheckBox
    Friend WithEvents CheckBoxSmartUsercode As CheckBox
    ''' <summary>
    ''' A second products adapter type, separate from ProductsTableAdapter, with its own binding
    ''' source, so its rows are filled through a different adapter than the main products table.
    ''' </summary>
    Friend WithEvents ProductsRemoteBindingSource As BindingSource
    Friend WithEvents ProductsRemoteTableAdapter As jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
    Friend WithEvents UserCodeLabel1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents UnitPriceLabel1 As Label
    Friend WithEvents PricePurchaseLabel1 As Label
    Friend WithEvents ProductNameLabel1 As Label
    Friend WithEvents UnitPrice2Label1 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CheckBoxDtoRemark As CheckBox
    Friend WithEvents CheckBox36 As CheckBox
    Friend WithEvents CheckBoxSQLBeta As CheckBox
    Friend WithEvents CheckBoxIva As CheckBox
    Friend WithEvents CheckBoxP4 As CheckBox
    Friend WithEvents CheckBoxP3 As CheckBox
    Friend WithEvents CheckBoxP2 As CheckBox
    Friend WithEvents CheckBoxEAN13 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBoxFamilia As CheckBox
    Friend WithEvents RadioButtonASM3 As RadioButton
    Friend WithEvents RadioButtonASM2 As RadioButton
    Friend WithEvents RadioButtonASM1 As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents CheckBoxSupplier As CheckBox
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers may touch controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonCusPaste As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    ''' <summary>
    ''' The NUpDown controls are not declared in numeric order (05 down to 01, then 08, 07, 06 and
    ''' onward), so their declaration order says nothing about their numbering.
    ''' </summary>
    Friend WithEvents NUpDown05 As NumericUpDown
    Friend WithEvents NUpDown04 As NumericUpDown
    Friend WithEvents NUpDown03 As NumericUpDown
    Friend WithEvents NUpDown02 As NumericUpDown
    Friend WithEvents NUpDown01 As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents NUpDown08 As NumericUpDown
    Friend WithEvents CheckBoxRemark2P2 As CheckBox
    Friend WithEvents CheckBoxSale As CheckBox
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Label57 As Label
    Friend WithEvents CheckBoxASM_REF_Repeat As CheckBox
    Friend WithEvents ButtonASMEXP As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ButtonIMPLocalPIC As Button
    Friend WithEvents PicturePictureBox As PictureBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ButtonBH As Button
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents Button6 As Button
    Friend WithEvents CheckBoxRemoveXXcode As CheckBox
    Friend WithEvents TextBoxRule As TextBox
    Friend WithEvents TextBoxORG As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents TextBoxEND As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CheckBoxFano As CheckBox
    Friend WithEvents CheckBoxFsimplo As CheckBox
    Friend WithEvents CheckBoxFchn As CheckBox
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents CheckBoxName2 As CheckBox
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents ButtonImpBriteLix As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents CheckBoxQ2 As CheckBox
    Friend WithEvents CheckBoxQ1 As CheckBox
    Friend WithEvents CheckBoxASM_p2 As CheckBox
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents ButtonImpOther As Button
    ''' <summary>
    ''' Context menu whose items, declared just below, are held as fields so that handlers can tell
    ''' which item raised a click.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 意大利欧华商品ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 通用SQLSERVER数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ASM格式仓库区蓝底黑屏那个软件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GWPOS单文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BaihuiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 正大新版ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Bohao博浩ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CheckBoxR1 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents RadioButtonOuHua As RadioButton
    Friend WithEvents CheckBoxRounding As CheckBox
    Friend WithEvents 意大利BOSONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents 意大利云销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NUpDown07 As NumericUpDown
    Friend WithEvents Label12 As Label
    Friend WithEvents NUpDown06 As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents NUpDown13 As NumericUpDown
    Friend WithEvents Label16 As Label
    Friend WithEvents NUpDown12 As NumericUpDown
    Friend WithEvents Label14 As Label
    Friend WithEvents NUpDown09 As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents NUpDown14 As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents NUpDown18 As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents NUpDown15 As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents NUpDown16 As NumericUpDown
    Friend WithEvents Label20 As Label
    Friend WithEvents NUpDown11 As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents NUpDown10 As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents NUpDown17 As NumericUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents CheckBoxStorageLocation As CheckBox
    Friend WithEvents NUpDown19 As NumericUpDown
    Friend WithEvents Label23 As Label
    Friend WithEvents CheckBoxDirectImportFormatCheck As CheckBox
    Friend WithEvents ButtonApply As Button
    Friend WithEvents ButtonDefecto As Button
    Friend WithEvents LabelFormat As Label
    Friend WithEvents TextBoxAlbformat As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents LinkLabel11 As LinkLabel
    Friend WithEvents Button自定义数据连接导入 As Button
    Friend WithEvents LinkLabel12 As LinkLabel
    Friend WithEvents DataGridViewOrgIMP As DataGridView
    Friend WithEvents Button自定义数据处理 As Button
    Friend WithEvents ButtonImp2LaysPhoto As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    ''' <summary>
    ''' ToolStripItem objects such as LabelMsg and ProgressBar1 are not Controls and have no Invoke
    ''' of their own, so code on a background thread that updates them has to marshal through
    ''' StatusStrip1 or the form.
    ''' </summary>
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelMsg As ToolStripStatusLabel
    Friend WithEvents ProgressBar1 As ToolStripProgressBar
    Friend WithEvents Button处理 As ToolStripDropDownButton
    Friend WithEvents buttonClear As ToolStripMenuItem
    Friend WithEvents buttonRemoveChn As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSplitButton raises its own click for the button face, separately from clicks on
    ''' its drop-down items such as buttonStop1.
    ''' </summary>
    Friend WithEvents Button执行添加 As ToolStripSplitButton
    Friend WithEvents buttonStop1 As ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButtonConfig As ToolStripDropDownButton
    Friend WithEvents 名字为空自动复制编号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 自由编辑模式ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 使用自定义格式ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A second UI-thread timer, independent of Timer1; each has its own interval and Tick handler.
    ''' </summary>
    Friend WithEvents TimerWaitandAutoAdd As System.Windows.Forms.Timer
    Friend WithEvents menu显示列 As ToolStripDropDownButton
    Friend WithEvents CheckBox6 As CheckBox
    ''' <summary>
    ''' Column objects held as fields let code address a grid column directly instead of by index or
    ''' name string; the names ending in 1 here are different columns from UserCode, BarCode and the
    ''' rest declared further down.
    ''' </summary>
    Friend WithEvents UserCode1 As DataGridViewTextBoxColumn
    Friend WithEvents BarCode1 As DataGridViewTextBoxColumn
    Friend WithEvents ProductName1 As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit1 As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd1 As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase1 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice1 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice222 As DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As DataGridViewTextBoxColumn
    Friend WithEvents ColumnPuTotal As DataGridViewTextBoxColumn
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel13 As LinkLabel
    Friend WithEvents ButtonImport As ToolStripDropDownButton
    Friend WithEvents ButtonImportFromCopy As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ButtonImportASM1 As ToolStripMenuItem
    Friend WithEvents ButtonImportASM2 As ToolStripMenuItem
    Friend WithEvents ButtonImportASM3 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ButtonImportExcel As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 测试版客户导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户信息导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 供应商信息导入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 一万测试ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 测试执行添加ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBoxUseORM As CheckBox
    Friend WithEvents Label公式 As Label
    Friend WithEvents 预处理数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button导入图片两层类别II As Button
    Friend WithEvents LinkLabel14 As LinkLabel
    Friend WithEvents LinkLabel15 As LinkLabel
    ''' <summary>
    ''' Second set of grid columns; renaming a column in the designer renames the field, so code
    ''' that looks columns up by Name string must be kept in step.
    ''' </summary>
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents BarCode As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents Quantity As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2 As DataGridViewTextBoxColumn
    Friend WithEvents dto As DataGridViewTextBoxColumn
    Friend WithEvents remark As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice3 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice4 As DataGridViewTextBoxColumn
    Friend WithEvents Iva As DataGridViewTextBoxColumn
    Friend WithEvents Categoria As DataGridViewTextBoxColumn
    Friend WithEvents Suppelier As DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As DataGridViewTextBoxColumn
    Friend WithEvents Categoria2 As DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As DataGridViewTextBoxColumn
    Friend WithEvents PhotoPath As DataGridViewTextBoxColumn
    Friend WithEvents StockName As DataGridViewTextBoxColumn
    Friend WithEvents fjson As DataGridViewTextBoxColumn
    Friend WithEvents Plength As DataGridViewTextBoxColumn
    Friend WithEvents Pwidth As DataGridViewTextBoxColumn
    Friend WithEvents Pheight As DataGridViewTextBoxColumn
    Friend WithEvents Pweight As DataGridViewTextBoxColumn
    Friend WithEvents ExpirationDate As DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxExpirationDate As CheckBox
    Friend WithEvents NUpDown21 As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents NUpDown20 As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents MenuStrip1 As MenuStrip
    ''' <summary>
    ''' Pre-processing menu whose ToolStripTextBox items hold the text to remove and the replacement
    ''' text, with TextBoxPreProcess as the RichTextBox they act on.
    ''' </summary>
    Friend WithEvents Menu去除字符下拉选择 As ToolStripMenuItem
    Friend WithEvents TextBoxPreProcessRemove As ToolStripTextBox
    Friend WithEvents Menu替换为下拉选择 As ToolStripMenuItem
    Friend WithEvents TextBoxPreProcessReplace As ToolStripTextBox
    Friend WithEvents Menu执行替换 As ToolStripMenuItem
    Friend WithEvents Menu预处理_处理数据 As ToolStripMenuItem
    Friend WithEvents TextBoxStatusPreProcess As TextBox
    Friend WithEvents Menu去除字符 As ToolStripMenuItem
    Friend WithEvents 预配置方案ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 清空粘贴ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxPreProcess As RichTextBox

    ''' <summary>
    ''' A String, not the DialogResult enum, and a separate member from Form.DialogResult because
    ''' the name differs.
    ''' </summary>
    Friend DialogResult1 As String
    Friend pid As String


    ''' <summary>
    ''' Integer field that starts at zero until assigned.
    ''' </summary>
    Friend CID As Integer
    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form and shared by every method
    ''' of the partial class.
    ''' </summary>
    Dim Save_to_local_Format As String
    ''' <summary>
    ''' Held as a field, so the connection outlives any single method, and whichever code opens it
    ''' also has to close it.
    ''' </summary>
    Dim conImp As SqlConnection
    Dim step1 As Integer
    ''' <summary>
    ''' Both stopwatches are Nothing until created, so calling Start or reading Elapsed before that
    ''' raises NullReferenceException.
    ''' </summary>
    Dim watch As Diagnostics.Stopwatch
    Dim watch1 As Diagnostics.Stopwatch
    Dim CRLF2 As String
    Dim editadd As Boolean
    ''' <summary>
    ''' Plain Boolean flags that start False.
    ''' </summary>
    Dim stop_update As Boolean
    Dim stop1 As Boolean
    Dim load_ok As Boolean
    Dim procceing As Boolean
    Dim text2 As String
    ''' <summary>
    ''' Both thread fields are Nothing until a Thread is created; code running on such a thread must
    ''' reach controls through Invoke, since WinForms controls belong to the UI thread.
    ''' </summary>
    Dim mythread0 As Thread
    Dim mythread1 As Thread
    Dim Split1 As Integer

    Dim mouse As Boolean

    ''' <summary>
    ''' In this form of declaration fields2() becomes an array of String and the other names plain
    ''' Strings; the array is Nothing until it is assigned or ReDim'd.
    ''' </summary>
    Dim fields2(), AddProduct_usercode, AddProduct_barcode, AddProduct_ProductName, AddProduct_ProductName2 As String
    ''' <summary>
    ''' The AddProduct_ fields hold one product's values at a time; as fields rather than locals,
    ''' they keep whatever was last assigned until overwritten, so code filling them for a new
    ''' product must set every one it relies on.
    ''' </summary>
    Dim AddProduct_priceBuy, AddProduct_UnitPrice1 As Double
    Dim AddProduct_Unis As Integer
    ''' <summary>
    ''' One statement declaring two types: AddProduct_Unis2 is Integer and CodeReplace is String.
    ''' </summary>
    Dim AddProduct_Unis2 As Integer, CodeReplace As String
    Dim AddProduct_UnitPrice2, AddProduct_UnitPrice3, AddProduct_UnitPrice4, AddProduct_Iva As Double
    Dim AddProduct_Familia As Integer
    Dim AddProduct_Familia2 As String
    Dim AddProduct_Suppelier As Integer
    Dim AddProduct_Q1 As Integer
    Dim AddProduct_Q2 As Integer
    Dim AddProduct_dto1 As Integer
    Dim AddProduct_remark1 As String
    Dim AddProduct_StorageLocation, AddProduct_StockName As String
    Dim AddProduct_Plength, AddProduct_Pwidth, AddProduct_Pheight, AddProduct_Pweight As Double
    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue, midnight on 1 January of year 1, not Nothing.
    ''' </summary>
    Dim AddProduct_ExpirationDate As Date
    Dim AddProduct_Leng5Remark As String
    Dim AddProduct_Leng3ProductName As String, AddProduct_Leng4ProductName As String, AddProduct_Leng5ProductName As String
    ''' <summary>
    ''' Three Integer counters, all zero at construction; they keep counting until code resets them.
    ''' </summary>
    Dim real_Recores, Add_Recores, Update_Recores As Integer
    Dim delimiter As String
    Dim allupdate As Boolean
    Dim AllStone As Boolean
    Dim noAskRepeat As Boolean
    Dim isLive As String
    Dim EditIng As Boolean
    ''' <summary>
    ''' Color is a structure whose default is Color.Empty, while the Font field is Nothing until
    ''' assigned.
    ''' </summary>
    Dim EditIngColor As Drawing.Color
    Dim EditIngFont As Drawing.Font
    Dim SetPic As Boolean
    Dim picpath As String
    Dim asmP1is14 As Integer
    ''' <summary>
    ''' Decimal field starting at 0D, so a value computed from it before assignment is scaled by
    ''' zero.
    ''' </summary>
    Dim Sales_profit_rate As Decimal
    ''' <summary>
    ''' Two collection references declared together; both are Nothing until each is set to an
    ''' existing grid's Columns.
    ''' </summary>
    Private 商品, 单据 As DataGridViewColumnCollection
    ''' <summary>
    ''' The dictionary is not created here, so lookups or adds before a New Dictionary is assigned
    ''' raise NullReferenceException.
    ''' </summary>
    Private cols As Dictionary(Of String, String)

    ''' <summary>
    ''' Protected fields are visible to forms that inherit from this one, and stay Nothing until
    ''' set.
    ''' </summary>
    Protected _state As DORVOLIO.Models.SessionState
    ''' <summary>
    ''' The generic argument makes the logger's category the full name of this form type.
    ''' </summary>
    Protected _logger As ILogger(Of FormPurchaseDirect)
    Protected _公共 As GlobalValue


    ''' <summary>
    ''' Two separately declared ProductsDataService fields; whether they refer to one instance or
    ''' two depends on how they are assigned.
    ''' </summary>
    Protected _dataService As ProductsDataService
    Protected _dataServiceSearch As ProductsDataService
    ''' <summary>
    ''' Supplier service field, Nothing until assigned.
    ''' </summary>
    Protected _suppliersDataService As SuppliersDataService

    ''' <summary>
    ''' Both lists are Nothing until created, so code adding to them must create them first.
    ''' </summary>
    Private _directDto As List(Of DirectDto)
    Private _supplierWithFjson As List(Of SuppliersLite)
    ''' <summary>
    ''' Private Boolean that starts False until code sets it.
    ''' </summary>
    Private temp_DirectImportFormatCheck As Boolean
    Private impSQLFormat As String
    Private noCheckProductDatas As Boolean

    ''' <summary>
    ''' Integer field that starts at zero until assigned.
    ''' </summary>
    Private 最后一个列 As Integer

End Class
End Namespace
