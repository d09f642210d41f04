Namespace tienda_Sql
''' <summary>The customer import under the older name FormPurchaseDirect links to: FormImportCustomer.</summary>
Public Class FormImpCustomer
    Inherits FormImportCustomer
End Class
End Namespace
