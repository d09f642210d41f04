' Declares the FormReport2020 class in the tienda_Sql namespace, with no members here.
Namespace tienda_Sql
Public Class FormReport2020
End Class
End Namespace
