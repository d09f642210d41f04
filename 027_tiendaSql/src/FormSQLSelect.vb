Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' The first form (MainForm of the application framework): the database (account set) to work
''' on. Entry 0 is the saved connection (ConnectionString), entries 1-5 the connections of
''' FormSQL_Muit (Mutil_SQL1-5 with their DDNS flags SQLDDNS1-5). Without ShowSqlSelect the
''' remembered entry (Mutil_select) is used at once when it connects. A connection that opens is
''' saved, set on ConPublic and App.连接数据, and the login opens.
''' </summary>
Public Class FormSQLSelect

    Private Sub FormSQLSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxSQL.Items.Add("本机")
        For i = 1 To 5
            Dim name = CStr(My.Settings("Mutil_SQL" & i & "_name"))
            ComboBoxSQL.Items.Add($"{i}: {If(String.IsNullOrEmpty(name), My.Settings("Mutil_SQL" & i), name)}")
        Next
        ComboBoxSQL.SelectedIndex = If(My.Settings.Mutil_select > 0 AndAlso My.Settings.Mutil_select <= 5, My.Settings.Mutil_select, 0)
        CheckBoxShowSqlSelect.Checked = My.Settings.ShowSqlSelect
        If Not My.Settings.ShowSqlSelect Then 连接(TextBoxConnectionString.Text)
    End Sub

    Private Sub ComboBoxSQL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSQL.SelectedIndexChanged
        TextBoxConnectionString.Text = 连接字符串(ComboBoxSQL.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The connection string of an entry; "" for an entry with no server, "ERROR" when the server
    ''' name cannot be turned into one.
    ''' </summary>
    Friend Shared Function 连接字符串(entry As Integer) As String
        If entry <= 0 Then Return My.Settings.ConnectionString
        Dim server = CStr(My.Settings("Mutil_SQL" & entry))
        If String.IsNullOrEmpty(server) Then Return ""
        Return Exp_sql_ConnectionString(CBool(My.Settings("SQLDDNS" & entry)), server, "", My.Settings.RemotePort, True)
    End Function

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        Try
            Using cnn As New SqlConnection(TextBoxConnectionString.Text)
                cnn.Open()
                TextBoxMsg.Text = Now & " " & cnn.DataSource & " " & cnn.Database & "　成功连接"
            End Using
        Catch ex As Exception
            TextBoxMsg.Text = Now & " " & ex.Message
        End Try
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        连接(TextBoxConnectionString.Text)
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Close()
    End Sub

    ''' <summary>
    ''' Opens the connection; when it opens, saves it as the program's database and hands on to
    ''' the login. Returns False (and shows why) when it does not open.
    ''' </summary>
    Friend Function 连接(connectionString As String) As Boolean
        Dim csb As SqlConnectionStringBuilder
        Try
            csb = New SqlConnectionStringBuilder(connectionString)
            Using cnn As New SqlConnection(csb.ConnectionString)
                cnn.Open()
            End Using
        Catch ex As Exception
            TextBoxMsg.Text = Now & " " & ex.Message
            Return False
        End Try
        My.Settings.ConnectionString = csb.ConnectionString
        ' An attached .mdf file (SQL Server Express) is named by its path, a server's database by
        ' its name (App.vb maps a name ending in "mdf" to "jalvitia").
        My.Settings.SqlServer_Tpye = If(csb.AttachDBFilename.Length > 0, 1, 0)
        My.Settings.SQLDB_name = If(csb.AttachDBFilename.Length > 0, csb.AttachDBFilename, csb.InitialCatalog)
        My.Settings.Mutil_select = Math.Max(ComboBoxSQL.SelectedIndex, 0)
        My.Settings.ShowSqlSelect = CheckBoxShowSqlSelect.Checked
        My.Settings.Save()
        ConPublic = New SqlConnection(csb.ConnectionString)
        App.连接数据(csb.ConnectionString)
        FormLogin.Show()
        Close()
        Return True
    End Function
End Class
End Namespace
