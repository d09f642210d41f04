Namespace tienda_Sql
Partial Class FormPurchaseDirect20
    Inherits System.Windows.Forms.Form

End Class
End Namespace
