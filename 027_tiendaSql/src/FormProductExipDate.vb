Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
''' <summary>
''' The products' expiry dates, opened at start when ProductAutoClearExipDtoDate is set: 007's
''' Form商品过期日 with its services taken from App's container.
''' </summary>
Public Class FormProductExipDate
    Inherits Global.DORVOLIO.Winforms.Form商品过期日

    Public Sub New()
        MyBase.New(App.serviceProvider.GetRequiredService(Of SessionState), App.serviceProvider.GetRequiredService(Of ReportService), App.serviceProvider.GetRequiredService(Of ImportExportsService), App.serviceProvider.GetRequiredService(Of AppSettingDataService))
    End Sub
End Class
End Namespace
