' Windows Forms tool that prepares a local SQL Server Express instance for the companion programs.
' It enables TCP on a configured port and mixed authentication in the registry, sets and enables
' the sa login, restarts the service, and attaches .mdf files found in the startup folder's Data
' subfolder. Every button handler runs a long synchronous sequence on the UI thread, reporting
' through ListBoxLog and the log file, with Application.DoEvents keeping the form painted.
' DB_name, DB_file_name, DB_log_name and PW are shared state: Load picks their first values, the
' attach and repair handlers overwrite them, and the connection strings read them. The log file
' also carries a pending attach command across restarts, and after a successful full setup
' TimerClose counts down, starts a companion program and closes the form.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO
Imports System.Threading

Public Class FormSqlServerConfig
    ''' <summary>
    ''' Root folder for the management-tool installers, which are looked for or saved under its MSSE
    ''' subfolder. Load redirects it to a fixed drive folder when the startup folder has no
    ''' RENNONO.POS subfolder.
    ''' </summary>
    Dim AppPath2 As String = Application.StartupPath
    Dim is64Bit As Boolean = False
    ''' <summary>
    ''' Each operation rewrites this file with a fresh header. The file also stores a pending attach
    ''' command: when its text starts with "exec", Load replays it and FormClosing holds back the
    ''' offer to launch a companion program.
    ''' </summary>
    Dim logFile As String = Application.StartupPath & "\SqlServerConfig.log"
    ''' <summary>
    ''' These defaults apply only when Load finds neither known .mdf file in the Data folder and no
    ''' entry is chosen in ListBoxAtt before attaching.
    ''' </summary>
    Dim DB_file_name As String = "C:\中讯商业管理\RennonoAlmacen\Data\jalvitia.mdf"
    Dim DB_log_name As String = "C:\中讯商业管理\RennonoAlmacen\Data\jalvitia_log.ldf"
    Dim DB_name As String = "jalvitia"
    ''' <summary>
    ''' Load sets this when the Data folder holds at least one .mdf file. Only then does the attach
    ''' handler rebuild all three names from the selected ListBoxAtt entry.
    ''' </summary>
    Dim muilDB As Boolean = False
    ''' <summary>
    ''' Holds the whole log text when it begins with "exec". load_1 runs it as SQL and clears it
    ''' only on success, so a Timer1 retry can run the same text again.
    ''' </summary>
    Dim Att_str As String = ""
    Dim CTR1 As String = vbCrLf
    Dim info As String = ""
    ''' <summary>
    ''' Counts Timer1 ticks. Ticks one to five each call load_1 again. The sixth tick asks to
    ''' restart instead, so at most five timed retries follow the first attempt.
    ''' </summary>
    Dim RetryTimes As Integer = 0
    ''' <summary>
    ''' TimerClose countdown. It reaches zero only after TimerClose has started a companion program,
    ''' and FormClosing uses that zero to skip its own launch prompt.
    ''' </summary>
    Dim CloseTimes As Integer = 10
    ''' <summary>
    ''' Any failing configuration step sets this. Only the final connection test of the ButtonConfig
    ''' handler clears it, and TimerClose starts only when it is False at the end of that handler.
    ''' </summary>
    Dim err As Boolean = False
    ''' <summary>
    ''' sa password used both when setting the sa login and in the sa connection strings. Load and
    ''' CheckBoxVER switch it between two built-in values and copy it into MaskedTextBox1.
    ''' </summary>
    Dim PW As String = "<SA_PASSWORD>"
    ''' <summary>
    ''' DialogResult is set before Close, so a caller that showed the form with ShowDialog gets OK
    ''' (or Cancel below). Neither handler has a Handles clause in this class.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replays a saved attach command against master on .\sqlexpress using Windows integrated
    ''' security, so it works even before sa is enabled. On success it shows a message, overwrites
    ''' the log so the command is not replayed, and clears Att_str. A SqlException numbered 5120
    ''' arms Timer1 for a delayed retry. Other SqlExceptions are only listed, and non-SQL exceptions
    ''' are not caught here.
    ''' </summary>
    Private Sub load_1()
        ' An empty Att_str means nothing is pending. This also makes a late Timer1 tick harmless
        ' once the attach has succeeded.
        If Att_str.Length = 0 Then Exit Sub
        Dim temp As String = Att_str
        Dim errload As Boolean = False
        Try
            info = "附加数据库"
            config_log(info, False)
            Dim connectionString As String = "Server =.\sqlexpress;Database =master; Integrated Security = SSPI;"
            Using connection As SqlConnection = New SqlConnection(connectionString)
            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000
            connection.Open()
            command = New SqlCommand(temp, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()
            End Using

            info = "附加数据库成功"
            MsgBox(info)
            config_log(info, False)
            Att_str = ""
            ' Append is False, so the whole log is replaced by one timestamped line. The leading
            ' "exec" is gone, which is what FormClosing and the next Load test for.
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, False)

        Catch ex As SqlException
            info = "启动附加数据库错误  " & ex.Message
            ListBoxLog.Items.Add(info)
            config_log(info, False)
            ' Only error 5120 is retried. Timer1_Tick disables the timer and calls load_1, and
            ' load_1 re-arms the timer if the same error comes back.
            If ex.Number = 5120 Then
                info = "启动附加数据库 错误-5120,延时重试..."
                config_log(info, False)
                Timer1.Enabled = True
            End If

        End Try

        Exit Sub

    End Sub

    ''' <summary>
    ''' Adds the line to ListBoxLog and, unless write is False, appends it to the log file with a
    ''' timestamp. Selecting the new item scrolls the list to it, and DoEvents repaints because
    ''' callers block the UI thread with SQL calls and Thread.Sleep.
    ''' </summary>
    Private Sub config_log(ByVal info As String, Optional ByVal write As Boolean = True)
        ListBoxLog.Items.Add(info)
        If write Then My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
        ListBoxLog.SelectedItem = info
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' CloseTimes = 0 means TimerClose has already started a companion program, so no second prompt
    ''' is shown. Otherwise the user is offered to start the first companion executable found in the
    ''' startup folder, preferring tienda_Sql.exe over RestauranteSQL.exe. A log file that starts
    ''' with "exec" still holds a pending attach, so no offer is made then.
    ''' </summary>
    Private Sub FormSqlServerConfig_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CloseTimes = 0 Then Exit Sub
        If My.Computer.FileSystem.FileExists(logFile) Then
            Dim ChkStr As String = My.Computer.FileSystem.ReadAllText(logFile).Substring(0, 4)
            ' Text other than "exec" means no attach command is waiting, so the database is
            ' treated as attached.
            If My.Computer.FileSystem.ReadAllText(logFile).Substring(0, 4) <> "exec" Then
                '附加数据库完成
                If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
                    If MsgBox("启动商业管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Process.Start(Application.StartupPath + "\tienda_Sql.exe")
                    End If
                Else
                    If My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
                        If MsgBox("启动餐饮管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Process.Start(Application.StartupPath + "\RestauranteSQL.exe")
                        End If
                    End If
                End If
            End If
        Else
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
                If MsgBox("启动商业管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Process.Start(Application.StartupPath + "\tienda_Sql.exe")
                End If
            Else
                If My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
                    If MsgBox("启动餐饮管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Process.Start(Application.StartupPath + "\RestauranteSQL.exe")

                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The password comes first because a replayed attach can show dialogs. The
    ''' pending attach in the log runs before the database names are chosen, since it carries its
    ''' own names inside the SQL text. After that the handler detects 64-bit, picks the installer
    ''' folder, lists .mdf files, picks the database to attach, lists server databases and labels
    ''' the management-tool link.
    ''' </summary>
    Private Sub FormSqlServerConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text + String.Format("  V{0}", My.Application.Info.Version.ToString)
        ' A saved V2014 setting selects the second built-in password at startup. CheckBoxVER can
        ' change it later.
        If My.Settings.V2014 = True Then
            PW = "<SA_PASSWORD_2014>"
        End If
        MaskedTextBox1.Text = PW
        If My.Computer.FileSystem.FileExists(logFile) Then
            Dim ChkStr As String = My.Computer.FileSystem.ReadAllText(logFile)
            ' The length check keeps Substring(0, 4) from being called on a log too short to hold
            ' "exec".
            If ChkStr.Length > 5 Then
                ChkStr = My.Computer.FileSystem.ReadAllText(logFile).Substring(0, 4)
                If My.Computer.FileSystem.ReadAllText(logFile).Substring(0, 4) = "exec" Then
                    Att_str = My.Computer.FileSystem.ReadAllText(logFile)
                    load_1()
                End If
            End If
        End If

        ' PROCESSOR_ARCHITECTURE values such as AMD64 contain "64". is64Bit then selects the
        ' Wow6432Node registry branch during setup and the x64 installer in LinkLabelMSES.
        If Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE").IndexOf("64") <> (-1) Then
            is64Bit = True
        End If

        ' Without a RENNONO.POS folder next to the program, installers go to D:\RENNONO CD, which
        ' is created with an MSSE subfolder. If D: cannot be written, C:\RENNONO CD is tried. If
        ' that D: folder already exists, it is used as is.
        If Not My.Computer.FileSystem.DirectoryExists(AppPath2 + "\RENNONO.POS\") Then

            AppPath2 = "D:\RENNONO CD"
            If Not My.Computer.FileSystem.DirectoryExists("D:\RENNONO CD") Then
                Try
                    My.Computer.FileSystem.CreateDirectory("D:\RENNONO CD")
                    My.Computer.FileSystem.CreateDirectory("D:\RENNONO CD\MSSE")
                    AppPath2 = "D:\RENNONO CD"
                Catch ex As Exception
                    Try
                        My.Computer.FileSystem.CreateDirectory("C:\RENNONO CD")
                        My.Computer.FileSystem.CreateDirectory("C:\RENNONO CD\MSSE")
                        AppPath2 = "C:\RENNONO CD"
                    Catch ex1 As Exception
                    End Try
                End Try
            End If
        End If

        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\Data\") Then

            Try
                ' Only top-level .mdf files are listed. The startup-path prefix is removed, so the
                ' list shows bare names such as shop.mdf, and the attach handler rebuilds the full
                ' path from that name.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
 Application.StartupPath + "\Data\", FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")

                    Dim foundFileE As String = foundFile.Remove(0, Len(Application.StartupPath + "\Data\"))
                    ListBoxAtt.Items.Add(foundFileE)
                    muilDB = True
                Next
            Finally
            End Try
        End If

        ' jalvitia.mdf is preferred over res_data.mdf, and for jalvitia DB_name keeps its field
        ' default. When neither file exists, the field defaults stay in effect.
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Data\jalvitia.mdf") Then
            DB_file_name = Application.StartupPath + "\Data\jalvitia.mdf"
            DB_log_name = Application.StartupPath + "\Data\jalvitia_log.ldf"
            Me.Text = Me.Text + "    JALVITIA"
        Else
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Data\res_data.mdf") Then
                DB_name = "RES_DATA"
                DB_file_name = Application.StartupPath + "\Data\res_data.mdf"
                DB_log_name = Application.StartupPath + "\Data\res_data_log.ldf"
                Me.Text = Me.Text + "    RES_DATA"
            Else
            End If
        End If
        ' RefeshDbList only appends to ListBoxDBname. It runs here on a list that is still empty;
        ' every other caller clears the list first.
        RefeshDbList()
        ' The link text changes only when ssmsee.exe is found under either Program Files folder.
        ' The click handler checks again before launching.
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            LinkLabelMSES.Text = "启动数据库管理工具"
        Else
            If My.Computer.FileSystem.FileExists("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
                LinkLabelMSES.Text = "启动数据库管理工具"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Polls the SQLEXPRESS service, found by display name, and shows its state in the status bar.
    ''' Refresh is needed, otherwise Status returns a cached value. With the es-ES language setting
    ''' the enum names are shown, and with any other setting Chinese text is shown. Errors such as a
    ''' missing service appear as the exception message.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Dim ServiceName As String = "SQL Server (SQLEXPRESS)"
            ServiceController1.MachineName = Environment.MachineName
            ServiceController1.DisplayName = ServiceName
            ServiceController1.Refresh()
            Select Case ServiceController1.Status
                Case System.ServiceProcess.ServiceControllerStatus.Paused
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "Paused" Else ToolStripStatusLabelNetwork.Text = "暂停"
                Case System.ServiceProcess.ServiceControllerStatus.ContinuePending
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "ContinuePending" Else ToolStripStatusLabelNetwork.Text = "即将继续"
                Case System.ServiceProcess.ServiceControllerStatus.PausePending
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "PausePending" Else ToolStripStatusLabelNetwork.Text = "即将暂停"
                Case System.ServiceProcess.ServiceControllerStatus.StartPending
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "StartPending" Else ToolStripStatusLabelNetwork.Text = "正在启动"
                Case System.ServiceProcess.ServiceControllerStatus.Stopped
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "Stopped" Else ToolStripStatusLabelNetwork.Text = "未运行"
                Case System.ServiceProcess.ServiceControllerStatus.StopPending
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "StopPending" Else ToolStripStatusLabelNetwork.Text = "正在停止"
                Case System.ServiceProcess.ServiceControllerStatus.Running
                    If My.Settings.Language = "es-ES" Then ToolStripStatusLabelNetwork.Text = "Running" Else ToolStripStatusLabelNetwork.Text = "运行"
            End Select
        Catch ex As Exception
            ToolStripStatusLabelNetwork.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Handles ButtonConfig. It probes the existing setup and, if it is not usable, runs the
    ''' numbered steps: registry protocol settings, sa password, service restart and sa test. It
    ''' then attaches the database, verifies it as sa and starts the close countdown on success. The
    ''' local CTR1 and info hide the fields of the same names; config_log gets the local value as
    ''' its argument, so its output is unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfig.Click
        ListBoxLog.Items.Clear()
        Dim CTR1 As String = vbCrLf
        Dim LOG_title As String = "日志" & CTR1
        ' Append False starts a new log with only the header, which also discards any pending
        ' "exec" text.
        My.Computer.FileSystem.WriteAllText(logFile, LOG_title, False)

        Dim ServiceName As String = "SQL Server (SQLEXPRESS)"
        Dim info As String = ""
        Dim isDB_connection As Boolean = False
        '检查数据库是否已经存在
        Try
            ' Both probes share one Try. If either throws, the Catch leaves isDB_connection False
            ' and the full setup runs. The setup steps are skipped only when the server and the
            ' named database both accept the sa login on the configured port.
            Dim str As String = "Data Source=.\SQLEXPRESS," + My.Settings.port + ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=<SA_PASSWORD>;Connect Timeout=2"
            Dim cnn As New SqlConnection(str)
            cnn.Open()
            cnn.Close()
            info = "测试服务器成功"
            config_log(info)

            str = "Data Source=.\SQLEXPRESS," + My.Settings.port + ";Initial Catalog=" + DB_name + ";Persist Security Info=True;User ID=sa;Password=" + PW
            cnn = New SqlConnection(str)
            cnn.Open()
            cnn.Close()
            info = "测试连接成功"
            config_log(info)
            isDB_connection = True

            ' Yes leaves the working setup untouched and exits without attaching anything.
            If MsgBox("测试连接成功!    按[是]退出配置.    按[否]重新配置数据库环境.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Exit Sub

            If isDB_connection Then
                ' The database name is already in use, so the user must pick another one. The
                ' default is the old name, an underscore and Now.Ticks, for example jalvitia_
                ' followed by the tick count. Cancel or empty input returns an empty string, which
                ' falls through to a generated name of the same form.
                Dim input As String = InputBox("数据库名" + DB_name + "已经存在,请更换名称", "数据库名" + DB_name + "已经存在", DB_name & "_" & Now.Ticks)
                If Not input Is Nothing And Not input.Length = 0 Then
                    DB_name = input
                Else
                    DB_name = DB_name & "_" & Now.Ticks
                End If
            End If
            Thread.Sleep(1000)
        Catch ex As Exception

        End Try

        ' With a working connection the registry, sa and restart steps are not needed. Only the
        ' attach under the new name runs.
        If isDB_connection Then
            info = CTR1 & "跳过设置协议等步骤"
            config_log(info)
            GoTo cont_1
        End If

1:      '设置注册表启用TCP协议
        info = CTR1 & "1.启用协议"
        config_log(info)

        ' Writing under HKEY_LOCAL_MACHINE needs administrator rights. Any failure shows a hint to
        ' run as administrator (mentioning Win7), then closes the form and abandons the setup.
        Try
            Dim key_add_str As String = "HKEY_LOCAL_MACHINE\SOFTWARE\"
            ' Wow6432Node is the registry view that 32-bit software uses on 64-bit Windows, so the
            ' same instance keys are written there instead.
            If is64Bit Then
                key_add_str = key_add_str & "Wow6432Node\"
                info = "检测到使用64位系统"
                config_log(info)
            End If
            My.Computer.Registry.SetValue(key_add_str & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp", "Enabled", 1, RegistryValueKind.DWord)  'TCP协议设置为已启用 
            info = "启动TCP协议"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
            ' TcpPort takes My.Settings.port, the same port that every sa connection string in
            ' this class appends after the instance name, so the later tests reach the instance
            ' through that port.
            My.Computer.Registry.SetValue(key_add_str & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp\IPALL", "TcpPort", My.Settings.port, RegistryValueKind.String) 'TCP协议端口号 
            My.Computer.Registry.SetValue(key_add_str & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp\IPALL", "TcpDynamicPorts", "", RegistryValueKind.String)
            info = "使用TCP " + My.Settings.port + "端口"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()

            My.Computer.Registry.SetValue(key_add_str & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer", "LoginMode", 2, RegistryValueKind.DWord)   '1:仅windows身份验证模式   2:混合身份验证
            info = "使用混合身份验证"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        Catch ex As Exception
            err = True
            info = "--"
            config_log(info)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            config_log(info)
            MsgBox("Win7用户请使用管理员权限打开本设置软件.")
            Me.Close()
            Exit Sub
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try

2:
        info = CTR1 & "2.启用SA"
        ListBoxLog.Items.Add(info)
        My.Computer.FileSystem.WriteAllText(logFile, info + CTR1, True)
        Application.DoEvents()
        '设置号密码
        Try
            ' Uses Windows integrated security because sa may still be disabled or have an unknown
            ' password. This step depends on the current Windows account being allowed to change
            ' logins.
            Dim connectionString As String = "Server =.\SQLEXPRESS;Database = ; Integrated Security = SSPI;"
            Dim connection As SqlConnection = New SqlConnection(connectionString)
            connection.Open()
            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000
            Dim result As New Object
            result = ""

            command.CommandType = CommandType.Text

            info = "设置sa密码"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            ' sp_password with a null old password sets sa's password to PW. ALTER LOGIN then
            ' enables the login. A failure here is logged and setup continues to the restart.
            command.CommandText = "sp_password   null,'" & PW & "', 'sa '"
            result = command.ExecuteScalar()

            info = "启用sa"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            command.CommandText = "ALTER   LOGIN   sa   ENABLE"
            result = command.ExecuteScalar()
            connection.Close()

        Catch ex As Exception
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
        End Try

5:
        ' The service reads the registry protocol and authentication settings when it starts, so
        ' it is stopped and started again. Stop is called again every 500 ms until the status
        ' reads Stopped.
        info = CTR1 & "3.重启数据库"
        config_log(info)

        ServiceController1.MachineName = Environment.MachineName
        ServiceController1.DisplayName = ServiceName
        Try
            If ServiceController1.Status = System.ServiceProcess.ServiceControllerStatus.Running Then
                info = "数据库服务运行"
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                While ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Stopped

                    info = "尝试停止数据库服务"
                    My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                    Application.DoEvents()
                    ServiceController1.Stop()
                    System.Threading.Thread.Sleep(500)
                    ServiceController1.Refresh()

                End While
                info = "数据库服务停止"
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
            End If

        Catch ex As Exception
            err = True
            info = "错误  " & ex.Message
            config_log(info)
        End Try
        ' The pause separates the stop and start phases. The start phase runs even if the stop
        ' phase threw, and a service that is already Running skips it.
        System.Threading.Thread.Sleep(2000)
        Try
            If ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Running Then

                info = "数据库服务停止"
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
                While ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Running

                    info = "尝试启动数据库服务"
                    My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                    Application.DoEvents()
                    ' Start is called again every 2000 ms. Refresh re-reads the status until it
                    ' reports Running.
                    ServiceController1.Start()
                    System.Threading.Thread.Sleep(2000)
                    ServiceController1.Refresh()

                End While
                info = "数据库服务启动"
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()


            End If
            info = "结束"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        Catch ex As Exception
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        End Try

        Try
            ' Logging in as sa with PW through the configured TCP port confirms the registry
            ' change, the password change and the restart together.
            Dim str As String = "Data Source=.\SQLEXPRESS," + My.Settings.port + ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=" + PW
            Dim cnn As New SqlConnection(str)
            cnn.Open()
            cnn.Close()
            info = "数据库设置成功"
            config_log(info)

        Catch ex As Exception
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)

            info = "--"
            ListBoxLog.SelectedItem = info
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

        End Try


' Reached both after the full setup and directly from the skip path above. In the skip path
' DB_name has already been replaced by the new name.
cont_1:  '附加数据库
        info = CTR1 & "4.附加数据库"
        ListBoxLog.Items.Add(info)
        My.Computer.FileSystem.WriteAllText(logFile, info + CTR1, True)
        Application.DoEvents()
        Try
            ' When the .ldf file is missing, a user-instance connection opened with
            ' AttachDbFilename makes the server open the .mdf and produce a log file. sp_attach_db
            ' below then receives an existing log path.
            If My.Computer.FileSystem.FileExists(DB_log_name) Then
            Else
                info = "生成.ldf文件"
                config_log(info)

                Dim str As String = "Data Source=.\SQLEXPRESS," + My.Settings.port + ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=" + PW
                Dim cnn As New SqlConnection(str)
                str = "Data Source=.\SQLEXPRESS;AttachDbFilename=" & DB_file_name & ";Integrated Security=True;User Instance=True;Context Connection=False"
                cnn = New SqlConnection(str)
                cnn.Open()
                cnn.Close()
                info = "生成.ldf文件成功"
                config_log(info)
            End If
        Catch ex As Exception
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
        End Try

        ' Single quotes in each value are doubled so they stay inside the T-SQL literal. For
        ' example, a folder named Data's becomes Data''s.
        Dim sql_str As String = "exec sp_attach_db   '" & DB_name.Replace("'", "''") & "', '" & DB_file_name.Replace("'", "''") & " ', '" & DB_log_name.Replace("'", "''") & " '"
        Try
            info = "附加数据库" & DB_name
            config_log(info)
            Dim connectionString As String = "Server =.\sqlexpress;Database =master; Integrated Security = SSPI;"
            Using connection As SqlConnection = New SqlConnection(connectionString)
            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000

            ' Open connection.
            connection.Open()

            ' Execute query.
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()
            End Using

        Catch ex As SqlException
            err = True
            info = "--" & sql_str
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
            ' For error 5120 the exec text replaces the log, so the next Load sees "exec" and
            ' replays it through load_1. Answering Yes starts a new instance of the program
            ' through Application.Restart.
            If ex.Number = 5120 Then
                My.Computer.FileSystem.WriteAllText(logFile, sql_str, False)
                If MsgBox("建议重启程序再试", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Application.Restart()
                    Exit Sub
                End If
            End If
        End Try

        Try

            Thread.Sleep(1000)

            ' The final check logs into DB_name as sa. Passing it resets err, even when earlier
            ' steps had set it, so the close countdown starts.
            Dim str As String = "Data Source=.\SQLEXPRESS," + My.Settings.port + ";Initial Catalog=" + DB_name + ";Persist Security Info=True;User ID=sa;Password=" + PW
            Dim cnn As New SqlConnection(str)
            Dim cmd As New SqlCommand
            cmd.Connection = cnn
            cmd.CommandTimeout = 600000
            cnn = New SqlConnection(str)
            cnn.Open()
            cnn.Close()
            info = CTR1 & "测试连接" + DB_name + "成功"
            config_log(info)
            info = "--------------"
            ListBoxLog.Items.Add(info)
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
            err = False
        Catch ex As Exception
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        End Try
        ' The message tells the user that all settings are complete and asks them to refresh the
        ' database list by hand.
        info = CTR1 & "全部设置正确完成." & CTR1 & "请手工刷新数据库列表"
        config_log(info)
        ' The countdown starts only on success. The 4-second sleep blocks the form before the
        ' database list is rebuilt.
        If Not err Then TimerClose.Enabled = True
        Thread.Sleep(4000)
        ListBoxDBname.Items.Clear()
        RefeshDbList()

    End Sub

 
    ''' <summary>
    ''' Starts ssmsee.exe from whichever Program Files folder has it. Otherwise it opens the
    ''' installer package from AppPath2\MSSE. On 64-bit, Yes hands off to MSSE64 and No falls back
    ''' to the 32-bit package. If opening the package throws, for example when the file is absent,
    ''' the user is offered a download into that same path through DownFile.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMSES.LinkClicked
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            LinkLabelMSES.Text = "启动数据库管理工具"
        Else
            If My.Computer.FileSystem.FileExists("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
                LinkLabelMSES.Text = "启动数据库管理工具"
            End If
        End If

        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            Process.Start("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe")
        Else
            If My.Computer.FileSystem.FileExists("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
                Process.Start("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe")
            Else
                Dim MSSEurl As String
                MSSEurl = AppPath2 + "\MSSE\SQLServer2005_SSMSEE.msi"
                If is64Bit Then
                    If MsgBox("检查到您的系统为64位,将启动64位版本.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        MSSE64()
                        Exit Sub
                    End If
                End If

                Try
                    Process.Start(MSSEurl)
                Catch ex As Exception
                    If MsgBox(ex.Message + MSSEurl + ",下载吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        DownFile("https://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE.msi", MSSEurl, LinkLabelMSES)
                    End If
                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same open-or-download flow as the 32-bit branch, using the x64 package name under
    ''' AppPath2\MSSE.
    ''' </summary>
    Private Sub MSSE64()
        Dim MSSEurl As String
        MSSEurl = AppPath2 + "\MSSE\SQLServer2005_SSMSEE_x64.msi"
        Try
            Process.Start(MSSEurl)
        Catch ex As Exception
            If MsgBox(ex.Message + MSSEurl + ",下载吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                DownFile("https://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE_x64.msi", MSSEurl, LinkLabelMSES)
            End If

        End Try

    End Sub


    ''' <summary>
    ''' Streams the HTTP response into Filename on the UI thread, showing progress in the given
    ''' LinkLabel, then opens the file with its default handler. Any exception, from the request
    ''' through to the launch, ends up as the label text.
    ''' </summary>
    Shared Sub DownFile(ByVal URL As String, ByVal Filename As String, ByVal Txt As LinkLabel)
        Try
            Dim Fileurl = URL
            Dim Req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(Fileurl)
            Using Resp As System.Net.HttpWebResponse = Req.GetResponse
            Dim fileLength As Long = Resp.ContentLength
            Using ReadStream As IO.Stream = Resp.GetResponseStream
            Using stream2 As IO.Stream = New IO.FileStream(Filename, IO.FileMode.Create)
            Dim downsize As Long = 0
            ' A VB array declared with upper bound 1024 holds 1025 bytes. Read may return fewer,
            ' and only size bytes are written.
            Dim buffer(1024) As Byte
            Dim size As Integer = ReadStream.Read(buffer, 0, buffer.Length)
            While size > 0
                downsize = size + downsize
                Application.DoEvents()   '若无此语句将不能实时更新 
                stream2.Write(buffer, 0, size)
                size = ReadStream.Read(buffer, 0, buffer.Length)
                Application.DoEvents()
                ' Rounds to tenths of a megabyte. For example, 5,242,880 bytes gives 5120 after
                ' dividing by 1024 and 50 after dividing by 102.4, so CInt gives 50 and dividing
                ' by 10 shows 5. The string is padded to three characters.
                Txt.Text = "下载 " & (CInt(downsize / 1024 / 102.4) / 10).ToString.PadLeft(3) & "/" & (CInt(fileLength / 1024 / 102.4) / 10).ToString.PadLeft(3) & "MB"
            End While
            stream2.Close()
            ReadStream.Close()
            End Using
            End Using
            End Using
            ' The file is opened only after all the Using blocks have disposed the streams, so it
            ' is complete and no longer held by the writer.
            Process.Start(Filename)
        Catch ex As Exception
            Txt.Text = ex.Message
        End Try
    End Sub


    Private Sub ToolStripStatusLabelNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelNetwork.Click

    End Sub

    ''' <summary>
    ''' Lists user databases through the sp_databases system procedure over Windows integrated
    ''' security. Each one goes into ListBoxLog with its size and into ListBoxDBname for detaching.
    ''' Callers must clear ListBoxDBname first. Errors go to ListBoxLog only, not to the log file.
    ''' </summary>
    Private Sub RefeshDbList()
        Dim info As String = ""
        Try
            info = "列表数据库"
            ListBoxLog.Items.Add(info)
            Application.DoEvents()

            info = "________________"

            Dim connectionString As String = "Server =.\sqlexpress;Database =; Integrated Security = SSPI;"
            Dim connection As SqlConnection = New SqlConnection(connectionString)
            connection.Open()
            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000

            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            Application.DoEvents()

            Dim cmd As New SqlCommand
            Dim result As New Object
            result = ""
            ' sp_databases reports DATABASE_SIZE in kilobytes, which is why "kb" is appended.
            cmd = New SqlCommand("sp_Databases", connection)
            cmd.CommandType = CommandType.StoredProcedure
            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.HasRows Then
                While reader.Read
                    Trace.WriteLine(String.Format("Name {0} Size {1}", _
            reader("Database_Name"), reader("Database_Size")))

                    ' The four system databases are excluded, so only user databases can be picked
                    ' for detaching.
                    If (reader("Database_Name") <> "master") And (reader("Database_Name") <> "model") And (reader("Database_Name") <> "msdb") And (reader("Database_Name") <> "tempdb") Then
                        ListBoxLog.Items.Add(reader("Database_Name") & "   " & reader("Database_Size") & "kb")
                        ListBoxDBname.Items.Add(reader("Database_Name"))
                        ListBoxLog.SelectedItem = reader("Database_Name") & "   " & reader("Database_Size") & "kb"
                    End If

                End While
            End If

            connection.Close()

            info = "_________________"
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            Application.DoEvents()

            connection.Dispose()
            cmd.Dispose()
            reader.Close()

        Catch ex As Exception
            info = "错误  " & ex.Message
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            Application.DoEvents()
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Opens the log file with the shell's default handler for its extension.
    ''' </summary>
    Private Sub ListBoxLog_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxLog.MouseDoubleClick
        Process.Start(logFile)
    End Sub

    ''' <summary>
    ''' Handles Button附加. It attaches the .mdf selected in ListBoxAtt with its matching _log.ldf,
    ''' creating the log file first when it is missing, then rebuilds the server database list.
    ''' Nothing happens without a selection.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button附加.Click

        If ListBoxAtt.SelectedItem Is Nothing Then
            Exit Sub
        End If
        Try
            ' The names come from the selection. For shop.mdf, length 8 gives "4", Remove(4, 4)
            ' gives "shop", DB_name becomes shop and the log path becomes Data\shop_log.ldf.
            ' Errors leave the previous names in place.
            If muilDB Then
                DB_file_name = Application.StartupPath + "\Data\" & ListBoxAtt.SelectedItem.ToString
                DB_log_name = CStr(ListBoxAtt.SelectedItem.ToString.Length - 4)
                DB_log_name = ListBoxAtt.SelectedItem.ToString.Remove(DB_log_name, 4)
                DB_name = DB_log_name
                DB_log_name = Application.StartupPath + "\Data\" & DB_log_name & "_log.ldf"
            End If
        Catch ex As Exception

        End Try
        ListBoxLog.Items.Clear()
        ' Collapses doubled backslashes. When the program runs from a drive root such as D:\, the
        ' StartupPath-plus-"\Data\" concatenation produces D:\\Data\, which this turns back into
        ' D:\Data\.
        DB_name = DB_name.Replace("\\", "\")
        DB_file_name = DB_file_name.Replace("\\", "\")
        DB_log_name = DB_log_name.Replace("\\", "\")
        Dim sql_str As String = "exec sp_attach_db   '" & DB_name.Replace("'", "''") & "', '" & DB_file_name.Replace("'", "''") & " ', '" & DB_log_name.Replace("'", "''") & " '"


        Dim CTR1 As String = vbCrLf
        Dim LOG_title As String = "日志" & CTR1
        ' Starts a new log with only the header, so any pending "exec" text is discarded.
        My.Computer.FileSystem.WriteAllText(logFile, LOG_title, False)

        Dim info As String = ""
        Dim isDB_connection As Boolean = False

65:      '生成.ldf文件
        Try
            If My.Computer.FileSystem.FileExists(DB_log_name) Then
            Else
                info = "生成.ldf文件"
                ListBoxLog.Items.Add(info)
                ListBoxLog.SelectedItem = info
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()

                Dim str As String = "Data Source=.\SQLEXPRESS;AttachDbFilename=" & DB_file_name & ";Integrated Security=True;User Instance=True;Context Connection=False"
                Dim cnn As New SqlConnection(str)
                cnn.Open()
                cnn.Close()
                cnn.Dispose()
                info = "生成.ldf文件成功"
                config_log(info)
            End If
        Catch ex As Exception
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
        End Try

        Try
            info = "附加数据库" & DB_name
            ListBoxLog.Items.Add(info)
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()

            Dim connectionString As String = "Server =.\sqlexpress;Database =master; Integrated Security = SSPI;"
            Using connection As SqlConnection = New SqlConnection(connectionString)

            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000
            connection.Open()
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()
            End Using

            info = "附加数据库成功" & DB_name
            config_log(info)

        Catch ex As SqlException
            err = True
            info = "--" & sql_str
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
            ' Same 5120 handling as in ButtonConfig. The exec text is saved for the next Load to
            ' replay, and Restart is wrapped because it can throw.
            If ex.Number = 5120 Then
                My.Computer.FileSystem.WriteAllText(logFile, sql_str, False)
                If MsgBox("建议重启程序再试", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        Application.Restart()
                        Exit Sub
                    Catch ex_c As Exception
                        MsgBox(ex_c.Message)
                    End Try

                End If
            End If
        End Try
        ListBoxDBname.Items.Clear()
        RefeshDbList()
    End Sub

    ''' <summary>
    ''' Handles Button分离. It detaches the selected database through sp_detach_db, with quotes in the
    ''' name doubled. The server list is rebuilt whether or not the detach succeeded. The selection
    ''' is read again after the command because the list is cleared only afterwards.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button分离.Click
        If ListBoxDBname.SelectedItem Is Nothing Then
            Exit Sub
        Else
            ListBoxLog.Items.Clear()
            Dim temp As String = "exec sp_detach_db   '" & ListBoxDBname.SelectedItem.ToString.Replace("'", "''") & "',  'true '"

            Dim CTR1 As String = vbCrLf
            Dim LOG_title As String = "日志" & CTR1
            My.Computer.FileSystem.WriteAllText(logFile, LOG_title, False)

            Dim info As String = ""
            Dim isDB_connection As Boolean = False
            Try
                info = "分离数据库  " & ListBoxDBname.SelectedItem.ToString
                ListBoxLog.Items.Add(info)
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
                Dim connectionString As String = "Server =.\sqlexpress;Database =master; Integrated Security = SSPI;"
                Using connection As SqlConnection = New SqlConnection(connectionString)
                Dim command As SqlCommand = New SqlCommand
                command.Connection = connection
                command.CommandTimeout = 600000

                ' Open connection.
                connection.Open()

                ' Execute query.
                command = New SqlCommand(temp, connection)
                command.CommandType = CommandType.Text
                command.ExecuteScalar()
                End Using

                info = "分离数据库成功  " & ListBoxDBname.SelectedItem.ToString
                ListBoxLog.Items.Add(info)
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
            Catch ex As Exception
                info = "--" & temp
                ListBoxLog.Items.Add(info)
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

                info = "错误  " & ex.Message
                ListBoxLog.Items.Add(info)
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                info = "--"
                ListBoxLog.Items.Add(info)
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
            End Try
        End If
        ListBoxDBname.Items.Clear()
        RefeshDbList()
    End Sub

    ''' <summary>
    ''' Handles Button重启. It stops and restarts the SQLEXPRESS service with the same loops as setup
    ''' step 3, then reloads the server database list and the .mdf list. Label2_Click also runs it
    ''' through PerformClick after a repair.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button重启.Click
        Dim ServiceName As String = "SQL Server (SQLEXPRESS)"
        Dim info As String = ""
        Dim isDB_connection As Boolean = False

        Dim CTR1 As String = vbCrLf
        Dim LOG_title As String = "日志" & CTR1
        ' The log is restarted here too, so anything a caller wrote before this click is replaced.
        My.Computer.FileSystem.WriteAllText(logFile, LOG_title, False)

6:      '重启数据库
        info = CTR1 & "重启数据库"
        ListBoxLog.Items.Add(info)
        My.Computer.FileSystem.WriteAllText(logFile, info + CTR1, True)
        Application.DoEvents()
        ServiceController1.MachineName = Environment.MachineName
        ServiceController1.DisplayName = ServiceName
        Try
            If ServiceController1.Status = System.ServiceProcess.ServiceControllerStatus.Running Then
                info = "数据库服务运行"
                ListBoxLog.Items.Add(info)
                ListBoxLog.SelectedItem = info
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
                While ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Stopped

                    info = "尝试停止数据库服务"
                    ListBoxLog.Items.Add(info)
                    ListBoxLog.SelectedItem = info
                    My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                    Application.DoEvents()
                    ServiceController1.Stop()
                    System.Threading.Thread.Sleep(500)
                    ServiceController1.Refresh()

                End While
                info = "数据库服务停止"
                ListBoxLog.Items.Add(info)
                ListBoxLog.SelectedItem = info
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
            End If
        Catch ex As Exception
            info = "错误  " & ex.Message
            config_log(info)
        End Try
        System.Threading.Thread.Sleep(2000)
        Try
            If ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Running Then
                info = "数据库服务停止"
                ListBoxLog.Items.Add(info)
                ListBoxLog.SelectedItem = info
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
                While ServiceController1.Status <> System.ServiceProcess.ServiceControllerStatus.Running

                    info = "尝试启动数据库服务"
                    ListBoxLog.Items.Add(info)
                    ListBoxLog.SelectedItem = info
                    My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                    Application.DoEvents()
                    ServiceController1.Start()
                    System.Threading.Thread.Sleep(2000)
                    ServiceController1.Refresh()

                End While
                info = "数据库服务启动"
                ListBoxLog.Items.Add(info)
                ListBoxLog.SelectedItem = info
                My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
                Application.DoEvents()
            End If
            info = "结束"
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        Catch ex As Exception
            info = "--"
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

            info = "错误  " & ex.Message
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

            info = "--"
            ListBoxLog.Items.Add(info)
            ListBoxLog.SelectedItem = info
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
        End Try

        ListBoxDBname.Items.Clear()
        RefeshDbList()
        ' Unlike Load and LinkLabel1, this rescan has no DirectoryExists check. Its Try has only a
        ' Finally, so an exception from GetFiles leaves the handler.
        ListBoxAtt.Items.Clear()
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
Application.StartupPath + "\Data\", FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")

                Dim foundFileE As String = foundFile.Remove(0, Len(Application.StartupPath + "\Data\"))
                ListBoxAtt.Items.Add(foundFileE)
            Next
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Manual refresh of both lists. The user is asked to do this after setup finishes.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ListBoxLog.Items.Clear()
        ListBoxDBname.Items.Clear()
        RefeshDbList()
        ListBoxAtt.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\Data\") Then
            Try
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
 Application.StartupPath + "\Data\", FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")

                    Dim foundFileE As String = foundFile.Remove(0, Len(Application.StartupPath + "\Data\"))
                    ListBoxAtt.Items.Add(foundFileE)
                Next
            Finally
            End Try
        End If


    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Restart()
    End Sub


    ''' <summary>
    ''' Stores a numeric port, default 1433, in the settings. The value reaches the registry and the
    ''' connection strings only through later handlers such as ButtonConfig. Input that is not
    ''' numeric, including Cancel, is ignored.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        Try
            Dim portInput As Object = InputBox("端口", "PORT", 1433)
            If IsNumeric(portInput) Then
                My.Settings.port = portInput
                My.Settings.Save()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the Data folder in the shell so .mdf files can be added or inspected.
    ''' </summary>
    Private Sub ListBoxAtt_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxAtt.MouseDoubleClick
        Try
            Process.Start(Application.StartupPath + "\Data\")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The timer is disabled first, so each arming yields a single tick. load_1 re-arms it only on
    ''' another 5120 error.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RetryTimes += 1
        Timer1.Enabled = False
        If RetryTimes > 5 Then
            If MsgBox("建议重启程序再试", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Application.Restart()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        Else
            load_1()
        End If
    End Sub

    ''' <summary>
    ''' With CloseTimes starting at 10, the first tick shows 9 in the title and on ButtonConfig, and
    ''' the tenth tick reaches 0. That tick stops the timer, starts the first companion executable
    ''' found and closes the form. FormClosing sees the 0 and shows no prompt.
    ''' </summary>
    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        CloseTimes -= 1
        If CloseTimes = 0 Then
            TimerClose.Enabled = False
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
                Process.Start(Application.StartupPath + "\tienda_Sql.exe")

            Else
                If My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
                    Process.Start(Application.StartupPath + "\RestauranteSQL.exe")
                End If
            End If
            Me.Close()
        Else
            Me.Text = CloseTimes & " 秒后启动商业管理程序."
            ButtonConfig.Text = CloseTimes & " 秒后启动商业管理程序."
        End If

    End Sub

    ''' <summary>
    ''' Tries to repair a damaged database. It asks for the name, with an empty answer (Cancel
    ''' included) aborting, and sends the log file to the recycle bin. It then sets emergency mode,
    ''' switches to single-user mode, runs DBCC CHECKDB repairs, returns the database to multi-user
    ''' mode, resets its status and restarts the service. Each step's success is logged as 9-1 to
    ''' 9-9.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim inputName As String = InputBox("请输入数据库名称", "修复数据库", DB_name)
        If inputName.Length = 0 Then Exit Sub
        DB_name = inputName
        ' Closing brackets are doubled for bracket-quoted identifiers. For example, a]b becomes
        ' [a]]b].
        Dim sql_str = "alter database [" + DB_name.Replace("]", "]]") + "] set emergency" '紧急模式
        Try
            Try
                ' The old log file is removed before the repair, and errors such as a missing file
                ' are swallowed so the repair still runs.
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\Data\" & DB_name & "_log.LDF", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex1 As Exception

            End Try
            info = "修复数据库" & DB_name
            ListBoxLog.Items.Add(info)
            Application.DoEvents()
            Dim connectionString As String = "Server =.\sqlexpress;Database =master; Integrated Security = SSPI;"
            Using connection As SqlConnection = New SqlConnection(connectionString)

            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000
            connection.Open()
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-1 设置紧急模式成功"
            config_log(info)
            sql_str = "use master"
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-2 use master 成功"
            config_log(info)
            sql_str = "exec sp_dboption [" + DB_name.Replace("]", "]]") + "], N'single', N'true'"
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-3 将目标数据库置为单用户状态成功"
            config_log(info)
            ' DBCC CHECKDB repair options require single-user mode, which is why the previous step
            ' comes first. REPAIR_ALLOW_DATA_LOSS may discard data to make the database
            ' consistent.
            sql_str = "dbcc checkdb('" + DB_name.Replace("'", "''") + "',REPAIR_ALLOW_DATA_LOSS)"
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-4 修复内部数据链接成功"
            config_log(info)
            sql_str = "dbcc checkdb('" + DB_name.Replace("'", "''") + "',REPAIR_REBUILD) "
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-5 重建记录文件成功"
            config_log(info)
            sql_str = "exec sp_dboption '" + DB_name.Replace("'", "''") + "', N'single', N'false' "
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()

            info = "9-6 将目标数据库置为多用户状态成功"
            config_log(info)
            sql_str = "sp_resetstatus '" + DB_name.Replace("'", "''") + "' "
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()
            info = "9-7 清除数据库的置疑状态成功"
            config_log(info)
            sql_str = "sp_dboption '" + DB_name.Replace("'", "''") + "','single user','false'"
            command = New SqlCommand(sql_str, connection)
            command.CommandType = CommandType.Text
            command.ExecuteScalar()
            End Using

            info = "9-8 清除数据库的单用户模式状态成功"
            config_log(info)

            ' PerformClick runs the restart handler synchronously. That handler also rewrites the
            ' log file and reloads both lists before 9-9 is logged.
            Button重启.PerformClick()

            info = "9-9 重启数据库并连接成功"
            config_log(info)

        Catch ex As SqlException
            ' Only SqlException is caught, and sql_str names the statement that failed. Other
            ' exceptions leave the handler.
            info = "--" & sql_str
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)

            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            Application.DoEvents()
            If ex.Number = 5120 Then
                My.Computer.FileSystem.WriteAllText(logFile, sql_str, False)
                If MsgBox("建议重启程序再试", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        Application.Restart()
                        Exit Sub
                    Catch ex_c As Exception
                        MsgBox(ex_c.Message)
                    End Try

                End If
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Starts GarneTia.exe from the startup folder. When it is absent, the start is still
    ''' attempted, and its failure offers a download through DownFile, whose progress shows in
    ''' LinkLabelMSES.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim run As String = Application.StartupPath + "\GarneTia.exe"
        If My.Computer.FileSystem.FileExists(run) Then
            Process.Start(run)
        Else
            Try
                Process.Start(run)
            Catch ex As Exception
                If MsgBox("文件" + run + "本地不存在,下载吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DownFile("https://files.example/cusfile/GarneTia.exe", run, LinkLabelMSES)
                End If
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Switches PW between the two built-in sa passwords and shows the choice. This affects only
    ''' later connections and setup step 2; nothing on the server changes here.
    ''' </summary>
    Private Sub CheckBoxVER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxVER.CheckedChanged
        If CheckBoxVER.Checked Then
            PW = "<SA_PASSWORD_2014>"
        Else
            PW = "<SA_PASSWORD>"
        End If
        MaskedTextBox1.Text = PW
    End Sub

    Private Sub CheckBoxVER_Click(sender As System.Object, e As System.EventArgs) Handles CheckBoxVER.Click


    End Sub

    ''' <summary>
    ''' Sets the sa password to the text in MaskedTextBox1 and enables sa, over Windows integrated
    ''' security. The password goes through a SqlParameter. PW is not updated from the box, so the
    ''' sa connection strings elsewhere keep using PW.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            '设置号密码
            Dim connectionString As String = "Server =.\SQLEXPRESS;Database = ; Integrated Security = SSPI;"
            Dim connection As SqlConnection = New SqlConnection(connectionString)
            connection.Open()
            Dim command As SqlCommand = New SqlCommand
            command.Connection = connection
            command.CommandTimeout = 600000
            Dim result As New Object
            result = ""

            command.CommandType = CommandType.Text

            info = "设置sa密码"
            config_log(info)
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            command.CommandText = "sp_password   null, @new_password, 'sa '"
            command.Parameters.AddWithValue("@new_password", MaskedTextBox1.Text)
            result = command.ExecuteScalar()

            info = "启用sa"
            config_log(info)
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            ' Clears the parameter before reusing the command, because ALTER LOGIN declares no
            ' parameters.
            command.Parameters.Clear()
            command.CommandText = "ALTER   LOGIN   sa   ENABLE"
            result = command.ExecuteScalar()
            connection.Close()

            info = "完成"
            config_log(info)
            MsgBox(info)

        Catch ex As Exception
            ' err is set here, but only the ButtonConfig handler reads it.
            err = True
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
            info = "错误  " & ex.Message
            config_log(info)
            info = "--"
            My.Computer.FileSystem.WriteAllText(logFile, Now & "  " & info & CTR1, True)
        End Try
    End Sub


End Class
