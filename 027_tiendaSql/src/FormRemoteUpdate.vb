Namespace tienda_Sql
''' <summary>The remote orders screen (FormSQL_Muit), under the name it uses: FormRemoteSentDiaoBo (whose Load bears this name).</summary>
Friend Class FormRemoteUpdate
    Inherits FormRemoteSentDiaoBo
End Class
End Namespace
