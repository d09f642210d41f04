Namespace tienda_Sql
''' <summary>The older "update data" screen that FormOrderPIC2010_SyncMod2 links to: FormRemoteSync, which has the same menus.</summary>
Friend Class FormOrderPIC2010_Sync
    Inherits FormRemoteSync
End Class
End Namespace
