' Base window whose field initializers pull shared services from App.serviceProvider when a
' derived form is constructed. On Load it adjusts controls for DPI and then applies translated
' texts. The provider must be built before any form derived from this one is created.
Imports DORVOLIO
Imports DORVOLIO.Services
Imports System.Windows.Forms
Imports DORVOLIO.API
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
    Public Class FormBase
        Inherits Form
        ''' <summary>
        ''' GetRequiredService throws if a type is not registered, so a missing registration fails
        ''' the form's construction.
        ''' </summary>
        Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()
        Protected _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        Protected _reportService As ReportService = App.serviceProvider.GetRequiredService(Of ReportService)()
        Protected _restService As AppResService = App.serviceProvider.GetRequiredService(Of AppResService)()
        Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
        Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormBase) = App.serviceProvider.GetRequiredService(Of Microsoft.Extensions.Logging.ILogger(Of FormBase))()

        Private Sub FormBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            ' Runs before translation, so the DPI pass sees the controls before their texts are
            ' replaced.
            ClassLanguageHelper.HiDpiForeachPanelControls(Me)
            应用多语言界面()
        End Sub


#Region "多语言"
        Public Sub 应用多语言界面(Optional checktitle As Boolean = True)
            TransFrom(checktitle)
        End Sub

        Public Sub 附加_多语言菜单(MenuStrip1 As MenuStrip)
            附加多语言菜单(MenuStrip1)
        End Sub
#End Region


    End Class
End Namespace
