' Runs single SQL statements against a local SQLite file and creates that file with a starter
' config table. SQLite_quiry and SQLite_init both fall back to a database named after the running
' executable, creating the file if it is absent. Each call builds a new connection into the shared
' conn field, opens it, runs its commands, and closes it before returning. SQLite_init only builds
' the schema when it has just created the file, so it should run before queries that expect the
' config table.
Imports System.Data.SQLite
Imports System.IO
Public Class ClassSqlite
    Private Shared AppPath As String = Application.StartupPath
    ''' <summary>
    ''' The executable's file name with the startup folder stripped; for C:\App\Tool.exe the default
    ''' database becomes C:\App\Tool.exe.db3.
    ''' </summary>
    Private Shared AppName As String = Process.GetCurrentProcess().MainModule.FileName.Replace(AppPath + "\", "")
    ''' <summary>
    ''' Replaced by every call of either method and closed before that call returns.
    ''' </summary>
    Private Shared conn As SQLiteConnection
    Public Shared Function SQLite_quiry(ByVal Sql_str As String, Optional ByVal sqlitedbpath As String = "") As String
        ' Empty SQL, or any failure while opening the database, yields the text "false".
        If Sql_str.Length = 0 Then Return "false"
        Try
            Dim DataValue As Object = ""
            If sqlitedbpath.Length = 0 Then
                sqlitedbpath = AppPath + "\" + AppName + ".db3"
            End If
            If File.Exists(sqlitedbpath) = False Then
                ' A freshly created file is an empty database, so a query on a new path runs
                ' without the config table.
                SQLiteConnection.CreateFile(sqlitedbpath)
            End If
            conn = New SQLiteConnection("Data Source=" & sqlitedbpath & ";Version=3;")
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            Dim sqliteCommand = New SQLiteCommand(conn)
            sqliteCommand.CommandText = Sql_str
            Try
                ' Only the first column of the first row comes back as text; a failing statement
                ' is swallowed here and leaves DataValue as "", not "false".
                DataValue = sqliteCommand.ExecuteScalar()
                If DataValue Is Nothing = False Then
                    DataValue = DataValue.ToString()
                Else
                    DataValue = ""
                End If
            Catch ex As Exception
            End Try
            sqliteCommand.Dispose()
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            SQLiteConnection.ClearAllPools() 'O(∩_∩)O，解決方案仍在調試中，暫時釋放所有連接池的連接，加速釋放鎖
            Return DataValue.ToString
        Catch ex As Exception
            Return "false"
        End Try
    End Function
    ''' <summary>
    ''' Creating the table and its rows is tied to creating the file, so an existing file without a
    ''' config table is left unchanged.
    ''' </summary>
    Public Shared Sub SQLite_init(Optional ByVal sqlitedbpath As String = "")
        Try
            Dim IsNewFile As Boolean = False
            If sqlitedbpath.Length = 0 Then
                sqlitedbpath = AppPath + "\" + AppName + ".db3"
            End If
            If File.Exists(sqlitedbpath) = False Then
                SQLiteConnection.CreateFile(sqlitedbpath)
                IsNewFile = True
            End If
            conn = New SQLiteConnection("Data Source=" & sqlitedbpath & ";Version=3;")
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            Dim sqliteCommand = New SQLiteCommand(conn)
            If IsNewFile = True Then
                '用户相关数据
                sqliteCommand.CommandText = "create table if not exists [config] (ID  integer PRIMARY KEY AUTOINCREMENT NOT NULL," & vbTab & "name varchar(128) COLLATE NOCASE,value nvarchar(300) NOT NULL COLLATE NOCASE);"
                sqliteCommand.ExecuteNonQuery()
                ' Seeds the three rows with empty values so callers can look them up by name.
                sqliteCommand.CommandText = "insert into config  (name,value)  values ('ConnectionString',N'')"
                sqliteCommand.ExecuteNonQuery()
                sqliteCommand.CommandText = "insert into config  (name,value)  values ('ddns',N'')"
                sqliteCommand.ExecuteNonQuery()
                sqliteCommand.CommandText = "insert into config  (name,value)  values ('remark',N'')"
                sqliteCommand.ExecuteNonQuery()
            End If
            sqliteCommand.Dispose()
        Catch ex As Exception
        Finally
            ' Closes the connection even when a command fails; if the failure comes before a new
            ' connection is made, this closes the one left by an earlier call.
            If conn IsNot Nothing Then
                conn.Close()
            End If
        End Try
    End Sub
End Class
