Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
''' <summary>
''' Importing products, customers and suppliers from pasted tables, Excel or other programs'
''' formats (FormPurchaseDirect's link, registered in App): FormPurchaseDirect20, the newer
''' direct-entry screen that does these imports.
''' </summary>
Friend Class FormImportDatas
    Inherits FormPurchaseDirect20

    Public Sub New(state As SessionState, logger As ILogger(Of FormPurchaseDirect20), dataService As ProductsDataService, dataServiceSearch As ProductsDataService, 公共 As GlobalValue)
        MyBase.New(state, logger, dataService, dataServiceSearch, 公共)
    End Sub
End Class
End Namespace
