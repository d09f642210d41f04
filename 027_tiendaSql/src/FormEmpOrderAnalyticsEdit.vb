Namespace tienda_Sql
''' <summary>
''' Adds or edits one employee assignment of the open order (FormEmpOrderAnalytics, table
''' OrderAnalytics); editid is its ID, and a new row gets the order screen's OrderID.
''' </summary>
Public Class FormEmpOrderAnalyticsEdit
    Inherits FormRecordEdit
    Public Sub New()
        MyBase.New("职员", "OrderAnalytics", "ID", "EmployeeID", "Title", "Description")
    End Sub

    Private Sub FormEmpOrderAnalyticsEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim f = Application.OpenForms("FormOrders")
        If f IsNot Nothing Then 新行固定值("OrderID") = Val(f.Controls.Find("OrderIDTextBox", True).FirstOrDefault()?.Text)
    End Sub
End Class
End Namespace
