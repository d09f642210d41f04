' Exposes settable 销售静态变量 and 销售 properties plus three events whose names and signatures match
' those in I开单.
Namespace tienda_Sql
Public Interface I销售流程
    Event Event执行(obj As Object, arr2 As Object)
    Event Event执行Invoke(obj As Object, arr2 As Object)
    Property _静态 As 销售静态变量

    Property _销售 As 销售
    Event Event屏幕回显信息(msg As String, reset As Boolean)
End Interface
End Namespace
