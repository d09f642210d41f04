Imports DORVOLIO.vb

' The program's settings in table TransString, through MsSQL on the SQL Server stand-in.
Public Class MsSQLTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(ByVal server As SqlServerStandIn)
        _server = server
    End Sub

    <Fact>
    Public Sub SettingsSavedAreReadBackWithTheirDefaults()
        MsSQL.ConnectionString = _server.ConnectionString("jalvitia")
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
    End Sub
End Class
