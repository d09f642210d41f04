Namespace tienda_Sql
Partial Class FormCustomer
    Inherits System.Windows.Forms.Form

End Class
End Namespace
