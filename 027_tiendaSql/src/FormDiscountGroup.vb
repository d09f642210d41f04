Namespace tienda_Sql
''' <summary>The discount groups, under the name the promotion screens use: FormEDiscountGroup (whose Load bears this name).</summary>
Friend Class FormDiscountGroup
    Inherits FormEDiscountGroup
End Class
End Namespace
