Namespace tienda_Sql.Monitor
    ''' <summary>The main menu's network-speed monitor (FormMainMenu.speed). The menu only declares it;
    ''' nothing in the program creates or reads one.</summary>
    Friend Class MonitorNetwork
    End Class
End Namespace
