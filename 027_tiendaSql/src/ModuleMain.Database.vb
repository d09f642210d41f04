Imports System.Data.SqlClient

Namespace tienda_Sql
Partial Module ModuleMain

    ''' <summary>
    ''' The program's SQL Server connection: every TableAdapter of jalvitiaDataSet takes its
    ''' ConnectionString, and the raw SqlCommand code runs on it. Built from the saved
    ''' My.Settings.ConnectionString; the database chooser replaces it when another one is picked.
    ''' </summary>
    Public ConPublic As New SqlConnection(My.Settings.ConnectionString)

    ''' <summary>The program's temporary folder (%TEMP%\RennonoPOS).</summary>
    Friend AppTempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\RennonoPOS"

    ''' <summary>Where the older versions left their configuration-file pointers (same folder).</summary>
    Friend AppTemp As String = AppTempPath

    ''' <summary>The file name of the running program.</summary>
    Friend AppName As String = My.Application.Info.AssemblyName & ".exe"

    ''' <summary>
    ''' Runs one statement on the program's database and returns the first field of the first row
    ''' as text (DORVOLIO.vb.MsSQL.SQL_quiry1 does the work; it takes ConPublic's database when the
    ''' program has not told it another one).
    ''' </summary>
    Public Function SQL_quiry1(ByVal sql As String, Optional ByVal 读取 As Boolean = False, Optional ByVal 显示错误 As Boolean = False) As String
        UseConPublicInMsSQL()
        Return DORVOLIO.vb.MsSQL.SQL_quiry1(sql, 读取, 显示错误)
    End Function

    ''' <summary>Adds a dated line to log.txt in AppTempPath; a log that cannot be written is skipped.</summary>
    Friend Sub Log(ByVal msg As String, Optional ByVal tag As String = "")
        Try
            My.Computer.FileSystem.CreateDirectory(AppTempPath)
            My.Computer.FileSystem.WriteAllText(AppTempPath & "\log.txt", Now & "  " & tag & " " & msg & vbCrLf, True)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>A line of an error report: the time and the text.</summary>
    Friend Function TraceMessage(ByVal message As String) As String
        Return Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & vbCrLf
    End Function

    ''' <summary>The milliseconds since starttime, as the debug log shows them.</summary>
    Friend Function 花费时间(ByVal starttime As Date) As String
        Return CLng((Now - starttime).TotalMilliseconds) & "ms"
    End Function

    ''' <summary>Who did it, for the sale and system logs: "[computer/employee number] ".</summary>
    Friend Function PCNameAndUid() As String
        Return String.Format("[{0}/{1}] ", Environment.MachineName, 当前用户.EmployeeID)
    End Function

    ''' <summary>
    ''' The connection string of another shop's SQL Server: Data Source=address[\sqlexpress],port;
    ''' Initial Catalog=database (jalvitia when empty), with the sa login of My.Settings.sqlpw. With
    ''' ddns the address is a name that is looked up first; "ERROR" when there is no address or the
    ''' name does not resolve. An address that is already a connection string (as FormRemoteConStrAgente
    ''' gives it, e.g. FormU8main's u8Server) is that string.
    ''' </summary>
    Friend Function Exp_sql_ConnectionString(ByVal ddns As Boolean, ByVal address As String, ByVal database As String, ByVal port As Decimal, Optional ByVal sqlexpress As Boolean = False) As String
        Try
            address = address.Trim()
            If address.Length = 0 Then Return "ERROR"
            If address.Contains("=") Then Return address
            If ddns Then address = Net.Dns.GetHostAddresses(address)(0).ToString()
            Dim csb As New SqlConnectionStringBuilder With {
                .DataSource = address & If(sqlexpress, "\sqlexpress", "") & "," & If(port > 0, port, 1433),
                .InitialCatalog = If(String.IsNullOrEmpty(database), "jalvitia", database),
                .PersistSecurityInfo = True,
                .UserID = "sa",
                .Password = My.Settings.sqlpw}
            Return csb.ConnectionString
        Catch ex As Exception
            Return "ERROR"
        End Try
    End Function

    ''' <summary>The text at an http address; defaultText when it cannot be read.</summary>
    Friend Function GetHttpFile(ByVal url As String, ByVal defaultText As String) As String
        Try
            Using client As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
                Return client.DownloadString(url)
            End Using
        Catch ex As Exception
            Return defaultText
        End Try
    End Function

    ''' <summary>True while the sale form (FormOrders) is open; the stock moves log to its order then.</summary>
    Friend Form_Ordering As Boolean

    ''' <summary>The units the sale asks the stock move to bring to the selling store (0: none).</summary>
    Friend StockMoveOrders_Need As Integer

    ''' <summary>True while the category photos are being sent to the web.</summary>
    Friend isSyncingCatalogPhotoPic As Boolean

    ''' <summary>True while the home photos are being sent to the web.</summary>
    Friend isSyncingHomePic As Boolean

    ''' <summary>An amount with as many decimals as the MainSaleDiamelBits setting asks for.</summary>
    Friend Function FormatNumber_SaleDiamelBits(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), CInt(My.Settings.MainSaleDiamelBits))
    End Function

    ''' <summary>A setting kept in the database (table TransString by default), through DORVOLIO.vb.MsSQL.</summary>
    Friend Function GetSettings(ByVal 名称 As String, Optional ByVal 表 As String = "TransString") As String
        UseConPublicInMsSQL()
        Return DORVOLIO.vb.MsSQL.GetSettings(名称, 表)
    End Function

    ''' <summary>Saves a setting in table TransString, through DORVOLIO.vb.MsSQL.</summary>
    Friend Function SetSettings(ByVal 名称 As String, ByVal 值 As String, Optional ByVal 说明 As String = "") As String
        UseConPublicInMsSQL()
        Return DORVOLIO.vb.MsSQL.SetSettings(名称, 值, 说明)
    End Function

    ''' <summary>The SQL with dbo.fn_parsejson turned into JSON_VALUE where the server has it (DORVOLIO.vb.MsSQL).</summary>
    Friend Function AdvJSON(ByVal sql As String, Optional ByVal 检测 As Boolean = True) As String
        UseConPublicInMsSQL()
        Return DORVOLIO.vb.MsSQL.AdvJSON(sql, 检测)
    End Function

    ''' <summary>DORVOLIO.vb.MsSQL works on ConPublic's database when the program has not told it another one.</summary>
    Private Sub UseConPublicInMsSQL()
        If String.IsNullOrEmpty(DORVOLIO.vb.MsSQL.ConnectionString) Then DORVOLIO.vb.MsSQL.ConnectionString = ConPublic.ConnectionString
    End Sub
End Module
End Namespace
