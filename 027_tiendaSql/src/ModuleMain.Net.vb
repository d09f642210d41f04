Imports System.IO
Imports System.Net
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
' The module's members that reach other machines through the program's services: the web's FTP
' account (the photo sync) and the branch server's database.
Partial Module ModuleMain
    ''' <summary>The web's FTP account: the first of the program's FTP settings (GlobalValue.appSetting.FTPs).</summary>
    Private Function FtpCuenta() As FtpSetting
        Dim g = App.serviceProvider.GetRequiredService(Of GlobalValue)()
        Return If(g.appSetting?.FTPs Is Nothing OrElse g.appSetting.FTPs.Count = 0, Nothing, g.appSetting.FTPs(0))
    End Function

    Private Function FtpPeticion(ByVal ftp As FtpSetting, ByVal ruta As String, ByVal metodo As String) As FtpWebRequest
        Dim req = CType(WebRequest.Create($"ftp://{ftp.HostName}:{ftp.Port}/{ruta.TrimStart("/"c)}"), FtpWebRequest)
        req.Method = metodo
        req.Credentials = New NetworkCredential(ftp.Username, ftp.Password)
        req.UseBinary = True
        req.Timeout = 15000
        Return req
    End Function

    ''' <summary>
    ''' Checks the web's FTP account: "F" when it has no host or the server does not answer, else
    ''' the host. The argument is the folder to look at ("" for the top).
    ''' </summary>
    Friend Function GetFtpInfo(Optional ByVal carpeta As String = "") As String
        Try
            Dim ftp = FtpCuenta()
            If ftp Is Nothing OrElse String.IsNullOrEmpty(ftp.HostName) Then Return "F"
            Using CType(FtpPeticion(ftp, carpeta, WebRequestMethods.Ftp.ListDirectory).GetResponse(), FtpWebResponse)
            End Using
            Return ftp.HostName
        Catch ex As Exception
            Log("GetFtpInfo " & ex.Message)
            Return "F"
        End Try
    End Function

    ''' <summary>
    ''' Sends the local file to the path on the web's FTP account. With 覆盖 False a file that is
    ''' already there (same size) is left alone. True when the file is there at the end.
    ''' </summary>
    Friend Function Upload(ByVal remoto As String, ByVal local As String, Optional ByVal 覆盖 As Boolean = True) As Boolean
        Dim ftp = FtpCuenta()
        If ftp Is Nothing OrElse String.IsNullOrEmpty(ftp.HostName) Then Return False
        If Not 覆盖 Then
            Try
                Using resp = CType(FtpPeticion(ftp, remoto, WebRequestMethods.Ftp.GetFileSize).GetResponse(), FtpWebResponse)
                    If resp.ContentLength = New FileInfo(local).Length Then Return True
                End Using
            Catch ex As WebException
            End Try
        End If
        Return FtpEnviar(ftp, remoto, local)
    End Function

    ''' <summary>Sends the file into the folder of the given FTP account, under its own name. True when it went.</summary>
    Friend Function UploadFtp(ByVal local As String, ByVal carpeta As String, ByVal ftp As FtpSetting) As Boolean
        Try
            Return FtpEnviar(ftp, carpeta.TrimEnd("/"c) & "/" & Path.GetFileName(local), local)
        Catch ex As Exception
            Log("UploadFtp " & ex.Message)
            Return False
        End Try
    End Function

    Private Function FtpEnviar(ByVal ftp As FtpSetting, ByVal remoto As String, ByVal local As String) As Boolean
        Dim req = FtpPeticion(ftp, remoto, WebRequestMethods.Ftp.UploadFile)
        Dim bytes = File.ReadAllBytes(local)
        req.ContentLength = bytes.Length
        Using s = req.GetRequestStream()
            s.Write(bytes, 0, bytes.Length)
        End Using
        Using resp = CType(req.GetResponse(), FtpWebResponse)
            Return resp.StatusCode = FtpStatusCode.ClosingData OrElse resp.StatusCode = FtpStatusCode.FileActionOK
        End Using
    End Function

    ''' <summary>The branch server's (PUNTOServer) database through the program's connector.</summary>
    Friend Function fsql_Punto() As IFreeSql
        Return App.serviceProvider.GetRequiredService(Of Connector)().ib连接数据(My.Settings.PUNTOServer, ConnectionString_Punto())
    End Function

    ''' <summary>The version of the program's database (its Dbver table, read by the connector); 0 before it is read.</summary>
    Friend ReadOnly Property DBver As Integer
        Get
            Return If(App.serviceProvider.GetRequiredService(Of Connector)().vers?.ver, 0)
        End Get
    End Property

    ''' <summary>The text JSON-escaped, without the quotes around it, for JSON built up by hand.</summary>
    Friend Function JsonEsc(s As String) As String
        Dim quoted As String = Newtonsoft.Json.JsonConvert.ToString(s)
        Return quoted.Substring(1, quoted.Length - 2)
    End Function
End Module
End Namespace
