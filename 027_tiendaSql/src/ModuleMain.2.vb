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
        If String.IsNullOrEmpty(DORVOLIO.vb.MsSQL.ConnectionString) Then DORVOLIO.vb.MsSQL.ConnectionString = ConPublic.ConnectionString
        Return DORVOLIO.vb.MsSQL.SQL_quiry1(sql, 读取, 显示错误)
    End Function

End Module
End Namespace
