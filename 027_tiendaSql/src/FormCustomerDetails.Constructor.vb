Imports System.ComponentModel
Imports System.Security.policy
Imports DORVOLIO.API
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports DORVOLIO.sync
Imports DORVOLIO.uc.nf
Imports DORVOLIO.vb.uc
Imports DORVOLIO.win.Util
Imports FluentFTP.Helpers
Imports FreeSql
Imports tienda_Sql.System.Data
Imports tienda_Sql.vb
Imports tienda_Sql.vb.Services
Imports DORVOLIO
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Public Class FormCustomerDetails
    Inherits Global.System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Friend 新加 As Boolean = False
    Dim err_save As Boolean = False
    Dim Sync As Boolean = False
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so App.serviceProvider must already be
    ''' built, and GetRequiredService throws for any unregistered service.
    ''' </summary>
    Protected _公共 As DORVOLIO.Services.GlobalValue = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
    ''' <summary>
    ''' Log entries are categorized under FormCustomer.
    ''' </summary>
    Protected _logger As ILogger(Of FormCustomer) = App.serviceProvider.GetRequiredService(Of ILogger(Of FormCustomer))()
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()
    Protected _reportService As ReportService = App.serviceProvider.GetRequiredService(Of ReportService)()

    Private objOne As New Customers
    Dim _customersfJson As New CustomersfJson

    Public Sub New()
        InitializeComponent()
        ' As on Windows: a NULL date or number leaves its box as it is, AttachTax (a Boolean) shows and is saved through
        ' the box's CheckState, and PriceType (an Integer) takes the box's number (Mono's binding can't turn the number
        ' into a nullable Integer, and so kept the window from closing).
        EnableFormatting(Me)
        BindCheckState(AttachTaxCheckBox)
        AddHandler NumericUpDownPriceType.DataBindings("Value").Parse, Sub(s, ev) ev.Value = CInt(ev.Value)
    End Sub

    'Form 重写释放以清理组件列表。
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if releasing components throws.
        Try
            ' Managed components are released only on explicit disposal, not from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
