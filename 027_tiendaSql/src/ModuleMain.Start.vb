Imports System.Data.SqlClient
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
' The module members the start names (App.Main, MyApplication, FormSQLSelect, FormLogin, the main
' menu and 主界面流程).
Partial Module ModuleMain
    ''' <summary>
    ''' The employee who logged in through FormLogin (his row of the Config table).
    ''' </summary>
    Friend 当前用户 As New ConfigLite

    ''' <summary>
    ''' The title of the program's message boxes (the main menu sets the Spanish one).
    ''' </summary>
    Friend msg_1 As String = "系统信息"

    ''' <summary>
    ''' True while FormFXmain / FormBosonMain import their network orders; the main menu's timer
    ''' skips them then.
    ''' </summary>
    Friend getNewOrdersingFx As Boolean
    Friend getNewOrdersingBoson As Boolean

    ''' <summary>
    ''' The log panel of the ticket printing; the main menu holds it (InitloadCfg).
    ''' </summary>
    Friend UcLog1 As New UcLog

    ''' <summary>
    ''' True when some product sells with a discount ratio (主界面流程.读取系统设定 counts them).
    ''' </summary>
    Friend DiscountRatio As Boolean

    ''' <summary>
    ''' The folder of the active user.config (ClassIniCfgs.OpenDirIni finds it).
    ''' </summary>
    Friend LastIni As String = ""

    ''' <summary>
    ''' Set when the reminders (FormAlert) open the customers' overdue debts.
    ''' </summary>
    Friend ShowPassDateNeedPay As Boolean

    ''' <summary>
    ''' An id of this machine (its name, processor count and system, hashed), for the device
    ''' records, bug reports and add-on codes.
    ''' </summary>
    Friend Function GetHWFingerPrinter() As String
        Using md5 = Security.Cryptography.MD5.Create()
            Dim hash = md5.ComputeHash(Text.Encoding.UTF8.GetBytes($"{Environment.MachineName}|{Environment.ProcessorCount}|{Environment.OSVersion.Platform}"))
            Return BitConverter.ToString(hash, 0, 8).Replace("-", "")
        End Using
    End Function

    ''' <summary>
    ''' The branch server (PUNTOServer) as a connection string.
    ''' </summary>
    Friend Function 远程Punto主机() As (成功 As Boolean, 连接字符串 As String)
        Dim s = Exp_sql_ConnectionString(My.Settings.PUNTOServerDDNS, My.Settings.PUNTOServer, "", My.Settings.RemotePort, True)
        Return (s <> "ERROR", s)
    End Function

    ''' <summary>
    ''' The backup server (bakupServer) as a connection string.
    ''' </summary>
    Friend Function 备份服务器() As (成功 As Boolean, 连接字符串 As String)
        Dim s = Exp_sql_ConnectionString(My.Settings.bakupServerDDNS, My.Settings.bakupServer, "", My.Settings.RemotePort, True)
        Return (s <> "ERROR", s)
    End Function

    ''' <summary>
    ''' SQL_quiry1 on another database (another shop's server, the sync target): the first field of
    ''' the first row as text ("" for NULL), else the rows changed, or "" when 读取 is set; "" on an
    ''' error, which 显示错误 shows.
    ''' </summary>
    Friend Function SQL_quiry(connectionString As String, sql As String, Optional 读取 As Boolean = False, Optional 显示错误 As Boolean = False) As String
        Try
            Using cnn As New SqlConnection(connectionString), cmd As New SqlCommand(sql, cnn)
                cnn.Open()
                Using rd = cmd.ExecuteReader()
                    If rd.FieldCount > 0 AndAlso rd.Read() Then Return If(rd.IsDBNull(0), "", Convert.ToString(rd.GetValue(0)))
                    rd.Close()
                    Return If(读取, "", rd.RecordsAffected.ToString())
                End Using
            End Using
        Catch ex As Exception
            Log("SQL_quiry " & ex.Message)
            If 显示错误 Then MsgBox(ex.Message, MsgBoxStyle.OkOnly, "SQL")
            Return ""
        End Try
    End Function
End Module
End Namespace
