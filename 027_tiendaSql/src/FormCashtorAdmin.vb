Namespace tienda_Sql
''' <summary>The Cashtor cash machine's admin screen (registered in App): FormCashtor.</summary>
Friend Class FormCashtorAdmin
    Inherits FormCashtor
End Class
End Namespace
