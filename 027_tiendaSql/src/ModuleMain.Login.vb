Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Partial Module ModuleMain
    ''' <summary>
    ''' The employee who logged in through FormLogin (his row of the Config table).
    ''' </summary>
    Friend 当前用户 As New ConfigLite
End Module
End Namespace
