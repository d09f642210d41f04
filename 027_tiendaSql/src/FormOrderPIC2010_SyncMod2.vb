' Declares the state of a Windows Forms form. The state consists of designer-generated controls,
' including text columns for a product grid, plus two SQL Server connections, sync flags, a
' stopwatch, counters and public progress fields. With Option Infer Off, a local declared without
' an As clause is typed Object instead of taking its initializer's type.
Option Infer Off

Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DORVOLIO
Imports DORVOLIO.Connector
Imports DORVOLIO.Core
Imports DORVOLIO.EnumFile
Imports DORVOLIO.Enums
Imports DORVOLIO.Interfaces
Imports DORVOLIO.SchedulerManager.Interfaces
Imports DORVOLIO.Usb
Imports DORVOLIO.Users
Imports DORVOLIO.Views
Imports DORVOLIO.Views.Interfaces
Imports DORVOLIO.Wifi
Imports DORVOLIO.win.Util
Imports CashlogyConnectorDLL
Imports CSRedis
Imports Magicodes.ExporterAndImporter.Core
Imports Microsoft.Reporting.WinForms
Imports tienda_Sql.JsonClass
Imports Wing

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormOrderPIC2010_SyncMod2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses. Assigning a
    ''' new control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents CheckBoxSyncToLocal As CheckBox
    ''' <summary>
    ''' Each product column is a DataGridViewTextBoxColumn, so its cells show and edit their values
    ''' as text.
    ''' </summary>
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents BarCode As DataGridViewTextBoxColumn
    Friend WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2 As DataGridViewTextBoxColumn
    Friend WithEvents Picture As DataGridViewTextBoxColumn
    Friend WithEvents Discount As DataGridViewTextBoxColumn
    Friend WithEvents Remark As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice3 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice4 As DataGridViewTextBoxColumn
    Friend WithEvents Tax As DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As DataGridViewTextBoxColumn
    Friend WithEvents CategoryID As DataGridViewTextBoxColumn
    Friend WithEvents CategoryName As DataGridViewTextBoxColumn
    Friend WithEvents ProductName3 As DataGridViewTextBoxColumn
    Friend WithEvents SupplierID As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As DataGridViewTextBoxColumn
    Friend WithEvents MarketingNO As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBoxSpecial1 As CheckBox

    ''' <summary>
    ''' A class-level Dim is Private, so only this form's own code can reach these connections. They
    ''' start as Nothing until assigned.
    ''' </summary>
    Dim con As SqlClient.SqlConnection
    Dim con2 As SqlClient.SqlConnection


    Dim strwait As String
    Dim CRLF2 As String

    ''' <summary>
    ''' These Boolean and Integer fields start at False and 0, so each run begins from those values
    ''' unless code resets them.
    ''' </summary>
    Dim synsing As Boolean
    ''' <summary>
    ''' The stopwatch field stays Nothing until an instance is assigned, so calling it before then
    ''' throws.
    ''' </summary>
    Dim watch As Stopwatch
    Dim loadPic As Boolean
    Dim info As String
    Dim stepSync As Integer
    Dim productcount As Integer

    ''' <summary>
    ''' These fields are Public, so code outside the form can read and write them directly.
    ''' </summary>
    Public UpdateProductInfo As String
    Public UpdateProductMax As Integer
    Public UpdateProductVal As Integer


#Region "变量"

    ''' <summary>
    ''' 会话状态
    ''' </summary>
    Protected _state As Models.SessionState

    ''' <summary>
    ''' 日志信息
    ''' </summary>
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormOrderPIC2010_SyncMod2)

    ''' <summary>
    ''' 公共部件
    ''' </summary>
    Protected _公共 As DORVOLIO.Services.GlobalValue

    '''' <summary>
    '''' POS日志
    '''' </summary>
    Friend _log As DORVOLIO.Services.POSLogService

    ''' <summary>
    ''' Like the other class-level strings, timestampJM starts as Nothing rather than an empty
    ''' string.
    ''' </summary>
    Dim timestampJM As String

#End Region

End Class

End Namespace
