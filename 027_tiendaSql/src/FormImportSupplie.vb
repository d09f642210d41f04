Namespace tienda_Sql
''' <summary>Imports suppliers from a copied table (FormPurchaseDirect): FormImportCustomer on the Suppliers table.</summary>
Public Class FormImportSupplie
    Inherits FormImportCustomer

    Public Sub New()
        Text = "导入供应商资料"
        表 = "Suppliers"
        列 = {"CompanyName", "ContactName", "Phone", "Address", "City", "HomePage"}
    End Sub
End Class
End Namespace
