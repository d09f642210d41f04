Imports CashlogyConnector
Imports DORVOLIO.Services

Namespace tienda_Sql
''' <summary>The Cashtor cash machine's admin screen (registered in App): FormCashtor.</summary>
Friend Class FormCashtorAdmin
    Inherits FormCashtor

    ''' <summary>FormCashtor with the container's services, opened without a payment (init's non-numeric total).</summary>
    Public Sub New(dataService As CashlogyConnectorService, 公共 As GlobalValue)
        init("", dataService, 公共)
    End Sub
End Class
End Namespace
