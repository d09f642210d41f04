Namespace tienda_Sql
''' <summary>The log of one document (FormAdvReport), under the name it uses: FormSysLogAll_One_window (whose Load bears this name).</summary>
Public Class FormSysLogAll_B_OID
    Inherits FormSysLogAll_One_window
End Class
End Namespace
