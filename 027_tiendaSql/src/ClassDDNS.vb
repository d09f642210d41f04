' Holds the service addresses and keeps a dynamic DNS record in line with this machine's public
' address. Up_DDNS fetches the current public address into the shared myip, then fetches the
' address registered for the configured username. It sends an update only when the two differ, or
' when test is set. It saves the address to settings only on the exact reply "Update ok!!". Each
' outcome is returned as a status string, and exceptions inside the try come back as "DDNS FALSE"
' plus the message.
Namespace tienda_Sql
Class ClassDDNS
    Friend Shared URL_densenes As String = "http://ddnsprovider.example"
    Friend Shared URL_dvrdensenes As String = "http://dvr.ddnsprovider.example"
    Friend Shared URL_DDNS_getip As String = "http://dvr.ddnsprovider.example/sql/?user="
    Friend Shared URL_DDNS_updateip As String = "http://dvr.ddnsprovider.example/ddns/?u="
    Friend Shared URL_DDNS_chk2013 As String = "http://ddnsprovider.example/reg/chk2013.php?findTXT2="
    Friend Shared URL_DDNS_ip As String = "http://ddnsprovider.example/ip/"

    Friend Shared myip As String = ""
    ''' <summary>
    ''' Entries are matched as whole strings, so a setting of "tpv" does not match "tpv,1200".
    ''' </summary>
    Shared newList As New List(Of String) From {"tpv,1200", "yun,1200", "yunmax,1212", "c"}
    Friend Shared Function 云检查() As Boolean
        ' Both conditions must hold, and AndAlso skips the list lookup when SQLDDNS is off.
        Return My.Settings.SQLDDNS AndAlso newList.Contains(My.Settings.Net_Remote_Connecting1)
    End Function

    Friend Shared Async Function Up_DDNS(Optional test As Boolean = False) As Task(Of String)
        If test OrElse My.Settings.DDNS_Active Then
            Try
                Dim ip As String = Await DORVOLIO.Services.Connector.DownloadStringAsync(URL_DDNS_ip, False)
                ' myip is set before any comparison, so it holds the fetched value even when the
                ' update later fails or is skipped.
                myip = ip
                Dim ddnsip As String = Await DORVOLIO.Services.Connector.DownloadStringAsync(URL_DDNS_getip & My.Settings.DDNS_Username, False)
                If test OrElse (ddnsip <> myip) And (myip <> "F") Then
                    If My.Settings.DDNS_Username = "" Then Return "DDNS Username is empty"
                    Dim path = URL_DDNS_updateip + My.Settings.DDNS_Username + "&ip=" + myip
                    If My.Settings.DDNS_Password.Length > 0 Then
                        path = URL_DDNS_updateip + My.Settings.DDNS_Username + "&ip=" + myip + "&pw=" + My.Settings.DDNS_Password
                    End If
                    Dim str = GetHttpFile(path, "")
                    ' The comparison is exact, so any other reply is passed back unchanged and the
                    ' saved address is not updated.
                    If str = "Update ok!!" Then
                        My.Settings.myip = myip
                        My.Settings.Save()
                        Return "DDNS OK"
                    Else
                        Return str
                    End If

                End If
                Return "DDNS KEEP"
            Catch ex As Exception
                Return "DDNS FALSE" & vbCrLf & ex.Message
            End Try
        Else
            Return "DDNS NO ACTIVE"
        End If

    End Function

End Class
End Namespace
