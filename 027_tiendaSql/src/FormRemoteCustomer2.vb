Namespace tienda_Sql
''' <summary>The second registration of the remote customers screen in App: FormRemoteCustomer.</summary>
Public Class FormRemoteCustomer2
    Inherits FormRemoteCustomer
End Class
End Namespace
