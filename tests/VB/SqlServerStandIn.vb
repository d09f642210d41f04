Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer/start.sh) on a free port with an empty data folder for the VB tests;
''' ConnectionString(catalog) gives the string a program's settings point at it.
''' </summary>
Public NotInheritable Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly _data As String
    Private ReadOnly _pid As Integer
    Public ReadOnly Port As Integer

    Public Sub New()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        _data = Path.Combine(Path.GetTempPath(), "sqlserver-standin-vb-" & Port)
        ' A host that crashed leaves its data behind; a later one on the same port starts empty all the same.
        If Directory.Exists(_data) Then Directory.Delete(_data, True)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "stubs", "SqlServer", "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim info As New ProcessStartInfo("bash", String.Format("""{0}/stubs/SqlServer/start.sh"" {1} ""{2}""", root, Port, _data)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using start As Process = Process.Start(info)
            Dim output As String = start.StandardOutput.ReadToEnd()
            start.WaitForExit()
            Assert.Equal(0, start.ExitCode)
            _pid = Integer.Parse(output.Trim())
        End Using
    End Sub

    Public Function ConnectionString(ByVal catalog As String) As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID=sa;Password=", Port, catalog)
    End Function

    ''' <summary>The program's schema (Data/jalvitia.sql) made in catalog, then seed (SQL, none when empty).</summary>
    Public Sub LoadSchema(ByVal catalog As String, Optional ByVal seed As String = "")
        Using con As New SqlClient.SqlConnection(ConnectionString(catalog))
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")) & If(seed = "", "", "; " & seed), con).ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Process.GetProcessById(_pid).Kill()
        Catch ex As ArgumentException
        End Try
        Try
            Directory.Delete(_data, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
