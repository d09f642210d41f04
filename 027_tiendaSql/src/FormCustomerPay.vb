' Declares part of a designer-generated Windows Forms class: a panel, a checkbox and grid columns
' for order rows, including per-row totals and Cash, VISA, Bank and PayOthers amounts. It also
' holds customer and employee fields, two totals and an order list that the rest of the form reads
' and fills.
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports CashlogyConnectorDLL
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers with Handles clauses, and
    ''' Friend makes each control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents PayUserID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Discount As DataGridViewTextBoxColumn
    Friend WithEvents Amount As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column1 is the only checkbox column here, so each grid row can be ticked on its own.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewCheckBoxColumn
    Friend WithEvents OrderID As DataGridViewTextBoxColumn
    Friend WithEvents OrderDate As DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents UserID As DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As DataGridViewTextBoxColumn
    Friend WithEvents AlbaranID As DataGridViewTextBoxColumn
    Friend WithEvents SubTotal As DataGridViewTextBoxColumn
    Friend WithEvents Receivd As DataGridViewTextBoxColumn
    Friend WithEvents NoPayMoney As DataGridViewTextBoxColumn
    Friend WithEvents NowPay As DataGridViewTextBoxColumn
    Friend WithEvents Cash As DataGridViewTextBoxColumn
    Friend WithEvents VISA As DataGridViewTextBoxColumn
    Friend WithEvents Bank As DataGridViewTextBoxColumn
    Friend WithEvents PayOthers As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Other code in the assembly can set these before the form runs, and until then the integers
    ''' are 0 and the name is Nothing.
    ''' </summary>
    Friend Customer_id As Integer
    Friend Employee_ID As Integer
    Friend EmployeeName As String

    ''' <summary>
    ''' A class-level Dim is Private, and this Decimal starts at 0.
    ''' </summary>
    Dim totalNegativo As Decimal
    ''' <summary>
    ''' This total is held as a String, so it must be converted before any arithmetic with the
    ''' Decimal total.
    ''' </summary>
    Dim totalNopay As String
    '公共属性
    ''' <summary>
    ''' This list is Nothing, not empty, until it is assigned, so code that loops over it or counts
    ''' it must run after the assignment.
    ''' </summary>
    Dim _itemList As List(Of OrdersLite)


End Class
End Namespace
