' Sets up a local SQL Server Express service and attaches an application database in one button
' click. Button1_Click runs a fixed sequence. It writes registry values for login mode and a TCP
' port, restarts the service through ServiceController1, connects to master, prepares the sa
' login, then attaches a data file chosen by which executable sits next to the program. Each step
' appends a time-stamped line to RichTextBox1 and moves ProgressBar1 from 0 toward 10. Timer1_Tick
' polls the same service by display name and shows its state in LabelSQLStatus.
Imports System.Data.SqlClient


Public Class FormCreatDB
    Dim CRLF As String = vbNewLine
    Dim ServerName As String
    Dim DB_name As String
    Dim user_name As String
    Dim password As String
    ''' <summary>
    ''' Folder of the running executable; the executable checks and the data file paths used during
    ''' the attach step are built from it.
    ''' </summary>
    Dim AppPath As String = Application.StartupPath
    ''' <summary>
    ''' Display name that ServiceController1 is bound to, in both the click handler and the timer,
    ''' so both always watch the same service.
    ''' </summary>
    Dim sqlname As String = "SQL Server (SQLEXPRESS)"
    Private Sub FormCreatDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs the whole setup on the UI thread, so the scattered DoEvents calls are what keep the log
    ''' and progress bar repainting during the waits. Later steps run even when earlier ones fail,
    ''' and the log and message boxes report each outcome.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ProgressBar1.Maximum = 10
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        ' TextBoxSQL supplies the instance part of the key path; for example, typing 10.SQLEXPRESS
        ' gives MSSQL.10.SQLEXPRESS\MSSQLServer. LoginMode 2 is SQL Server's mixed authentication
        ' mode, which the sa steps below rely on. Writing under HKEY_LOCAL_MACHINE needs
        ' administrator rights, or SetValue throws and nothing below runs.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft SQL Server\MSSQL." & TextBoxSQL.Text & "\MSSQLServer", "LoginMode", "2", Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft SQL Server\MSSQL." & TextBoxSQL.Text & "\MSSQLServer\SuperSocketNetLib\Tcp", "Enabled", "1", Microsoft.Win32.RegistryValueKind.DWord)
        ' No value kind is given, so the port text is stored as a string exactly as typed. These
        ' settings only take effect after the service restarts, which is why the stop and start
        ' sequence follows.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft SQL Server\MSSQL." & TextBoxSQL.Text & "\MSSQLServer\SuperSocketNetLib\Tcp\IPAll", "TcpPort", TextBoxPort.Text)
        RichTextBox1.Text = Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　成功 启用TCP/IP协议，设置端口"
        ProgressBar1.Value = 1

        Dim cn As New SqlConnection
        Application.DoEvents()

        ServiceController1.MachineName = System.Environment.MachineName
        ServiceController1.DisplayName = sqlname
        ' Stop is tried only when the service reports that it can be stopped; a service that is
        ' already stopped goes straight to the start step with the bar at 4.
        If ServiceController1.CanStop = True Then
            Try
                Application.DoEvents()
                ProgressBar1.Value = 2
                ServiceController1.Stop()
                Application.DoEvents()
                ' A fixed one-second pause before the status loop; the loop then spins until the
                ' status leaves StopPending.
                Threading.Thread.Sleep(1000)
                Application.DoEvents()
                ProgressBar1.Value = 3
                While ServiceController1.Status = ServiceProcess.ServiceControllerStatus.StopPending
                    Application.DoEvents()
                End While
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  成功停止SQL服务"
                Application.DoEvents()
            Catch ex As Exception
                MessageBox.Show("服务: " & sqlname & " 未能停止！")
            End Try
        End If
        Application.DoEvents()

        ProgressBar1.Value = 4
        ' If Start throws, for example because the service cannot be started, the Catch below
        ' makes one more attempt with a longer wait.
        Try
            ServiceController1.Start()

            ' Waits a fixed 10 seconds before the first status check; the loop then covers any
            ' remaining StartPending time.
            Threading.Thread.Sleep(10000)
            While ServiceController1.Status = ServiceProcess.ServiceControllerStatus.StartPending
                Application.DoEvents()
            End While


            If ServiceController1.Status = ServiceProcess.ServiceControllerStatus.Running Then

                Application.DoEvents()
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  成功启动SQL服务"
            Else
                ' A service not yet running after the first wait gets a second 10-second wait and
                ' one more check, so a slow start has about 20 seconds in total.
                Application.DoEvents()

                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  无法启动SQL服务"
                Threading.Thread.Sleep(10000)
                While ServiceController1.Status = ServiceProcess.ServiceControllerStatus.StartPending
                    Application.DoEvents()
                End While

                If ServiceController1.Status = ServiceProcess.ServiceControllerStatus.Running Then

                    Application.DoEvents()
                    RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  成功启动SQL服务"
                Else
                    Application.DoEvents()
                    MessageBox.Show(ServiceController1.ServiceName & " 无法启动SQL服务")
                    RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  无法启动SQL服务"
                End If
                ProgressBar1.Value = 5
            End If
            ProgressBar1.Value = 5

        Catch

            ' Records whether the retry reached Running; the check after the inner Try uses it to
            ' report a failed retry.
            Dim retryStarted As Boolean = False
            Try
                ServiceController1.Start()

                ' The retry waits 15 seconds, longer than the first attempt's wait.
                Threading.Thread.Sleep(15000)
                While ServiceController1.Status = ServiceProcess.ServiceControllerStatus.StartPending
                    Application.DoEvents()
                End While

                If ServiceController1.Status = ServiceProcess.ServiceControllerStatus.Running Then
                    retryStarted = True

                    Application.DoEvents()
                    RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  成功启动SQL服务"
                Else
                    Application.DoEvents()
                    MessageBox.Show(ServiceController1.ServiceName & " 无法启动SQL服务")
                    RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  无法启动SQL服务"
                End If
                ProgressBar1.Value = 5
            Catch
                Application.DoEvents()
                MessageBox.Show("服务: " & sqlname & " 未能启动！")
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  无法启动SQL服务"

            End Try


            If Not retryStarted Then
                Application.DoEvents()
                MessageBox.Show("服务: " & sqlname & " 未能启动！")
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "  无法启动SQL服务"
            End If

        End Try


        Try
            ' Connects to master with the Windows account running the program, since sa cannot be
            ' relied on until the next steps set its password and enable it.
            cn.ConnectionString = "Data Source=.;Initial Catalog=master;Integrated Security=True"
            Application.DoEvents()

            cn.Open()
            Application.DoEvents()



            RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　成功连接"
            ProgressBar1.Value = 6

            Try
                Dim com As New SqlCommand
                Dim i_str As String = ""
                Dim err_str As String = ""

                com.Connection = cn
                ' CommandTimeout is in seconds and applies to every statement run through com,
                ' including the attach.
                com.CommandTimeout = 600000

                Application.DoEvents()

                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　设置sa密码"

                ' Each statement has its own Try, so one failure does not stop the rest. Messages
                ' collect in err_str and are shown together at the end, while i_str records
                ' success.
                Try
                    com.CommandText = "EXEC sp_password null,'<SA_PASSWORD>','sa'"
                    com.ExecuteNonQuery()
                    i_str = "EXEC sp_password null,'<SA_PASSWORD>','sa' ok" & CRLF
                Catch ex As Exception
                    err_str = err_str & ex.Message & CRLF
                End Try
                Application.DoEvents()

                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　设置sa密码成功"

                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　启用sa"

                Try
                    ' Enabling sa together with mixed login mode lets clients log in with SQL
                    ' authentication afterwards.
                    com.CommandText = "ALTER LOGIN sa ENABLE"
                    com.ExecuteNonQuery()
                    i_str = i_str & CRLF & "ALTER LOGIN sa ENABLE ok" & CRLF
                Catch ex As Exception
                    err_str = err_str & ex.Message & CRLF
                End Try
                Application.DoEvents()
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　启用sa成功"

                ProgressBar1.Value = 7

                Application.DoEvents()
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　附加数据库"

                ' This is the default target. It changes only if one of the executables below is
                ' found. The executables are looked up in AppPath. When Monoply.exe exists, only
                ' the setting changes and this path stays.
                Dim filepath As String = "D:\中讯商业管理\中讯餐饮管理\data\res_data.mdf"
                Dim dbname As String = "res_data"
                ' The executables are checked in this order and the first match wins, so when two
                ' are present the earlier branch decides the file and name.
                If My.Computer.FileSystem.FileExists(AppPath & "\Monoply.exe") Then
                    My.Settings.Mode = "Tienda2007 中讯商业管理软件"
                ElseIf My.Computer.FileSystem.FileExists(AppPath & "\tienda_Sql.exe") Then
                    filepath = AppPath & "\data\jalvitia.mdf"
                    Try
                        ' Removes the old log file so the single-file attach can create a fresh
                        ' one. Any failure, such as a missing file, is ignored.
                        My.Computer.FileSystem.DeleteFile(AppPath & "\data\jalvitia_log.ldf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                    Catch ex As Exception

                    End Try
                    dbname = "jalvitia"
                ElseIf My.Computer.FileSystem.FileExists(AppPath & "\RestauranteSQL.exe") Then
                    filepath = AppPath & "\data\res_data.mdf"
                    Try
                        My.Computer.FileSystem.DeleteFile(AppPath & "\data\res_data_log.ldf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                    Catch ex As Exception
                    End Try
                    dbname = "res_data"
                End If

                Try
                    ' Name and path are bound as parameters, so spaces or quotes in the folder
                    ' path reach the procedure as they are.
                    com.CommandText = "EXEC sp_attach_single_file_db @dbname = @dbname, @physname = @physname"
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@dbname", dbname)
                    com.Parameters.AddWithValue("@physname", filepath)
                    Application.DoEvents()
                    com.ExecuteNonQuery()
                    ' Overwrites i_str instead of appending to it; only its length is used later,
                    ' to decide whether the completion message appears.
                    i_str = "sp_attach_single_file_db ok" & CRLF
                    ProgressBar1.Value = 8
                Catch ex As Exception
                    ' The retry reuses the same command and file path and changes only the
                    ' database name.
                    Try
                        com.CommandText = "EXEC sp_attach_single_file_db @dbname = @dbname, @physname = @physname"
                        com.Parameters.Clear()
                        ' Any failure of the first attach is treated as a name clash, and the user
                        ' is asked for another name. The typed name is used as it is.
                        com.Parameters.AddWithValue("@dbname", InputBox(dbname & " 数据库名称已经存在", "请输入其他的数据库名称"))
                        com.Parameters.AddWithValue("@physname", filepath)
                        com.ExecuteNonQuery()
                        i_str = "sp_attach_single_file_db ok" & CRLF & com.CommandText & CRLF
                    Catch ex2 As Exception
                        err_str = err_str & ex2.Message & CRLF
                    End Try
                End Try

                Application.DoEvents()
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　附加数据库成功"
                ProgressBar1.Value = 9
                ' The bar reaches 10 and is hidden once the connection is closed, whether or not
                ' the earlier statements succeeded.
                cn.Close()
                ProgressBar1.Value = 10
                ProgressBar1.Visible = False
                RichTextBox1.Text = RichTextBox1.Text + CRLF & Hour(Now) & ":" & Now.Minute & ":" & Now.Second & "　关闭连接"
                ' The completion box appears when at least one statement succeeded, and the error
                ' box follows it when any failed, so a partial run shows both.
                If (i_str.Length > 0) Then MsgBox("DONE.完成。")

                If (err_str.Length > 0) Then
                    MsgBox("出现错误: " & CRLF & CRLF & err_str)
                End If
            Catch ex As Exception
                ProgressBar1.Visible = False
                MessageBox.Show(ex.Message)
            End Try

        Catch ex As Exception
            ProgressBar1.Visible = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens the form's default instance without blocking, so this form stays usable.
        FormSqlServerConfig.Show()
    End Sub

    ''' <summary>
    ''' Polls the service on each timer tick to keep the status label current.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ServiceController1.MachineName = System.Environment.MachineName
            ServiceController1.DisplayName = sqlname
            ' Refresh is needed because the controller caches Status, and without it the label
            ' would keep showing a stale state.
            ServiceController1.Refresh()


            Select Case ServiceController1.Status
                Case ServiceProcess.ServiceControllerStatus.Paused
                    LabelSQLStatus.Text = "暂停"
                Case ServiceProcess.ServiceControllerStatus.ContinuePending
                    LabelSQLStatus.Text = "即将继续"
                Case ServiceProcess.ServiceControllerStatus.PausePending
                    LabelSQLStatus.Text = "即将暂停"
                Case ServiceProcess.ServiceControllerStatus.Running
                    LabelSQLStatus.Text = "运行"
                Case ServiceProcess.ServiceControllerStatus.StartPending
                    LabelSQLStatus.Text = "正在启动"
                Case ServiceProcess.ServiceControllerStatus.Stopped
                    LabelSQLStatus.Text = "未运行"
                Case ServiceProcess.ServiceControllerStatus.StopPending
                    LabelSQLStatus.Text = "正在停止"
            End Select
        Catch ex As Exception
            ' Any failure while binding or reading the service, such as no service with this
            ' display name, shows a generic error text instead of a state.
            LabelSQLStatus.Text = "获取信息错误"
        End Try
    End Sub

End Class
