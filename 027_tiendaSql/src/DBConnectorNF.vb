Imports DORVOLIO.Services

Namespace tienda_Sql.Services
''' <summary>
''' The program's store access that App.vb registers for IDBConnector (the 022 sync services take
''' it); the interface names no member.
''' </summary>
Public Class DBConnectorNF
    Implements IDBConnector
End Class
End Namespace
