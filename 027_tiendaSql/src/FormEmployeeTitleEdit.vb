Namespace tienda_Sql
''' <summary>Adds or edits one employee title (FormEmployeeTitle); editid is its ID.</summary>
Public Class FormEmployeeTitleEdit
    Inherits FormRecordEdit
    Public Sub New()
        MyBase.New("职位", "EmployeeTitle", "ID", "Title", "Description")
    End Sub
End Class
End Namespace
