' Declares one sub that takes a Pay_Information object and returns nothing.
Namespace tienda_Sql
Public Interface I销售打印
   Sub 打印票据(pay_info As DORVOLIO.Model.Pay.Pay_Information)

End Interface
End Namespace
