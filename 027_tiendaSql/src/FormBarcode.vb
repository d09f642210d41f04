Namespace tienda_Sql
''' <summary>
''' Other half of the designer's partial class; its WithEvents controls accept Handles clauses here.
''' </summary>
Class FormBarcode


End Class
End Namespace
