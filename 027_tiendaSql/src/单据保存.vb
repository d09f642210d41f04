' Adapts a 销售 object and its 销售静态变量 to the I销售流程 contract, exposing both as settable properties
' and declaring its three events.
Imports tienda_Sql

Namespace tienda_Sql
Public Class 单据保存
    Implements I销售流程
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售
    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息
    ''' <summary>
    ''' Stores both arguments as given, without checking for Nothing.
    ''' </summary>
    Public Sub New(销售 As 销售, 静态 As 销售静态变量)
        _销售 = 销售
        _静态 = 静态
    End Sub

End Class
End Namespace
