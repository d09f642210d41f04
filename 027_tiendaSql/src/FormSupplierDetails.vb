Namespace tienda_Sql
''' <summary>Adds a supplier from the product and purchase screens, which then refill their list.</summary>
Public Class FormSupplierDetails
    Inherits FormRecordEdit
    Public Sub New()
        MyBase.New("供应商", "Suppliers", "SupplierID", "CompanyName", "ContactName", "Phone", "Address", "City", "HomePage")
    End Sub
End Class
End Namespace
