' Exposes an integer OrderID, a Method1 taking an integer, and four events, one carrying a message
' and a reset flag.
Namespace tienda_Sql
Public Interface I开单
    Event Event1()
    Event Event执行(obj As Object, arr2 As Object)
    Event Event执行Invoke(obj As Object, arr2 As Object)
    Property OrderID As Integer
    Sub Method1(X As Integer)

    Event Event屏幕回显信息(msg As String, reset As Boolean)
End Interface
End Namespace
