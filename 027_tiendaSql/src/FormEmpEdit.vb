Namespace tienda_Sql
''' <summary>Adds or edits one employee (FormEmp, FormEmployeeTitle); editid is the EmployeeID.</summary>
Public Class FormEmpEdit
    Inherits FormRecordEdit
    Public Sub New()
        MyBase.New("职员", "Employees", "EmployeeID", "LastName", "FirstName", "Title", "Address", "City", "HomePhone", "Notes")
    End Sub
End Class
End Namespace
