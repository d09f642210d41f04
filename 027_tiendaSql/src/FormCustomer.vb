' Declares the customer form's state: timer, text buffers, edit and exit flags, values handed over
' from a customer list, price and tax settings, and service references. It also builds a Customers
' query each time a form is created, naming every column of the data set's Customers table.
Imports tienda_Sql.DataConnect
Namespace tienda_Sql
Partial Public Class FormCustomer
    Dim watch As Stopwatch '--任务计时器

    Dim filename As String
    Dim strOutputData As String

    Dim CRLF2 As String

    Friend DialogResult1 As String
    Friend Orders_Format As String

    ''' <summary>
    ''' Both flags start False, as Visual Basic gives fields without an initializer their type's
    ''' default.
    ''' </summary>
    Dim editadd As Boolean
    Dim stop_update As Boolean

    Friend id_from_Customer_list As Integer
    Friend Name_from_Customer_list As String

    Private delCID As Integer
    Private delCName As String
    Friend dto_customer As Integer

    Friend Price_Type As Integer
    Friend AttcTax As Boolean
    Friend Tax_Type As Integer
    Friend VIPID As String
    Private exiting As Boolean

    ''' <summary>
    ''' None of these is assigned here, so each stays Nothing until set.
    ''' </summary>
    Protected _公共 As DORVOLIO.Services.GlobalValue
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormCustomer)
    Protected _state As DORVOLIO.Models.SessionState
    Protected _reportService As DORVOLIO.Services.ReportService

    Friend isNoSelectCID As Boolean
    Private isExit As Boolean
    ' The list's own columns (those the data set works out itself, as Account_Status, are left to it).
    Private sqlOrg0 As String = "SELECT " & String.Join(", ", New jalvitiaDataSet().Customers.Columns.Cast(Of DataColumn).Where(Function(c) c.Expression = "").Select(Function(c) "[" & c.ColumnName & "]")) & " FROM Customers"
End Class
End Namespace
