Namespace tienda_Sql
''' <summary>
''' The advanced report's menu file (rpt.txt, rpt.get): the report's title and, in fjson, a JSON array
''' of its entries, each {"menu": the menu text, "fun": the query it runs}.
''' </summary>
Public Class DensenFunctionBasic
    Public Property Description1 As String = ""
    Public Property fjson As String
End Class
End Namespace
