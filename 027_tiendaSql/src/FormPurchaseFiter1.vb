' Resolves GlobalValue and ReportService from App.serviceProvider in field initializers, so each
' instance gets them at construction; GetRequiredService throws if either is unregistered.
Imports DORVOLIO.models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormPurchaseFiter1
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()


    Protected _dataService As ReportService = App.serviceProvider.GetRequiredService(Of ReportService)()

End Class
End Namespace
