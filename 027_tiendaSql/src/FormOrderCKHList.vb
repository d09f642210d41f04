Namespace tienda_Sql
''' <summary>The documents that share a reference number (FormOrdersList): the list of the query the caller sets in queryString.</summary>
Public Class FormOrderCKHList
    Inherits FormQueryGrid

    Public queryString As String = ""

    Public Sub New()
        Text = "参考号"
    End Sub

    Private Sub FormOrderCKHList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If queryString <> "" Then 查询(queryString)
    End Sub
End Class
End Namespace
