' Collects a short diagnostic report on the running program and its environment: build date, SQL
' Server version, JSON query support, values from the connected database, and whether SQLite and
' 7za.exe are usable. sqlVer caches the server's major version as a year number. GetSystemInfo
' builds the report into the shared sysinfo1, which Sysinfo returns again.
Imports System.Runtime.CompilerServices
Imports Microsoft.Reporting.WinForms
Imports DORVOLIO.vb
Imports System.IO
Imports DORVOLIO.vb.tongyong
Imports Microsoft.VisualBasic.Devices
Imports System.Data.SQLite
Public Class Sysinfo
    ''' <summary>
    ''' Asks the server to extract $.EDG from an inline JSON literal; a result of 399 means the
    ''' built-in JSON_VALUE function works.
    ''' </summary>
    Private Const sqlJsonChk As String = "SELECT JSON_VALUE('" & "{""EDG"":""399"",""EGG"":""28""}" & "', '$.EDG')"
    Public Shared sysinfo1 As String = ""
    ''' <summary>
    ''' Zero means the version has not been read yet; the sqlVer getter queries the server only
    ''' while it stays zero.
    ''' </summary>
    Private Shared _sqlVer As Integer
    Public Shared AppPath As String = Application.StartupPath
    ''' <summary>
    ''' The executable's file name relative to the startup folder, e.g. D:\Prog\run.exe with AppPath
    ''' D:\Prog gives run.exe; GetSystemInfo reads its last write time.
    ''' </summary>
    Public Shared AppName As String = Process.GetCurrentProcess.MainModule.FileName.Replace(AppPath & "\", "")

    Public Shared Property sqlVer As Integer
        Get
            If _sqlVer = 0 Then
                Try
                    Dim s As String
                    ' productversion is a dotted string and only the part before the first dot is
                    ' kept, so 15.0.2000.5 becomes 15 and maps to 2019.
                    s = MsSQL.SQL_quiry1("select serverproperty('productversion')", True, False)
                    Dim ss As String() = s.Split(".")
                    If ss.Length > 0 Then s = ss(0)
                    ' The string is compared with numbers, so a non-numeric result throws, is
                    ' caught and leaves _sqlVer at zero for a retry on the next read; a major
                    ' number beyond those listed maps to 2027.
                    Select Case s
                        Case 8
                            _sqlVer = 2000
                        Case 9
                            _sqlVer = 2005
                        Case 10
                            _sqlVer = 2008
                        Case Is = 11
                            _sqlVer = 2012
                        Case Is = 12
                            _sqlVer = 2014
                        Case Is = 13
                            _sqlVer = 2016
                        Case Is = 14
                            _sqlVer = 2017
                        Case Is = 15
                            _sqlVer = 2019
                        Case Is = 16
                            _sqlVer = 2021
                        Case Is = 17
                            _sqlVer = 2023
                        Case Is = 18
                            _sqlVer = 2025
                        Case Else
                            _sqlVer = 2027
                    End Select
                Catch ex As Exception

                End Try
            End If
            Return _sqlVer
        End Get
        Set(ByVal value As Integer)
            ' Setting zero makes the next read query the server again.
            _sqlVer = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the diagnostic information again (see GetSystemInfo), as the program does when it
    ''' loads its settings.
    ''' </summary>
    Public Shared Function Sysinfo() As String
        Return GetSystemInfo()
    End Function

    Public Shared Function GetSystemInfo(Optional ByVal checkFile As Boolean = False, Optional ByVal macid As String = Nothing) As String
        Dim strsqlite As String = "SQLite:"
        Dim urlzip As String = "ZIP:"
        Try
            ' An in-memory database checks that the SQLite provider loads and opens without
            ' touching any file.
            Dim sqliteConn As New SQLiteConnection("Data Source=:memory:")
            sqliteConn.Open()
            sqliteConn.Dispose()
            strsqlite &= "OK"
        Catch ex As Exception
            strsqlite &= "ERROR"
        End Try
        Try
            Dim strPath As String = AppPath & "\cmd\7za.exe"
            If System.IO.File.Exists(strPath) Then
                urlzip &= "OK"
            Else
                urlzip &= "ERROR"
            End If
        Catch ex As Exception
            urlzip &= "ERROR"
        End Try


        ' All database reads share one Try; if any throws, sysinfo1 is not reassigned, so the
        ' method returns the text from the previous call, or an empty string on the first.
        Try
            Dim strjson As String = "JSON:No Pass!"
            ' AndAlso means JSON_VALUE is tried only when MsSQL.isAdvJSON is 1; otherwise, or if
            ' it does not return 399, the check falls back to dbo.fn_parsejson.
            If MsSQL.isAdvJSON = 1 AndAlso MsSQL.SQL_quiry1(sqlJsonChk, True, False) = "399" Then
                strjson = "JSON:Adv Pass!"
            Else
                If MsSQL.SQL_quiry1("SELECT dbo.fn_parsejson('" & "{""EDG"":""399"",""EGG"":""28""}" & "', N'EDG')", True, False) = "399" Then
                    strjson = "JSON:Pass!"
                End If
            End If

            Dim strInner As String

            strInner = "DB:" & MsSQL.SQL_quiry1("SELECT   LanguageName  FROM  String  WHERE   (TaxType = 5)", True, False)
            Dim strCLocal, strCWeb, strDbver As String
            strCLocal = "LCFG:" & MsSQL.SQL_quiry1("select kevalue from configLocal where keyname= N'Ver'", True, False)
            strCWeb = "WCFG:" & MsSQL.SQL_quiry1("select kevalue from configWeb where keyname= N'Ver'", True, False)
            strDbver = "V20:" & MsSQL.SQL_quiry1("select top 1 ver from dbver", True, False)

            Dim strBuildtime As String
            ' Day, month and year of the executable's last write time, joined with slashes and
            ' without zero padding.
            strBuildtime = "Build:" & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Day &
                "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Month &
                "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Year

            sysinfo1 = strBuildtime & vbCrLf & "SQL:" & sqlVer & vbCrLf & strjson & vbCrLf & strInner & vbCrLf & strCLocal & vbCrLf & strCWeb & vbCrLf & strDbver & vbCrLf & strsqlite & vbCrLf & urlzip & vbCrLf
            ' The UUID line is added only when checkFile is set, after a blank line.
            If checkFile Then
                sysinfo1 &= vbCrLf &
                "UUID:" & macid
            End If
        Catch ex As Exception

        End Try

        Return sysinfo1
    End Function
End Class
