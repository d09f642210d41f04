Namespace tienda_Sql
Partial Module ModuleMain

    ''' <summary>
    ''' The A4 print program's PVS layout switch, handed to it with the other print settings
    ''' (打印功能); off unless set.
    ''' </summary>
    Friend PVS As Boolean = False

End Module
End Namespace
