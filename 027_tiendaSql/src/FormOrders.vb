' Declares the fields of an orders form as one part of a partial class. The fields are grid
' columns and labels for order lines and totals, menu items, helper objects whose events the form
' can handle, flags, SQL text and a user32 keyboard-state import. This part holds no logic. Every
' field starts at its default, Nothing or False, until other code of the class sets it.
Imports System.Runtime.InteropServices
Imports DORVOLIO
Imports DORVOLIO.Services.Models.WinForm
Imports tienda_Sql.jalvitiaDataSetTableAdapters
Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

#Region "键盘钩子"
    ''' <summary>
    ''' Boolean fields start as False, so this flag stays off until other code of the class sets it.
    ''' </summary>
    Private 临时关闭队列 As Boolean
    Private _功能1 As Object
    Friend _log As DORVOLIO.Services.POSLogService

    ''' <summary>
    ''' The Win32 call fills the passed array with one byte per virtual key, 256 in all, so the
    ''' buffer needs at least 256 entries; a nonzero return means success.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetKeyboardState")>
    Public Shared Function GetKeyboardState(ByVal pbKeyState As Byte()) As Integer
    End Function

#End Region

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields be attached automatically, and
    ''' reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents SupplierID_Order As DataGridViewTextBoxColumn
    Friend WithEvents TotalFormat As DataGridViewTextBoxColumn
    Friend WithEvents AccTax As DataGridViewTextBoxColumn
    Friend WithEvents ProfitsED As DataGridViewTextBoxColumn
    Friend WithEvents ETotal As DataGridViewTextBoxColumn
    Friend WithEvents StockID As DataGridViewTextBoxColumn
    Friend WithEvents StockName As DataGridViewButtonColumn
    Friend WithEvents Stock_Orders As DataGridViewTextBoxColumn
    Friend WithEvents subtotalCalc As DataGridViewTextBoxColumn
    Friend WithEvents PriceBasePrint As DataGridViewTextBoxColumn
    Friend WithEvents DiscountFinal As DataGridViewTextBoxColumn
    Friend WithEvents OrderDateLabel1 As Label
    Friend WithEvents OrderIDTextBox As Label
    Friend WithEvents QuantityTotalLabel1 As Label
    Friend WithEvents SubtotalLabel1 As Label
    Friend WithEvents LabelStrTax As Label
    Friend WithEvents LabelStrBase As Label
    Friend WithEvents LabelStrTotalWithTax As Label
    Friend WithEvents LabelStrExtTac As Label
    Friend WithEvents LabelPaid As Label
    Friend WithEvents OrderIDLabel As Label
    Friend WithEvents 刷新库位列ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As ToolStripSeparator
    Friend WithEvents 刷新库存库位列ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 输出销售到输出ExcelIIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 输出销售到输出ExcelIIIToolStripMenuItem As ToolStripMenuItem

#Region "属性和变量声明"
    Private BGcolor As System.Drawing.Color
    Private _orderFrom As OrderFrom
    ''' <summary>
    ''' 订单是否正在保存中
    ''' </summary>
    Dim isSavingOrder As Boolean
    Friend WithEvents TestLoan As Loan
    Private _静态 As 销售静态变量
    Private 销售ioc As List(Of Object)
    Private 销售Optons As 销售Optons
    Friend WithEvents _开单工具 As 开单工具
    Friend WithEvents _初始化 As 初始化
    Friend WithEvents _单据输入处理 As 单据输入处理
    Friend WithEvents _推销员折扣ED As 推销员折扣ED
    Friend WithEvents _折扣组DG As 折扣组DG
    Friend WithEvents _网站APP相关 As 网站APP相关
    Friend WithEvents _客制化功能 As 客制化功能
    Friend WithEvents _调试 As AppSettingVB

    ''' <summary>
    ''' Handlers receive the standard sender and EventArgs pair.
    ''' </summary>
    Event Completed As EventHandler

    'finished loading threads...
    Dim AllThreadLoadFinish As Boolean

#End Region

    ''' <summary>
    ''' Both names take String from the one As clause and hold Nothing until assigned.
    ''' </summary>
    Private SqlOrder, SqlOrderDetails As String

    Dim 原始税格式 As Boolean

    Dim isDebug As Boolean
    ''' <summary>
    ''' The list is Nothing until it is created, so adding coupons before a New would throw.
    ''' </summary>
    Dim CouponID As List(Of MiniProgramApi.Model.Requests.CouponRequests.MyCoupons)
End Class
End Namespace
