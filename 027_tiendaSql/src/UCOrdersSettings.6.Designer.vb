Namespace tienda_Sql
Partial Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

End Class
End Namespace
