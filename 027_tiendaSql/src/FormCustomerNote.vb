' Declares the FormCustomerNote class in the tienda_Sql namespace, with no members here.
Namespace tienda_Sql
Public Class FormCustomerNote

End Class
End Namespace
