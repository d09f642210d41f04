' Implements the I销售打印 ticket-printing contract and adds a shared PrintTicket that takes print
' flags and control lists.
Imports DORVOLIO.Model.Pay


Namespace tienda_Sql
Public Class 销售打印票据流程
    Implements I销售打印

    Public Sub 打印票据(pay_info As Pay_Information) Implements I销售打印.打印票据
    End Sub


    Public Shared Sub PrintTicket(PrintFactura As Boolean, PrintAlbalan As Boolean, Print As Boolean, obj As List(Of Control)())

    End Sub


End Class

End Namespace
