' Implements a Windows form for connecting to a SQL Server database, browsing its databases and
' tables, and showing query results in a grid. The server can be reached in three ways: by a
' server name with a SQL login, by attaching a local .mdf file through a SQLEXPRESS user instance,
' or by resolving a remote host through an HTTP lookup. The connection fields ServerName, DB_name,
' user_name and password are shared state: handlers copy them from the text boxes, and
' SqlLoginBuilder reads them, so they must be refreshed before any connection string is built. A
' successful save writes these values and the built connection string back to My.Settings, which
' FormDbviewer_Load reads again on the next open.
Imports System.IO
Imports System.Data.SqlClient
Imports System.ServiceProcess

Public Class FormDbviewer
    ''' <summary>
    ''' Shared connection values. They are copied from the form controls in the Load handler, in
    ''' connectSQlserver, dbname, tablename and sql_tb, and SqlLoginBuilder reads user_name and
    ''' password from here rather than from its parameters.
    ''' </summary>
    Dim ServerName As String
    Dim DB_name As String
    Dim user_name As String
    Dim password As String
    ''' <summary>
    ''' Subfolder of the user's temp directory that holds the downloaded address files ip2.txt and
    ''' testddns.txt; each is deleted before download and after use.
    ''' </summary>
    Public AppTempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\RennonoPOS"
    Public AppPath As String = Application.StartupPath
    ''' <summary>
    ''' Only SQL_quirySaveImg uses this connection, and it replaces the object from
    ''' My.Settings.ConnectionString before every use.
    ''' </summary>
    Public ConPublic As New SqlConnection(My.Settings.ConnectionString)
    ''' <summary>
    ''' Fills the connection fields from a preset. Entries 0 and 1 point at the local default
    ''' instance ("."); entry 2 prompts for the server, port, database and sa password; entry 3
    ''' prompts for a server, adds the SQLEXPRESS instance name and uses a fixed database. Every
    ''' branch selects SQL login mode with the user sa.
    ''' </summary>
    Private Sub ComboBoxDefaultConnecting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDefaultConnecting.SelectedIndexChanged
        Select Case ComboBoxDefaultConnecting.SelectedIndex
            Case 0
                ComboBoxServerName.Text = "."
                ComboBoxDBname.Text = "caldarix"
                RadioButtonSQL2k.Checked = True
                RadioButtonSQLExpress.Checked = False
                MaskedTextBoxUserName.Text = "sa"
                MaskedTextBoxPassword.Text = ""
            Case 1
                ComboBoxServerName.Text = "."
                ComboBoxDBname.Text = "byposk6"
                RadioButtonSQL2k.Checked = True
                RadioButtonSQLExpress.Checked = False
                MaskedTextBoxUserName.Text = "sa"
                MaskedTextBoxPassword.Text = ""
            Case 2
                ' InputBox returns an empty string when the user presses Cancel, so cancelling
                ' this first prompt also leads to the warning and leaves the fields unchanged.
                Dim str1 As String = InputBox("请输入服务器IP或者名称", "Server IP", ".")
                If str1.Length = 0 Then
                    MsgBox("输入不正确", MsgBoxStyle.Exclamation, Me.Text)
                Else
                    Dim str2 As String = InputBox("请输入SQL服务器Port", "Port", "1433")
                    ' The port is left out when it is 1433 and appended after a comma otherwise:
                    ' server "srv" with port "1500" gives "srv,1500", while port "1433" gives just
                    ' "srv".
                    If str2 = "1433" Then
                        ComboBoxServerName.Text = str1
                    Else
                        ComboBoxServerName.Text = str1 + "," + str2
                    End If
                    ComboBoxDBname.Text = InputBox("数据库名称", "数据库名称")
                    RadioButtonSQL2k.Checked = True
                    RadioButtonSQLExpress.Checked = False
                    MaskedTextBoxUserName.Text = "sa"
                    MaskedTextBoxPassword.Text = InputBox("请输入sa密码", "sa密码")
                End If
            Case 3
                Dim str1 As String = InputBox("请输入服务器IP或者名称", "Server IP", ".")
                If str1.Length = 0 Then
                    MsgBox("输入不正确", MsgBoxStyle.Exclamation, Me.Text)
                Else
                    Dim str2 As String = InputBox("请输入SQL服务器Port", "Port", "1433")

                    ' Unlike entry 2, the port is always appended here, even when it is 1433:
                    ' "srv" with "1433" gives "srv\sqlexpress,1433".
                    ComboBoxServerName.Text = str1 + "\sqlexpress," + str2
                    ComboBoxDBname.Text = "JALVITIA"
                    RadioButtonSQL2k.Checked = True
                    RadioButtonSQLExpress.Checked = False
                    MaskedTextBoxUserName.Text = "sa"
                    MaskedTextBoxPassword.Text = InputBox("请输入sa密码", "sa密码")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' SQL login mode needs a user name and password, so both boxes are enabled.
    ''' </summary>
    Private Sub RadioButtonSQL2k_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSQL2k.CheckedChanged
        If RadioButtonSQL2k.Checked Then
            MaskedTextBoxUserName.Enabled = True
            MaskedTextBoxPassword.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The SQLEXPRESS file mode connects with integrated security, so the login boxes are disabled;
    ''' their text is kept and still saved.
    ''' </summary>
    Private Sub RadioButtonSQLExpress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSQLExpress.CheckedChanged
        If RadioButtonSQLExpress.Checked Then
            MaskedTextBoxUserName.Enabled = False
            MaskedTextBoxPassword.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the last saved connection into the controls. A SqlServer_Tpye value of 0 selects
    ''' login mode and 1 selects file mode; any other value leaves the radio buttons as the designer
    ''' set them.
    ''' </summary>
    Private Sub FormDbviewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case My.Settings.SqlServer_Tpye
            Case 0
                RadioButtonSQL2k.Checked = True
            Case 1
                RadioButtonSQLExpress.Checked = True
        End Select

        ComboBoxServerName.Text = My.Settings.SQLServerName
        ComboBoxDBname.Text = My.Settings.SQLDB_name
        MaskedTextBoxUserName.Text = My.Settings.SQLuser_name
        MaskedTextBoxPassword.Text = My.Settings.SQLpassword
        ' Copying the values into the fields here means SqlLoginBuilder has credentials even if no
        ' connection handler has run yet.
        ServerName = ComboBoxServerName.Text
        DB_name = ComboBoxDBname.Text
        user_name = MaskedTextBoxUserName.Text
        password = MaskedTextBoxPassword.Text
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        connectSQlserver(False)
    End Sub

    ''' <summary>
    ''' Save runs the same test as a plain connection test, but also writes the settings after the
    ''' connection succeeds.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        connectSQlserver(True)
    End Sub
    ''' <summary>
    ''' Builds a connection string from the form, opens and closes it to prove it works, and on
    ''' success fills the table lists through tablename. When save_constr is True, the connection
    ''' string and the raw field values are stored in My.Settings. It has three sources for the
    ''' string: the remote lookup when CheckBoxSQLDDNS is checked, SqlLoginBuilder in login mode, or
    ''' an attached .mdf file in file mode.
    ''' </summary>
    Private Sub connectSQlserver(ByVal save_constr As Boolean)
        ' This text stays on the label if the service lookup below throws; otherwise the service
        ' status overwrites it.
        ToolStripStatusLabelNetwork.Text = "TESTING"
        Me.Cursor = Cursors.WaitCursor
        ' The fields are refreshed before any builder call, because SqlLoginBuilder reads
        ' user_name and password from them.
        ServerName = ComboBoxServerName.Text
        DB_name = ComboBoxDBname.Text
        user_name = MaskedTextBoxUserName.Text
        password = MaskedTextBoxPassword.Text
        Dim Conn As New SqlClient.SqlConnection
        ' Remote mode works in three steps: ping the lookup host, download the address for the
        ' name in TextBoxRemoteCon1, then connect to the SQLEXPRESS instance on that address.
        If CheckBoxSQLDDNS.Checked Then
            Dim Connect_Pc As Boolean = False
            Try
                ' Ping can throw when the host cannot be resolved; the exception is swallowed and
                ' Connect_Pc stays False, so both failure kinds lead to the same message.
                Connect_Pc = My.Computer.Network.Ping("ddns.example")
            Catch ex As Exception

            End Try
            If Connect_Pc = False Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("DDNS servidor no puede conectarse, por favor intentarlo más tarde!", MsgBoxStyle.Information, "DDNS servidor no puede conectarse")
                Else
                    MsgBox("DDNS服务器无法连接，请稍候再试。", MsgBoxStyle.Information, "DDNS网络故障")
                End If

                Me.Cursor = Cursors.Arrow
                Exit Sub
            End If


            ' The old file is deleted first, so a stale address from an earlier run cannot be read
            ' if the download fails partway.
            Dim loadip As String = AppTempPath + "\ip2.txt"
            Try
                If (My.Computer.FileSystem.FileExists(loadip)) Then
                    My.Computer.FileSystem.DeleteFile(loadip, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                End If
            Catch ex As Exception
            End Try
            ' The port defaults to 1433, is replaced by My.Settings.RemotePort when that is
            ' positive, and finally by any text after a comma in the name. For "shop1,1500" the
            ' query uses the user "shop1" and the port "1500".
            Dim txturi As String = "http://dvr.ddns.example/sql/?user=" + TextBoxRemoteCon1.Text
            Dim client_port As String = "1433"
            If My.Settings.RemotePort > 0 Then
                client_port = My.Settings.RemotePort
            End If
            ' IndexOf must be greater than 0, so a name that starts with a comma keeps the whole
            ' text as the user and does not take a port from it.
            If TextBoxRemoteCon1.Text.IndexOf(",") > 0 Then
                client_port = TextBoxRemoteCon1.Text.Substring(TextBoxRemoteCon1.Text.IndexOf(",") + 1, TextBoxRemoteCon1.Text.Length - TextBoxRemoteCon1.Text.IndexOf(",") - 1)
                txturi = "http://dvr.ddns.example/sql/?user=" + TextBoxRemoteCon1.Text.Substring(0, TextBoxRemoteCon1.Text.IndexOf(","))
            End If
            Dim ip As String = ""
            Try
                ' A download or read failure is appended to TextBoxMsg and ends the test early,
                ' with the cursor restored.
                My.Computer.Network.DownloadFile(txturi, loadip)
                ip = My.Computer.FileSystem.ReadAllText(loadip)
            Catch ex As Exception
                TextBoxMsg.Text &= vbNewLine & vbNewLine & ex.Message
                Me.Cursor = Cursors.Arrow
                Exit Sub
            End Try
            ' A reply of the form host:port keeps only the part before the first colon, because
            ' the port comes from client_port instead.
            If ip.IndexOf(":") > 0 Then
                ip = ip.Substring(0, ip.IndexOf(":"))
            End If
            ' The resulting data source has the form address\sqlexpress,port and uses the login
            ' from the text boxes; the database comes from ComboBoxDBname.
            Conn.ConnectionString = SqlLoginBuilder(ip + "\sqlexpress," + client_port, DB_name).ConnectionString
            Try
                If (My.Computer.FileSystem.FileExists(loadip)) Then
                    My.Computer.FileSystem.DeleteFile(loadip, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                End If
            Catch ex As Exception
            End Try
        Else

            ' If neither radio button is checked, Conn keeps an empty connection string.
            If RadioButtonSQL2k.Checked Then
                Conn.ConnectionString = SqlLoginBuilder(ServerName, DB_name).ConnectionString

            ElseIf RadioButtonSQLExpress.Checked Then
                ' File mode attaches the file named in ComboBoxDBname to a user instance of the
                ' local SQLEXPRESS service, using Windows authentication instead of the sa login.
                Dim expressBuilder As New SqlConnectionStringBuilder()
                expressBuilder.DataSource = ServerName + "\SQLEXPRESS"
                expressBuilder.AttachDBFilename = DB_name
                expressBuilder.IntegratedSecurity = True
                expressBuilder.UserInstance = True
                expressBuilder.ContextConnection = False
                Conn.ConnectionString = expressBuilder.ConnectionString
            End If
        End If

        ' Shows the state of the local SQLEXPRESS service in the status label, in Spanish when the
        ' Language setting is "es-ES" and in Chinese otherwise. This runs in every mode, even when
        ' the connection goes to another machine, and any failure, such as a missing service, is
        ' ignored.
        Try
            Dim ServiceName As String = "SQL Server (SQLEXPRESS)"
            ServiceController1.MachineName = Environment.MachineName
            ServiceController1.DisplayName = ServiceName
            ServiceController1.Refresh()
            Select Case ServiceController1.Status
                Case ServiceControllerStatus.Stopped
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Stopped"
                    Else
                        ToolStripStatusLabelNetwork.Text = "未运行"
                    End If
                Case ServiceControllerStatus.ContinuePending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "ContinuePending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "即将继续"
                    End If
                Case ServiceControllerStatus.PausePending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "PausePending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "即将暂停"
                    End If
                Case ServiceControllerStatus.Paused
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Paused"
                    Else
                        ToolStripStatusLabelNetwork.Text = "暂停"
                    End If
                Case ServiceControllerStatus.StartPending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "StartPending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "正在启动"
                    End If
                Case ServiceControllerStatus.StopPending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "StopPending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "正在停止"
                    End If
                Case ServiceControllerStatus.Running
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Running"
                    Else
                        ToolStripStatusLabelNetwork.Text = "运行"
                    End If
            End Select
        Catch ex As Exception

        End Try
        ' Only a SqlException is caught here; any other exception from Open or from the calls
        ' after it leaves this method.
        Try
            Conn.Open()


            ' Closing at once makes this a pure reachability test; tablename opens its own
            ' connection afterwards.
            Conn.Close()
            If My.Settings.Language = "es-ES" Then
                TextBoxMsg.Text = Now & "　conectado correctamente"
            Else
                TextBoxMsg.Text = Now & "　成功连接"
            End If
            ' The settings are written only after Open has succeeded, so a failed test never
            ' overwrites a working saved connection.
            If save_constr Then
                My.Settings.ConnectionString = Conn.ConnectionString
                If RadioButtonSQL2k.Checked Then
                    My.Settings.SqlServer_Tpye = 0
                Else
                    My.Settings.SqlServer_Tpye = 1
                End If
                My.Settings.SQLServerName = ServerName
                My.Settings.SQLDB_name = DB_name
                My.Settings.SQLuser_name = user_name
                My.Settings.SQLpassword = password
                My.Settings.Save()
            End If
            ' Conn.DataSource is passed as the server; in file mode that is "server\SQLEXPRESS",
            ' but tablename then uses the saved connection string instead.
            tablename(Conn.DataSource, False)
        Catch myerror As SqlException

            TextBoxMsg.Text &= Now & vbNewLine & vbNewLine & "   " & myerror.Message
            ' A single specific error code shows a message box and exits at once; every other
            ' SqlException only adds its message to TextBoxMsg.
            If myerror.ErrorCode = -2146232060 Then
                MsgBox("数据库出现严重错误")
                Me.Cursor = Cursors.Arrow
                Exit Sub
            End If

        End Try
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Refills the database list each time it opens: from the server in login or remote mode, or
    ''' from the .mdf files under the program's Data folder in file mode.
    ''' </summary>
    Private Sub ComboBoxDBname_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDBname.DropDown
        Me.Cursor = Cursors.WaitCursor
        LabelLoadDBname.Visible = True
        ' DoEvents lets the form paint the loading label and the wait cursor before the blocking
        ' network or file calls below.
        Application.DoEvents()
        Try
            ComboBoxDBname.Items.Clear()
            If CheckBoxSQLDDNS.Checked Then
                Dim ip As String = ddns2Con(TextBoxRemoteCon1.Text)
                ' ddns2Con signals failure with the string "False", so this comparison is how a
                ' failed lookup is detected.
                If ip <> "False" Then
                    dbname(ip)
                Else
                    ComboBoxDBname.Items.Add("jalvitia")
                    If My.Settings.Language = "es-ES" Then
                        ComboBoxDBname.Items.Add("conseguir información error")
                    Else
                        ComboBoxDBname.Items.Add("DDNS获取信息错误")
                    End If
                End If
            Else


                If RadioButtonSQL2k.Checked Then
                    dbname(ComboBoxServerName.Text)
                Else
                    ' The |DataDirectory| entry is always listed first; DropDownWidth is widened
                    ' to 400 so the full paths fit, and dbname narrows it again to 264.
                    ComboBoxDBname.Items.Add("|DataDirectory|\data\jalvitia.mdf")
                    ComboBoxDBname.DropDownWidth = 400
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles _
                ( _
                     Application.StartupPath + "\Data\", _
                     FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")
                        Dim FoundDBname As String = foundFile
                        ' Removing the folder prefix leaves just the file name, which is compared
                        ' case-sensitively against the one excluded file; the full path is what
                        ' gets listed.
                        Dim urlname As String = FoundDBname.Remove(0, Len(Application.StartupPath + "\Data\"))
                        If urlname <> "ds.shop.mdf" Then
                            ComboBoxDBname.Items.Add(FoundDBname)
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            TextBoxMsg.Text &= vbNewLine & vbNewLine & ex.Message
            If My.Settings.Language = "es-ES" Then
                ComboBoxDBname.Items.Add("conseguir información error")
            Else
                ComboBoxDBname.Items.Add("获取信息错误")
            End If
        End Try
        LabelLoadDBname.Visible = False
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Coverter ip 
    ''' </summary>
    ''' <param name="DDNS_Name">ddns名称 如果有端口填写 12345,1433</param>
    ''' <returns>返回IP 出错返回false</returns>
    ''' <remarks></remarks>
    Public Function ddns2Con(ByVal DDNS_Name As String) As String
        ' The outer Try turns any exception into the "False" result, so a failed download or read
        ' never reaches the caller as an exception.
        Try

            Dim Connect_Pc As Boolean = False
            Try
                Connect_Pc = My.Computer.Network.Ping("ddns.example")
            Catch ex As Exception

            End Try
            If Connect_Pc = False Then

                MsgBox("DDNS服务器无法连接，请稍候再试。", MsgBoxStyle.Information, "DDNS网络故障")
                ' Return False is converted to the String "False", which the callers compare
                ' against.
                Return False
            End If


            ' Uses its own temp file name, so it does not touch the ip2.txt file that
            ' connectSQlserver uses.
            Dim loadip As String = AppTempPath + "\testddns.txt"
            Try
                If (My.Computer.FileSystem.FileExists(loadip)) Then
                    My.Computer.FileSystem.DeleteFile(loadip, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                End If
            Catch ex As Exception
            End Try
            Dim txturi As String = "http://dvr.ddns.example/sql/?user=" + DDNS_Name
            Dim client_port As String = "1433"
            If My.Settings.RemotePort > 0 Then
                client_port = My.Settings.RemotePort
            End If
            ' Splits the name the same way connectSQlserver does: "shop1,1500" queries the user
            ' "shop1" and uses the port "1500", overriding RemotePort.
            If DDNS_Name.IndexOf(",") > 0 Then
                client_port = DDNS_Name.Substring(DDNS_Name.IndexOf(",") + 1, DDNS_Name.Length - DDNS_Name.IndexOf(",") - 1)
                txturi = "http://dvr.ddns.example/sql/?user=" + DDNS_Name.Substring(0, DDNS_Name.IndexOf(","))
            End If
            My.Computer.Network.DownloadFile(txturi, loadip)
            Dim ip As String = My.Computer.FileSystem.ReadAllText(loadip)
            If ip.IndexOf(":") > 0 Then
                ip = ip.Substring(0, ip.IndexOf(":"))
            End If
            ' Unlike connectSQlserver, this returns the whole data source
            ' ("address\sqlexpress,port"), ready to pass as the server name to dbname or
            ' tablename.
            Return ip + "\sqlexpress," + client_port
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns a builder with SQL authentication. The login comes from the user_name and password
    ''' fields, not from the parameters, so callers refresh those fields first.
    ''' </summary>
    Private Function SqlLoginBuilder(ByVal dataSource As String, ByVal catalog As String) As SqlConnectionStringBuilder
        Dim builder As New SqlConnectionStringBuilder()
        builder.DataSource = dataSource
        builder.InitialCatalog = catalog
        ' PersistSecurityInfo keeps the password in the ConnectionString after the connection
        ' opens, so reading Conn.ConnectionString back in connectSQlserver still includes it.
        builder.PersistSecurityInfo = True
        builder.UserID = user_name
        builder.Password = password
        Return builder
    End Function
    ''' <summary>
    ''' An empty catalog connects to the login's default database. The four system databases are
    ''' left out of the list. The connection is closed even when an exception occurs.
    ''' </summary>
    Private Sub dbname(ByVal ip As String)
        ' The width is reset here because the file-mode listing widened it to 400.
        ComboBoxDBname.DropDownWidth = 264
        user_name = MaskedTextBoxUserName.Text
        password = MaskedTextBoxPassword.Text

        Dim AddressBuilder As SqlConnectionStringBuilder = SqlLoginBuilder(ip, "")
        ' The timeout comes from the RemoteConnectTimeOut setting; CInt throws if the setting
        ' cannot be converted, before any connection is made.
        AddressBuilder.ConnectTimeout = CInt(My.Settings.RemoteConnectTimeOut)
        Dim ConstringAddress As String = AddressBuilder.ConnectionString
        Dim DatabaseConnection As New SqlConnection(ConstringAddress)

        ' sp_Databases is run as a stored procedure, and its result set is read by the column
        ' names Database_Name and Database_Size.
        Dim DatabaseCommand As New SqlCommand("sp_Databases", DatabaseConnection)
        DatabaseCommand.CommandType = System.Data.CommandType.StoredProcedure
        DatabaseConnection.Open()
        Try
        Dim databaseReder As SqlDataReader = DatabaseCommand.ExecuteReader()
        If databaseReder.HasRows Then
            While databaseReder.Read
                Trace.WriteLine(String.Format("Name {0} Size {1}", databaseReder.Item("Database_Name"), databaseReder.Item("Database_Size")))
                ' The check uses And, not AndAlso, so all four comparisons are evaluated for every
                ' row; the name is added only if it differs from all four.
                If databaseReder.Item("Database_Name") <> "master" And databaseReder.Item("Database_Name") <> "model" And databaseReder.Item("Database_Name") <> "msdb" And databaseReder.Item("Database_Name") <> "tempdb" Then
                    ComboBoxDBname.Items.Add(databaseReder.Item("Database_Name"))
                End If

            End While

        End If
        databaseReder.Close()
        Finally
        DatabaseConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists the user tables (XType 'U' in SysObjects) of the selected database, in name order,
    ''' into ComboBoxTableList and ComboBoxTbName. The showdrow parameter is not read.
    ''' </summary>
    Private Sub tablename(ByVal ip As String, Optional ByVal showdrow As Boolean = True)
        ComboBoxDBname.DropDownWidth = 264
        user_name = MaskedTextBoxUserName.Text
        password = MaskedTextBoxPassword.Text

        Dim AddressBuilder As SqlConnectionStringBuilder = SqlLoginBuilder(ip, "")
        AddressBuilder.ConnectTimeout = CInt(My.Settings.RemoteConnectTimeOut)
        Dim ConstringAddress As String = AddressBuilder.ConnectionString
        Dim DatabaseConnection As New SqlConnection(ConstringAddress)
        ' In file mode, the saved connection string replaces the server-based one, so a file must
        ' have been saved once through connectSQlserver for this to reach it.
        If RadioButtonSQLExpress.Checked Then
            DatabaseConnection = New SqlConnection(My.Settings.ConnectionString)
        End If
        Dim DatabaseCommand As SqlCommand
        If RadioButtonSQLExpress.Checked Then
            ' In file mode, the database name is the chosen file's name without ".mdf"; doubling
            ' "]" keeps a name like "a]b" inside the brackets as "[a]]b]".
            DatabaseCommand = New SqlCommand("SELECT Name FROM [" + OpenFileDialog.SafeFileName.Replace(".mdf", "").Replace("]", "]]") + "]..SysObjects Where XType='U' ORDER BY Name ", DatabaseConnection)
        Else
            ' In login mode, the database named in ComboBoxDBname is used as the prefix for
            ' SysObjects, so a connection with an empty catalog can still read that database's
            ' tables.
            DatabaseCommand = New SqlCommand("SELECT Name FROM [" + ComboBoxDBname.Text.Replace("]", "]]") + "]..SysObjects Where XType='U' ORDER BY Name ", DatabaseConnection)
        End If
        DatabaseCommand.CommandType = System.Data.CommandType.Text
        DatabaseConnection.Open()
        Try
        Dim databaseReder As SqlDataReader = DatabaseCommand.ExecuteReader()

        ' ComboBoxTbName is cleared only when tables are found, while ComboBoxTableList is never
        ' cleared here; the dropdown handler clears it before calling.
        If databaseReder.HasRows Then
            ComboBoxTbName.Items.Clear()
            While databaseReder.Read
                Trace.WriteLine(databaseReder.Item("Name"))
                ComboBoxTableList.Items.Add(databaseReder.Item("Name"))
                ComboBoxTbName.Items.Add(databaseReder.Item("Name"))
            End While
        End If
        databaseReder.Close()
        Finally
        DatabaseConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Refills the table list from the server in login or remote mode. In file mode it rebuilds the
    ''' database list of .mdf files instead, as ComboBoxDBname_DropDown does.
    ''' </summary>
    Private Sub ComboBoxTableList_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTableList.DropDown
        Me.Cursor = Cursors.WaitCursor
        Label7.Visible = True
        Application.DoEvents()
        Try
            ' Both lists are cleared before reloading, so opening the dropdown again does not add
            ' duplicates.
            ComboBoxDBname.Items.Clear()
            ComboBoxTableList.Items.Clear()
            If CheckBoxSQLDDNS.Checked Then
                ' A remote lookup failure puts the fallback entries into ComboBoxDBname, not into
                ' the table list being opened.
                Dim ip As String = ddns2Con(TextBoxRemoteCon1.Text)
                If ip <> "False" Then
                    tablename(ip)
                Else
                    ComboBoxDBname.Items.Add("jalvitia")
                    If My.Settings.Language = "es-ES" Then
                        ComboBoxDBname.Items.Add("conseguir información error")
                    Else
                        ComboBoxDBname.Items.Add("DDNS获取信息错误")
                    End If
                End If
            Else


                If RadioButtonSQL2k.Checked Then
                    tablename(ComboBoxServerName.Text)
                Else
                    ComboBoxDBname.Items.Add("|DataDirectory|\data\jalvitia.mdf")
                    ComboBoxDBname.DropDownWidth = 400
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles _
                       ( _
                            Application.StartupPath + "\Data\", _
                            FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")
                        Dim FoundDBname As String = foundFile
                        Dim urlname As String = FoundDBname.Remove(0, Len(Application.StartupPath + "\Data\"))
                        If urlname <> "ds.shop.mdf" Then
                            ComboBoxDBname.Items.Add(FoundDBname)
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            TextBoxMsg.Text &= vbNewLine & vbNewLine & ex.Message
            If My.Settings.Language = "es-ES" Then
                ComboBoxTableList.Items.Add("conseguir información error")
            Else
                ComboBoxTableList.Items.Add("获取信息错误")
            End If
        End Try
        Label7.Visible = False
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Copies the whole grid to the clipboard by selecting all cells and sending Ctrl+C.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Text = "中讯通用数据转换器   复制中，请稍等"
        Me.Cursor = Cursors.WaitCursor
        ' SendKeys delivers the keystroke to the focused control, so the grid must have focus for
        ' the copy to reach it.
        DataGridView1.Focus()
        DataGridView1.SelectAll()
        SendKeys.Send("^c")
        Me.Text = "中讯通用数据转换器"
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Loads every row of the table selected in ComboBoxTbName, with "]" doubled so the bracketed
    ''' name stays intact.
    ''' </summary>
    Private Sub ButtonSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSQL.Click
        sql_tb(ComboBoxDBname.Text, "select * from [" + ComboBoxTbName.Text.Replace("]", "]]") + "]")
    End Sub
    ''' <summary>
    ''' Runs sqlstr against the server in ComboBoxServerName and the database dbname, always with
    ''' SQL login, and binds the result to DataGridView1. Any failure is appended to TextBoxMsg
    ''' after the echoed query text.
    ''' </summary>
    Private Sub sql_tb(ByVal dbname As String, ByVal sqlstr As String)
        Try
            TextBoxMsg.Text = sqlstr
            user_name = MaskedTextBoxUserName.Text
            password = MaskedTextBoxPassword.Text
            Dim AddressBuilder As SqlConnectionStringBuilder = SqlLoginBuilder(ComboBoxServerName.Text, dbname)
            AddressBuilder.ConnectTimeout = CInt(My.Settings.RemoteConnectTimeOut)
            Dim ConstringAddress As String = AddressBuilder.ConnectionString
            Dim Db_conn As New SqlConnection(ConstringAddress)
            Dim conSql As New SqlConnection(ConstringAddress)
            Dim upcmd As New SqlCommand(sqlstr, conSql)
            Dim da As New SqlDataAdapter
            upcmd.CommandType = System.Data.CommandType.Text
            da.SelectCommand = upcmd
            Dim dt As New DataTable
            ' SqlDataAdapter.Fill opens the closed connection itself and closes it again
            ' afterwards, so no explicit Open or Close is needed.
            da.Fill(dt)
            DataGridView1.DataSource = dt
            ' The row count is shown in the title bar, which replaces the fixed title text.
            Me.Text = "记录行数:" & DataGridView1.RowCount
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            TextBoxMsg.Text &= vbNewLine + vbNewLine + ex.Message
        End Try
    End Sub

    Private Sub ComboBoxTableList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTableList.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each menu item below runs a fixed SELECT against a known table layout in the selected
    ''' database; the grid then shows its columns in the order listed.
    ''' </summary>
    Private Sub 百汇商品表1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百汇商品表1ToolStripMenuItem.Click
        sql_tb(ComboBoxDBname.Text, "SELECT sx#,tm,na,jj,lsj FROM sys_item_info")
    End Sub

    Private Sub 百汇商品表2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百汇商品表2ToolStripMenuItem.Click
        sql_tb(ComboBoxDBname.Text, "SELECT sx#,tm,na,jj,lsj FROM t_item_info")
    End Sub

    Private Sub 长城商品表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 长城商品表ToolStripMenuItem.Click
        ' The LEFT OUTER JOIN keeps items that have no stock row; Qty is then NULL for them.
        sql_tb(ComboBoxDBname.Text, "SELECT ptype.UserCode, ptype.BarCode, ptype.FullName, ptype.recPrice, ptype.preprice1, ptype.UnitRate1, ptype.UnitRate2, GoodsStocks.Qty, ptype.preprice2, ptype.discount1, ptype.Comment, ptype.preprice3, ptype.preprice4, ptype.iva, ptype.req FROM ptype LEFT OUTER JOIN GoodsStocks ON ptype.typeId = GoodsStocks.PtypeId")
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub 长城客户表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 长城客户表ToolStripMenuItem.Click
        ' Fax is selected several times under different aliases to fill the extra column slots of
        ' the output layout.
        sql_tb(ComboBoxDBname.Text, "SELECT FullName, Person, TaxNumber, Area, Fax, Fax AS Expr1, PostCode, TelAndAddress, EMail, Fax AS Expr2, Fax AS Expr3, Comment, typeId  FROM btype")
    End Sub

    ''' <summary>
    ''' Runs the text from TextBox1 exactly as typed, against the same server and database as the
    ''' other queries.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSQLStr.Click
        sql_tb(ComboBoxDBname.Text, TextBox1.Text)
    End Sub

    Private Sub ComboBoxTbName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTbName.SelectedIndexChanged
        sql_tb(ComboBoxDBname.Text, "select * from [" + ComboBoxTbName.Text.Replace("]", "]]") + "]")
    End Sub

    ''' <summary>
    ''' Picks a database file for file mode. A file ending in "bak" can first be renamed to ".mdf"
    ''' in the same folder; then the form is switched to SQLEXPRESS mode with the chosen path.
    ''' </summary>
    Private Sub ButtonAtthFileLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAtthFileLocal.Click
        If OpenFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim PictureUrl As String = OpenFileDialog.FileName
            Try

                ' The extension check is case-sensitive and uses the last three characters; a name
                ' shorter than three characters throws, the catch ignores it, and the path is used
                ' unchanged.
                Dim URL_ext As String = PictureUrl.Substring(PictureUrl.Length - 3, 3)
                If URL_ext = "bak" Then

                    If MsgBox("你确定要打开备份文件吗？系统会自动改变备份文件扩展名以便能直接使用.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' This takes the file name from the chosen path, in whichever folder it
                        ' lives. RenameFile takes only the new name, so "...\Bakup\d1.bak"
                        ' becomes "d1.mdf" in the same folder.
                        Dim urlname As String = Path.GetFileName(PictureUrl)
                        Dim newUrlName As String = urlname.Substring(0, urlname.Length - 3) + "mdf"
                        My.Computer.FileSystem.RenameFile(PictureUrl, newUrlName)
                        PictureUrl = Path.Combine(Path.GetDirectoryName(PictureUrl), newUrlName)
                    End If

                End If
            Catch ex As Exception

            End Try
            ' If the rename failed or was declined, PictureUrl is still the original path, so that
            ' path is what ends up in the database box.
            ComboBoxDBname.Text = PictureUrl
            ComboBoxServerName.Text = "."
            ' Setting these radio buttons fires their CheckedChanged handlers, which disable the
            ' login boxes for file mode.
            RadioButtonSQL2k.Checked = False
            RadioButtonSQLExpress.Checked = True
            MaskedTextBoxUserName.Text = "sa"
            MaskedTextBoxPassword.Text = ""
        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub ComboBoxDBname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDBname.SelectedIndexChanged

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' SQL 查询语句
    ''' </summary>
    ''' <param name="UserCode">UserCode</param>
    ''' <param name="Bytes">图片</param>
    ''' <remarks></remarks>
    Public Sub SQL_quirySaveImg(ByVal UserCode As String, ByVal Bytes() As Byte)
        ' An empty UserCode returns silently, before the settings are checked.
        If UserCode.Length = 0 Then
            Exit Sub
        End If

        If My.Settings.ConnectionString.Length = 0 Then
            MsgBox("连接属性未初始化")
            Exit Sub
        End If


        Try


            Application.DoEvents()
            Try


                ' Any open connection is closed and the object is rebuilt from the current
                ' settings, so the update always uses the most recently saved connection string.
                If ConPublic.State = ConnectionState.Open Then
                    ConPublic.Close()
                End If
                If ConPublic.State = ConnectionState.Closed Then
                    ConPublic = New SqlConnection(My.Settings.ConnectionString)
                    ConPublic.Open()

                End If

                Dim cmd As New SqlClient.SqlCommand
                Dim querysqlstr As String = ""
                Dim updatesql As String = ""
                cmd.Connection = ConPublic
                ' CommandTimeout is measured in seconds, so this allows a very long-running
                ' update. The connection stays open after the method returns.
                cmd.CommandTimeout = 600000
                cmd.CommandType = CommandType.Text

                cmd.CommandText = "UPDATE   Products  SET Image =  @bytes  WHERE UserCode = @UserCode "
                ' The image bytes and the code are passed as parameters, so their content is never
                ' parsed as SQL.
                cmd.Parameters.Add("@bytes", SqlDbType.Binary).Value = Bytes
                cmd.Parameters.Add("@UserCode", SqlDbType.NVarChar).Value = UserCode
                ' The UPDATE's result is discarded, so a UserCode that matches no row passes with
                ' no message. A failure is added to TextBoxMsg, as the form's other errors are.
                cmd.ExecuteScalar()
            Catch myerror As Exception
                TextBoxMsg.Text &= vbNewLine & vbNewLine & myerror.Message
            End Try
        Catch myerror As Exception

        End Try


    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    ''' <summary>
    ''' 国华数据
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 国华商品表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 国华商品表ToolStripMenuItem.Click
        ' The repeated [ghsdz] columns under one alias act as placeholder columns, and IVA is
        ' divided by 100 in the query itself.
        sql_tb(ComboBoxDBname.Text, "SELECT [barcode],[barcode],[name],[inprice],[price] ,[ghsdz] as 留空,[ghsdz] as 留空,[stock],[price2],[des],[ghs],[ghsdz] as 留空,[ghsdz] as 留空,[IVA]/100 as IVA   FROM [sysmerch]")
    End Sub
    Private Sub 国华客户表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 国华客户表ToolStripMenuItem.Click
        ' [name] is selected twice, so the same value fills two leading columns of the output.
        sql_tb(ComboBoxDBname.Text, "SELECT [name],[name],[no] ,[address],[tel] FROM [sysclient]")
    End Sub
End Class
