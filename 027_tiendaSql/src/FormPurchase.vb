' Declares the state of a partial Windows Forms class: running totals, status flags, grid columns
' and a timer declared WithEvents, service references, and purchase, supplier and product
' entities. None of the fields has an initializer, so each starts at its type's default.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Security.Cryptography
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Magicodes.IE.Excel
Imports FreeSql.Internal
Imports DataTable = System.Data.DataTable
Imports System.Data.SqlTypes
Imports Microsoft.Extensions.Logging
Imports FontAwesome.Sharp


Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    Friend CommandTextOrderFormSearchProductWhere As String
    Friend _listProduct As List(Of ProductsPurchase)
    Friend __log As POSLogService

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these columns' events with Handles clauses.
    ''' </summary>
    Friend WithEvents StockPP As DataGridViewTextBoxColumn
    Friend WithEvents StockID As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A button column draws its cells as buttons.
    ''' </summary>
    Friend WithEvents StockName As DataGridViewButtonColumn
    Friend WithEvents TimerShowInfo As System.Windows.Forms.Timer

    Private total_Quantity As Integer
    ''' <summary>
    ''' Single keeps only about seven significant digits, less than the Double used for
    ''' PriceFactoryTotal.
    ''' </summary>
    Private total_price As Single
    Private PriceFactoryTotal As Double
    ''' <summary>
    ''' Public so other code can read or set it. Like every Boolean field here, it starts False.
    ''' </summary>
    Public paid As Boolean
    Private cancel_row As Boolean
    Public id_from_nemu As String
    Public id_from_Customer As String
    ''' <summary>
    ''' Dim at class level declares a Private field, the same as the Private fields around it.
    ''' </summary>
    Dim print_ok As Boolean
    Dim orderByDenssen1 As Boolean
    Dim ask0 As Boolean

    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Public Rowid_from_nemu As Integer

    Private IsEdit As Boolean
    Private EditIng As Boolean
    Private EditIngColor As Color
    Private EditIngFont As Font
    Private PrintBarCodeEatchCodeOnce As Integer
    Private Load_Product_Deatills As Boolean
    Private title As String
    Private IsorderBySerial As Boolean
    Private noAskNoFound As Boolean
    Private ForcePurchaseSaveCHK As Boolean
    Private FindCount As Integer
    Dim FormAdvPlanNewPucherse As FormAdvPlan

#Region "_Services"
    Protected _公共 As GlobalValue

    Protected _state As SessionState
    Protected _logger As ILogger(Of FormPurchase)
    Protected _connector As Connector
    Protected _dataService As ExternalDatasService
    Protected _reportService As ReportService
    Protected _log As POSLogService
    Protected _magicodesIEService As MagicodesIEService


#End Region

#Region "_Entitys"
    ''' <summary>
    ''' These entity references stay Nothing until assigned, so a member reached before that raises
    ''' NullReferenceException.
    ''' </summary>
    Private _purchase As Purchase
    Private _purchaseDetails As List(Of PurchaseDetails)
    Private _supplier As SuppliersLite
    Private _product As ProductsLite

    Private 单据DGV As DataGridView
    Private 商品DGV As DataGridView

#End Region

    Private PurchaseRemark As String

    Private isSavingPucharse As Boolean
    Private 入货单数据存在 As Boolean

End Class

End Namespace
