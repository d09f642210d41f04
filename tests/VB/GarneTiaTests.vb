Imports System.Data.SqlClient

''' <summary>The data viewer (002) against the SQL Server stand-in: test a connection, list the tables, show one.</summary>
Public Class GarneTiaTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(ByVal server As SqlServerStandIn)
        _server = server
    End Sub

    <Fact>
    Public Sub TestSavesTheConnectionListsTheTablesAndReadShowsOne()
        Using con As New SqlConnection(_server.ConnectionString("shop"))
            con.Open()
            For Each sql As String In {"CREATE TABLE [dbo].[articulo] ([id] int IDENTITY(1,1) NOT NULL, [nombre] nvarchar(50) NULL)",
                                       "INSERT INTO [articulo] ([nombre]) VALUES (N'茶叶'), (N'Caja')"}
                Call New SqlCommand(sql, con).ExecuteNonQuery()
            Next
        End Using
        GarneTia.My.MySettings.Default.SQLServerName = "127.0.0.1," & _server.Port
        GarneTia.My.MySettings.Default.SQLDB_name = "shop"
        Using f As New GarneTia.FormDbviewer()
            f.Show()
            f.ButtonSave.PerformClick()
            Assert.Contains("成功连接", f.TextBoxMsg.Text)
            Assert.Contains("127.0.0.1," & _server.Port, GarneTia.My.MySettings.Default.ConnectionString)
            Assert.Contains("articulo", f.ComboBoxTbName.Items.Cast(Of Object).Select(Function(o) o.ToString()))

            f.ComboBoxTbName.Text = "articulo"
            f.ButtonSQL.PerformClick()
            Dim shown As DataTable = CType(f.DataGridView1.DataSource, DataTable)
            Assert.Equal({"茶叶", "Caja"}, shown.Rows.Cast(Of DataRow).Select(Function(r) r("nombre").ToString()).ToArray())

            ' A picture that can't be stored (this database has no Products table) is shown, not passed over.
            f.SQL_quirySaveImg("A101", {1, 2})
            Assert.Contains("Invalid object name 'Products'", f.TextBoxMsg.Text)
        End Using
    End Sub
End Class
