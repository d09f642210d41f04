' Sets up the payment form: field initializers fetch shared services from the application's
' service container, the constructor builds the designer controls, and disposal frees designer
' components before the base form.
Imports CashlogyConnectorDLL
Imports tienda_Sql.Utility.Msgbox
Imports System.IO.Ports
Imports DORVOLIO
Imports DORVOLIO.Extensions
Imports System.Runtime.Serialization.Json
Imports System.Text.Json
Imports DORVOLIO.Api.CVS
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.SocketClient

Namespace tienda_Sql
Partial Public Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    Private strOutputData As String = ""
    ''' <summary>
    ''' GetRequiredService throws for an unregistered service, so creating the form fails there.
    ''' </summary>
    Friend _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()
    Protected _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
    ''' <summary>
    ''' GetService returns Nothing for an unregistered service, so this field may be Nothing.
    ''' </summary>
    Protected _dataService As ReportService = App.serviceProvider.GetService(Of ReportService)()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
