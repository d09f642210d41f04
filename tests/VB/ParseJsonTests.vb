Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's jobs that read a key of an fjson column through the schema's dbo.fn_parsejson (Data/jalvitia.sql), in the
' SQL Server stand-in, after the program's start (App.Main).
Public Class ParseJsonTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("parsejson027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(cs)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_customer_screen_shows_the_discount_group_kept_in_the_customers_fjson()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, fjson) VALUES (N'Grupo', N'{""Group"":""VIP"",""DG"":""3""}')")
        Dim cid = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Grupo'", True)
        Using f As New FormCustomerDetails
            f.Show()
            f.CustomerIDLabel1.Text = cid
            f.TabControl1.SelectedIndex = 1
            Assert.Equal("折扣组 ： 3", f.LabelDG.Text)
        End Using
    End Sub
End Class
