' Declares one part of a Windows Forms form: the designer-managed controls and the per-instance
' state that the form's logic works with. The controls include text boxes, buttons, date pickers,
' a picture box, menu items and two history grids. Each grid is declared beside a typed dataset
' table adapter and a binding source. Every control field is WithEvents, so handler methods in the
' partial class can attach to them with Handles clauses. The public fields let other code set edit
' keys and read flags such as saveok.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Threading
Imports DORVOLIO.Services

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormProductDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Renaming a WithEvents field breaks every Handles clause that names it. Assigning a new
    ''' control to the field moves those handlers to the new instance, as the language defines for
    ''' WithEvents.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents 保质期ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents color As DataGridViewTextBoxColumn
    Friend WithEvents ColorName As DataGridViewTextBoxColumn
    Friend WithEvents Quanty As DataGridViewTextBoxColumn
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents DtoExipDateDateTimePicker As DateTimePicker
    Friend WithEvents Button5 As Button
    Friend WithEvents 默认税率ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents LabelTimeStampPicture As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonSupplierMore As Button
    ''' <summary>
    ''' The adapter, binding source and grid declared here form one set for purchase history. The
    ''' order-history set below uses the same three types.
    ''' </summary>
    Friend WithEvents D_PurchaseHistoryTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.D_PurchaseHistoryTableAdapter
    Friend WithEvents D_PurchaseHistoryBindingSource As BindingSource
    Friend WithEvents D_PurchaseHistoryDataGridView As DataGridView
    Friend WithEvents ButtonMoreClose As Button
    Friend WithEvents 不出发票商品替换ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxProductName5_httpNO As TextBox
    Friend WithEvents CheckBoxPreBarcode As CheckBox
    Friend WithEvents ButtonSaleMore As Button
    Friend WithEvents D_OrdersHistoryTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.D_OrdersHistoryTableAdapter
    Friend WithEvents D_OrdersHistoryBindingSource As BindingSource
    Friend WithEvents ButtonSaleMoreClose As Button
    Friend WithEvents D_OrdersHistoryDataGridView As DataGridView
    Friend WithEvents ToolStripMenuItemFacYalb As ToolStripMenuItem
    Friend WithEvents LabeTimeStamp As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents LabelCategory2 As Label
    Friend WithEvents TextBoxCategory2 As TextBox
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents Label20 As Label
    Friend WithEvents ComboBoxStatus As ComboBox
    Friend WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseBultos As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents OrdersBultos As DataGridViewTextBoxColumn
    Friend WithEvents OrdersQuantity As DataGridViewTextBoxColumn
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonMore As Button
    Friend WithEvents DateTimePickerDtoStartDate As DateTimePicker
    Friend WithEvents LabelDtoExipDate As Label
    Friend WithEvents LabelDtoStartDate As Label
    Friend WithEvents LabelDtoExipDateC As Label
    Friend WithEvents LabelDtoStartDateC As Label
    Friend WithEvents ButtonAddDaysDtoStart As Button
    Friend WithEvents ButtonAddDaysDtoExip As Button
    Friend WithEvents LabelMU型号助手 As Label
    Friend WithEvents Label多条码助手 As Label
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Public fields start as False or Nothing until someone sets them, so code that reads them
    ''' must allow for those defaults. For example, Edit_PID stays Nothing if the caller never
    ''' assigns it.
    ''' </summary>
    Public ProduceAdd_status As Boolean
    Public New_Catalogo As Boolean
    Public Orders_Format As String
    ''' <summary>
    ''' ReadOnly fields can be assigned only in their declaration or in a constructor, so any value
    ''' for CRLF2 and watch must be set there.
    ''' </summary>
    Private ReadOnly CRLF2 As String
    ''' <summary>
    ''' Dim at class level makes a field Private. This Boolean starts as False.
    ''' </summary>
    Dim cancel As Boolean
    Public Edit_Usercode As String
    Public Edit_Pcode As String
    Public Edit_PID As String
    Public saveok As Boolean

    Private ReadOnly watch As Stopwatch
    ''' <summary>
    ''' oldPrice, DtoValit and myPID are private and start as 0, False and 0.
    ''' </summary>
    Dim oldPrice As Double
    Dim DtoValit As Boolean
    Dim myPID As Integer
    ''' <summary>
    ''' This field is Protected, so a class that derives from this form can reach the users data
    ''' service. It holds Nothing until it is assigned.
    ''' </summary>
    Protected _UsersDataService As UsersDataService

End Class
End Namespace
