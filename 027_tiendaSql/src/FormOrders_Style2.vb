' Holds an order form's running totals, tax options, print buffers and caller-settable
' identifiers, plus the constructor and disposal of its designer components.
Imports System.Data.SqlClient

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    Private total_Quantity As Integer
    Private total_price As Single
    Private total_discunt As Single
    Private total_TextBoxProfits As Single
    Private TaxTotal As Double
    Private Total As Double
    Private BaseTotal As Double

    Private CRLF As String = ControlChars.CrLf
    Public paid As Boolean = False
    Private cancel_row As Boolean = False
    Public id_from_nemu As String
    ''' <summary>
    ''' Defaults to "1" rather than Nothing until a caller assigns another value.
    ''' </summary>
    Public id_from_Customer As String = "1"
    Public AttcTax As Boolean = False
    ''' <summary>
    ''' Read from application settings once, as each form instance is constructed.
    ''' </summary>
    Public Tax_Type As String = My.Settings.DefaultTaxType
    Private print_ok As Boolean
    Private prn_string_head As String
    Private prn_string_head2 As String
    Private prn_string As String

    Public Load_OrderID As Integer = 0
    Private orderByDenssen1 As Boolean = False

    Public TicketNew As String
    Public Rowid_from_nemu As Integer  'Produck datagrid RowIndex 从菜单传递初始

    Private AppPath As String = Application.StartupPath

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips disposal when no designer components exist, or when called with
            ' disposing False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base Form still releases its resources even if disposing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
End Namespace
