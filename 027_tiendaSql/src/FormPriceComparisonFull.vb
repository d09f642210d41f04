Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports DORVOLIO.Services.Interfaces
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
''' <summary>The full price comparison (btnFormPriceComparisonFull, registered in App): FormPriceComparison opened maximised.</summary>
Friend Class FormPriceComparisonFull
    Inherits FormPriceComparison

    Sub New(dataService As ReportService, wxUserDataService As WxUserDataService, couponDataService As CouponDataService, couponListDataService As CouponListDataService, qrCode As IQRCodeService, formPurchaseDirectNew As FormPurchaseDirect, 公共 As GlobalValue, state As DORVOLIO.Models.SessionState, logger As ILogger, connector As Connector)
        MyBase.New(dataService, wxUserDataService, couponDataService, couponListDataService, qrCode, formPurchaseDirectNew, 公共, state, logger, connector)
        WindowState = FormWindowState.Maximized
    End Sub
End Class
End Namespace
