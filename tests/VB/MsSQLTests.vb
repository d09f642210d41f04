Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports DORVOLIO.vb

' The program's settings in table TransString, through MsSQL on the SQL Server stand-in
' (stubs/SqlServer, started here on a free port of this machine).
Public Class MsSQLTests
    <Fact>
    Public Sub SettingsSavedAreReadBackWithTheirDefaults()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim data = Path.Combine(Path.GetTempPath(), "mssql-vb-" & port)
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "stubs", "SqlServer", "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        Dim start = Process.Start(New ProcessStartInfo("bash", $"""{root}/stubs/SqlServer/start.sh"" {port} ""{data}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim pid = CInt(start.StandardOutput.ReadToEnd().Trim())
        start.WaitForExit()
        Try
            MsSQL.ConnectionString = $"Data Source=127.0.0.1,{port};Initial Catalog=jalvitia;User ID=sa;Password="
            Assert.Equal("-1", MsSQL.SQL_quiry1("CREATE TABLE TransString (ID int IDENTITY(1,1) PRIMARY KEY, String1 nvarchar(200), String2 nvarchar(max), String3 nvarchar(max), String4 nvarchar(max), String5 nvarchar(max), String6 nvarchar(max), String7 nvarchar(max))"))
            MsSQL.SetSettings("ParkingRate_FEntre_Numeric", "5", "Entre")
            MsSQL.SetSettings("ParkingRate_FEntre_Numeric", "4", "Entre")
            MsSQL.SQL_quiry1("UPDATE TransString SET String3 = N'Cambio' WHERE String1 = N'ParkingRate_FEntre_Numeric'")

            Assert.Equal("1", MsSQL.SQL_quiry1("SELECT count(*) FROM TransString", True))
            Assert.Equal("4", MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2, "3"))
            Assert.Equal("4", MsSQL.GetSettings("ParkingRate_FEntre_Numeric", "TransString"))
            Assert.Equal("Cambio", MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 1 + 2, "CAMBIO:"))
            Assert.Equal("CAMBIO:", MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2 + 2, "CAMBIO:"))
            Assert.Equal("6", MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6"))
            Assert.Equal("", MsSQL.SQL_quiry1("SELECT nothing FROM missing", True))
        Finally
            Try
                Process.GetProcessById(pid).Kill()
            Catch ex As ArgumentException
            End Try
            Try
                Directory.Delete(data, True)
            Catch ex As IOException
            End Try
        End Try
    End Sub
End Class
