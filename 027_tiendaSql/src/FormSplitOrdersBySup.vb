Namespace tienda_Sql
''' <summary>Splitting a document by supplier, under the name its callers use: FormSplitPucharseBySup (whose handlers bear this name).</summary>
Friend Class FormSplitOrdersBySup
    Inherits FormSplitPucharseBySup
End Class
End Namespace
