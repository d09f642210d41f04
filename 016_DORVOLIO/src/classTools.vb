''' <summary>
''' Gathers helpers used across the program: Windows version detection, e-mail validation, price
''' rounding to 0.05 steps, a mail sender and public-IP lookup that call a web service through
''' Services.Connector, and wrappers that start or kill processes, run shell commands, zip with a
''' bundled archiver, rename the computer, rewrite regional date formats and download files with
''' toolbar progress. Every member is Shared, and the only shared state is AppPath, AppName,
''' GetOSVerStr and is64Bit. SentMail calls GetOSVer and GetIP, and GetIP goes through
''' GetRegPrivate, so each mail body carries the OS name and either the public IP or "F" when the
''' lookup failed. SevenZip finds its tool under AppPath through Getshortname, and both download
''' helpers report progress through a callback that updates the toolbar controls passed in.
''' </summary>
Public Class ClassTools


    ''' <summary>
    ''' Auto makes the runtime pick the Unicode or ANSI export. The result goes into the
    ''' StringBuilder, whose capacity is passed as cchBuffer, and the Integer returned is a length,
    ''' with 0 meaning failure.
    ''' </summary>
    Public Declare Auto Function GetShortPathName Lib "kernel32.dll" (ByVal lpszLongPath As String, ByVal lpszShortPath As Text.StringBuilder, ByVal cchBuffer As Integer) As Integer

    Public Shared AppPath As String = Application.StartupPath
    ''' <summary>
    ''' Shared fields start in declaration order, so AppPath is already set here. Removing
    ''' "AppPath\" from the module's full path leaves the bare file name, e.g. "C:\App\DORVOLIO.exe"
    ''' becomes "DORVOLIO.exe", but only when the executable sits directly in the startup folder.
    ''' </summary>
    Public Shared AppName As String = Process.GetCurrentProcess.MainModule.FileName.Replace(AppPath & "\", "")

    ''' <summary>
    ''' A shorter label than GetOSVersion. On NT, major 6 yields one combined label for all its
    ''' minors, and majors or minors not listed fall through the inner Select to "Unknown" at the
    ''' end.
    ''' </summary>
    Public Shared Function GetOSText() As String
        Dim osInfo As Version = Environment.OSVersion.Version
        Dim os As String = ""

        Select Case Environment.OSVersion.Platform
            Case PlatformID.Win32S
                Return os + "3.1"
            Case PlatformID.Win32Windows
                Select Case osInfo.Minor
                    Case 0
                        Return os + "95"
                    Case 10
                        Return os + "98"
                    Case 90
                        Return os + "Me"
                End Select
            Case PlatformID.Win32NT
                Select Case osInfo.Major
                    Case 3
                        Return os + "NT 3.51"
                    Case 4
                        Return os + "NT 4.0"
                    Case 5
                        Select Case osInfo.Minor
                            Case 0
                                Return os + "2000"

                            Case 1
                                Return os + "XP"
                            Case 2
                                Return os + "2003"
                        End Select
                    Case 6
                        Return os + "V/Win7/Win10"
                End Select
            Case PlatformID.WinCE
                Return os + "CE " + osInfo.Major.ToString() + "." + osInfo.Minor.ToString()
        End Select
        ' Reached by every platform, major or minor value that no Case above returned for.
        Return os + "Unknown"
    End Function

    ''' <summary>
    ''' Maps Environment.OSVersion to a readable name. Unlisted values give "Unknown", either from a
    ''' Case Else or from the final Return.
    ''' </summary>
    Public Shared Function GetOSVersion() As String
        Select Case Environment.OSVersion.Platform
            Case PlatformID.Win32S
                Return "Win 3.1"
            Case PlatformID.Win32Windows
                Select Case Environment.OSVersion.Version.Minor
                    Case 0
                        Return "Win95"
                    Case 10
                        Return "Win98"
                    Case 90
                        Return "WinME"
                    Case Else
                        Return "Unknown"
                End Select
            Case PlatformID.Win32NT
                Select Case Environment.OSVersion.Version.Major
                    Case 3
                        Return "NT 3.51"
                    Case 4
                        Return "NT 4.0"
                    Case 5
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                Return "Win2000"
                            Case 1
                                Return "WinXP"
                            Case 2
                                Return "Win2003"
                        End Select
                    ' Without a compatibility manifest, Windows 8.1 and later report themselves as
                    ' 6.2, so such systems show as "Win8/Win2012Server" here.
                    Case 6
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                Return "Vista/Win2008Server"
                            Case 1
                                Return "Win7/Win2008Server R2"
                            Case 2
                                Return "Win8/Win2012Server"
                            Case 3
                                Return "Win8.1/Win2012Server R2"
                        End Select
                    Case 10
                        Return "Windows 10"
                    Case Else
                        Return "Unknown"
                End Select
            Case PlatformID.WinCE
                Return "Win CE"
        End Select
        Return "Unknown"
    End Function

    ''' <summary>
    ''' A non-empty GetOSVerStr overrides detection; otherwise the name comes from GetOSVersion on
    ''' each call.
    ''' </summary>
    Public Shared Function GetOSVer() As String
        If GetOSVerStr.Length > 0 Then
            Return GetOSVerStr
        End If
        Dim osname As String = GetOSVersion()
        Return osname
    End Function

    ''' <summary>
    ''' Stays empty until other code assigns it; while empty, GetOSVer falls back to detection.
    ''' </summary>
    Public Shared GetOSVerStr As String = ""
    Public Shared is64Bit As Boolean = False
    ''' <summary>
    ''' Returns True when the request to the mail service raised no exception; the service's reply
    ''' is not read.
    ''' </summary>
    Public Shared Function SentMail(Optional SubjectStr As String = "這是主旨", Optional BodyStr As String = "信件內容", Optional mailRecipeter As String = "owner@mail.example") As Boolean

        BodyStr += "Windows " & GetOSVer() & vbCrLf
        BodyStr += "IP  " & GetIP() & vbCrLf
        ' The body is sent as HTML, so each CRLF, including the two appended above, becomes a <br>
        ' tag.
        BodyStr = BodyStr.Replace(vbCrLf, "<br>")
        BodyStr = BodyStr.Replace(vbCrLf, "<br>")

        Dim SuccStr As Boolean
        Dim MailMessage As New Net.Mail.MailMessage
        Try
            ' Recipient, subject and body are URL-encoded below so that '&', '=' and non-ASCII
            ' text survive in the query string; the sender value is used as written.
            Dim RequestStr As String = "from=TPV2024<info@vendor.example>"
            RequestStr += "&to=" & Net.WebUtility.UrlEncode(mailRecipeter)
            RequestStr += "&subject=" & Net.WebUtility.UrlEncode(SubjectStr)
            RequestStr += "&emailBody=" & Net.WebUtility.UrlEncode(BodyStr)
            ' The mail goes out as a single GET to the service's mail endpoint, with the host name
            ' taken from Services.Connector.主机.
            Services.Connector.DownloadString(String.Format("https://{0}/app/mail/mailwithfiles.php?{1}", Services.Connector.主机("mailservice.example"), RequestStr))
            SuccStr = True
        Catch ex As Exception
            SuccStr = False
        End Try
        Return SuccStr
    End Function
    ''' <summary>
    ''' Returns False on any exception. The checks are: at least one '@' and one '.' anywhere, none
    ''' of the characters in Str, and exactly one '@'. So "a.b@c" passes and "a@b" fails.
    ''' </summary>
    Public Shared Function IsEmail(ByVal S As String) As Boolean
        Dim key As Char
        Dim IsEmailStr As Boolean
        Try
            ' StrConv with vbNarrow turns full-width characters into half-width, so a full-width
            ' '@' typed with an East Asian input method is treated as '@' by the checks below.
            S = StrConv(S, vbNarrow).Trim
            If Not (S.Contains("@")) Then Return False
            If Not (S.Contains(".")) Then Return False
            Dim Str As String = "~/+*\?!$%^&()[]<>,"
            Dim invalidchar As Char() = Str.ToCharArray
            For Each key In invalidchar
                For Each c As Char In S
                    If key = c Then Return False
                Next
            Next
            If S.IndexOf("@") = -1 Then Return False
            ' Searching again from just past the first '@' finds any second '@', which rejects the
            ' address.
            If S.IndexOf("@", S.IndexOf("@") + 1) <> -1 Then Return False
            IsEmailStr = True
        Catch
            IsEmailStr = False
        End Try
        Return IsEmailStr
    End Function
    ''' <summary>
    ''' "F" is the failure marker. It is returned when no network is available, when the response
    ''' body is empty, or on any exception; otherwise the downloaded text is returned as is.
    ''' </summary>
    Public Shared Function GetRegPrivate(ByVal ip As String, Optional ByVal savepath As String = "") As String
        Try
            If My.Computer.Network.IsAvailable = False Then
                Return "F"
            End If
            Dim DownF As String = DORVOLIO.Services.Connector.DownloadString(ip)
            If DownF.Length = 0 Then
                Application.DoEvents()
                Return "F"
            Else
                Return DownF
            End If
        Catch ex As Exception
            Return "F"
        End Try
    End Function
    ''' <summary>
    ''' The lookup URL's response body is returned as the IP, or "F" when GetRegPrivate failed.
    ''' </summary>
    Public Shared Function GetIP() As String
        GetIP = GetRegPrivate("https://vendor.example/ip")
    End Function
    ''' <summary>
    ''' Starts a hidden cmd.exe with redirected streams, types Data and then Exit into it, and
    ''' returns everything cmd wrote to standard output until it closed, not only the command's own
    ''' output. Any exception gives "".
    ''' </summary>
    Public Shared Function CMD_line(ByVal Data As String) As String
        Try
            Dim MyProcess As Process = New Process
            MyProcess.StartInfo.FileName = "cmd.exe"
            MyProcess.StartInfo.UseShellExecute = False
            MyProcess.StartInfo.RedirectStandardInput = True
            MyProcess.StartInfo.RedirectStandardOutput = True
            MyProcess.StartInfo.RedirectStandardError = True
            MyProcess.StartInfo.CreateNoWindow = True
            MyProcess.Start()
            ' Standard error is drained asynchronously with no handler attached, so error text is
            ' discarded rather than returned.
            MyProcess.BeginErrorReadLine()
            Application.DoEvents()
            MyProcess.StandardInput.WriteLine(Data)
            MyProcess.StandardInput.WriteLine("Exit")
            ' ReadToEnd returns only after cmd exits, which the "Exit" written above causes once
            ' Data has run.
            Dim reStr As String = MyProcess.StandardOutput.ReadToEnd()
            MyProcess.Close()
            Return reStr
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Removes the ".exe" suffix because GetProcessesByName takes bare names. Only the second
    ''' process in the returned array is killed, so with three running copies the first and third
    ''' stay. Errors are swallowed.
    ''' </summary>
    Public Shared Sub KillMultiProc(ByVal AppName As String)
        Try
            Dim appName2 = Process.GetProcessesByName(AppName.Replace(".exe", ""))
            Dim appstartCount As Integer
            For Each proc In appName2
                appstartCount = appstartCount + 1
                If appstartCount = 2 Then proc.Kill()
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Queries Win32_ComputerSystem on the local machine through WMI ("." as host) and calls Rename
    ''' on each result. The message shows the current name because the new one takes effect only
    ''' after a restart.
    ''' </summary>
    Public Shared Sub ChgPcname(ByVal pcname As String)
        Dim strComputer As String
        strComputer = "."
        Dim objWMIService As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
        Dim colComputerSystem As Object = objWMIService.ExecQuery _
            ("Select DomainRole from Win32_ComputerSystem")
        Dim objComputerSystem As Object
        For Each objComputerSystem In colComputerSystem
            Call objComputerSystem.Rename(pcname)
            MsgBox("目前计算机名称还是" & objComputerSystem.Name & vbCrLf & "重启后将变更为新名称")
        Next
    End Sub

    ''' <summary>
    ''' Rounds the second decimal place to a 0.05 grid. For example, 12.37 splits into 12, then .3,
    ''' then a remainder of .07; that remainder is at least .03, so .05 is added, giving 12.35.
    ''' 12.38 gives 12.4 and 12.32 gives 12.3. The three level parameters play no part; the
    ''' thresholds .08 and .03 are written inline.
    ''' </summary>
    Public Shared Function Calc_pricein(i64RoundingValue As Decimal, Optional ByVal hlevel As Decimal = 0.08, Optional ByVal mlevel As Decimal = 0.03, Optional ByVal llevel As Decimal = 0.02) As Decimal
        If i64RoundingValue = 0 Then Return 0
        Dim i64FixedPart As Decimal = Math.Floor(i64RoundingValue)
        Dim i64DecimalValue As Decimal = i64RoundingValue - i64FixedPart
        Dim iTenth As Decimal = Math.Floor(i64DecimalValue * 10) / 10
        Dim iSecondsDecimalMini As Decimal
        Dim iSecondsDecimalA As Decimal = i64DecimalValue - iTenth
        ' The remainder is formatted to two places and parsed back with the current culture before
        ' the comparison, so any digits beyond the hundredths are rounded before the threshold
        ' test.
        If CDbl(FormatNumber(iSecondsDecimalA, 2, TriState.False, TriState.False, TriState.False)) >= 0.08 Then
            iSecondsDecimalMini = 0.1
        ElseIf CDbl(FormatNumber(iSecondsDecimalA, 2, TriState.False, TriState.False, TriState.False)) >= 0.03 Then
            iSecondsDecimalMini = 0.05
        Else
            iSecondsDecimalMini = 0
        End If
        ' Math.Floor moves negatives down, so -1.23 becomes -2 + .7 + .05 = -1.25.
        Dim pricein As Decimal = i64FixedPart + iTenth + iSecondsDecimalMini
        Return pricein
    End Function
    ''' <summary>
    ''' The same rounding as Calc_pricein, returned as a nullable Decimal. Zero returns 0, never
    ''' Nothing.
    ''' </summary>
    Public Shared Function Calc_priceinDec(i64RoundingValue As Decimal, Optional ByVal hlevel As Decimal = 0.08, Optional ByVal mlevel As Decimal = 0.03, Optional ByVal llevel As Decimal = 0.02) As Decimal?
        If i64RoundingValue = 0 Then Return 0
        Dim i64FixedPart As Decimal = Math.Floor(i64RoundingValue)
        Dim i64DecimalValue As Decimal = i64RoundingValue - i64FixedPart
        Dim iTenth As Decimal = Math.Floor(i64DecimalValue * 10) / 10
        Dim iSecondsDecimalMini As Decimal
        Dim iSecondsDecimalA As Decimal = i64DecimalValue - iTenth
        If CDbl(FormatNumber(iSecondsDecimalA, 2, TriState.False, TriState.False, TriState.False)) >= 0.08 Then
            iSecondsDecimalMini = 0.1
        ElseIf CDbl(FormatNumber(iSecondsDecimalA, 2, TriState.False, TriState.False, TriState.False)) >= 0.03 Then
            iSecondsDecimalMini = 0.05
        Else
            iSecondsDecimalMini = 0
        End If
        Dim pricein As Decimal = i64FixedPart + iTenth + iSecondsDecimalMini
        Return pricein
    End Function
    ''' <summary>
    ''' The same 0.05 rounding, but the raw Decimal remainder is compared with no two-place
    ''' formatting first. That makes .075 count as below .08 here, so the result is 12.35 for
    ''' 12.375.
    ''' </summary>
    Public Shared Function Calc_aus(i64RoundingValue As Decimal) As Decimal
        If i64RoundingValue = 0 Then Return 0
        Dim i64FixedPart As Decimal = Math.Floor(i64RoundingValue)
        Dim i64DecimalValue As Decimal = i64RoundingValue - i64FixedPart
        Dim iTenth As Decimal = Math.Floor(i64DecimalValue * 10) / 10
        Dim iSecondsDecimalMini As Decimal
        Dim iSecondsDecimalA As Decimal = i64DecimalValue - iTenth
        If iSecondsDecimalA >= 0.08D Then
            iSecondsDecimalMini = 0.1
        ElseIf iSecondsDecimalA >= 0.03D Then
            iSecondsDecimalMini = 0.05
        Else
            iSecondsDecimalMini = 0
        End If
        Return i64FixedPart + iTenth + iSecondsDecimalMini
    End Function

    ''' <summary>
    ''' Returns the 8.3 short form of an existing path. If the API call fails, the buffer is left
    ''' empty and "" is returned.
    ''' </summary>
    Public Shared Function Getshortname(ByVal ByVallongname As String) As String
        ' 256 characters is both the buffer size and the cchBuffer limit passed to the API.
        Dim buffer As New Text.StringBuilder(256)
        Try
            GetShortPathName(ByVallongname, buffer, buffer.Capacity)
        Catch ex As TypeLoadException
            ' No kernel32 (Mono): the path itself.
            Return ByVallongname
        End Try
        Return buffer.ToString
    End Function
    ''' <summary>
    ''' Runs the bundled 7za.exe from AppPath\cmd with the "a" (add) command, so an existing archive
    ''' gets the source added to it. Failures are only written to the debug output.
    ''' </summary>
    Shared Sub SevenZip(ByVal ZipFileName As String,
                            ByVal ZipSourcePath As String,
                            Optional ByVal ZipPassWord As String = "")
        Dim FileName As String
        Dim Arguments As String
        Dim MyProcess As New Process
        Try
            FileName = AppPath & "\cmd\7za.exe"
            FileName = Getshortname(FileName)
            ' 7-Zip takes the paths as they are, so their separators are this system's.
            ZipFileName = ZipFileName.Replace("\"c, IO.Path.DirectorySeparatorChar)
            ZipSourcePath = ZipSourcePath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If ZipPassWord <> "" Then
                ' The password goes directly after -p with no quotes, so a password containing a
                ' space would be split into separate arguments.
                Arguments = "a """ & ZipFileName & """ """ & ZipSourcePath & """ -p" & ZipPassWord
            Else
                Arguments = "a """ & ZipFileName & """ """ & ZipSourcePath & """"
            End If
            MyProcess.StartInfo.FileName = FileName
            MyProcess.StartInfo.Arguments = Arguments
            MyProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            MyProcess.Start()
            ' Blocks the calling thread until the archiver exits, so the Dir check below sees the
            ' finished file.
            MyProcess.WaitForExit()
            MyProcess.Close()
            '確認壓縮檔存在!
            If Dir(ZipFileName) <> "" Then
                Debug.Write("Zip Complete.")
            End If
        Catch Ex As Exception
            Debug.Write(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ResourceName must be the full manifest name of an embedded resource in the executing
    ''' assembly. For an unknown name the stream is Nothing and the StreamReader constructor throws.
    ''' </summary>
    Public Shared Function GetTextFromResource(
    ByVal ResourceName As String) _
    As String
        Dim MyAssembly As System.Reflection.Assembly
        Dim MyStream As System.IO.Stream
        Dim MyStreamReader As System.IO.StreamReader
        Dim Contents As String
        ' Get this procedure's assembly
        MyAssembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' Get a stream based on the resource name
        MyStream = MyAssembly.GetManifestResourceStream(ResourceName)
        ' Create a stream reader
        MyStreamReader = New System.IO.StreamReader(MyStream)
        ' Read the stream into a string
        Contents = MyStreamReader.ReadToEnd()
        Return Contents
    End Function
    ''' <summary>
    ''' Appends four columns in order: a button column, two combo-box columns and a text column. Row
    ''' values below fill these columns by position.
    ''' </summary>
    Shared Sub 初始化DGVT(DataGridView2 As DataGridView)
        Dim button As New DataGridViewButtonColumn()
        button.Name = "btnModify"
        button.HeaderText = "修改"
        button.DefaultCellStyle.NullValue = "修改" '默认显示Modify按钮文本
        DataGridView2.Columns.Add(button)

        ' 添加 ComboBox 列 1
        Dim comboBoxColumn1 As New DataGridViewComboBoxColumn()
        comboBoxColumn1.Items.AddRange("1", "2", "3") ' 添加下拉选项
        comboBoxColumn1.HeaderText = "下拉选择1"
        comboBoxColumn1.Name = "btnModify2"
        comboBoxColumn1.Width = 100
        DataGridView2.Columns.Add(comboBoxColumn1)

        ' 添加 ComboBox 列 2
        Dim comboBoxColumn2 As New DataGridViewComboBoxColumn()
        comboBoxColumn2.Items.AddRange("c1", "c2", "c3") ' 添加下拉选项
        comboBoxColumn2.HeaderText = "下拉选择2"
        comboBoxColumn2.Name = "btnModify3"
        comboBoxColumn2.Width = 100
        DataGridView2.Columns.Add(comboBoxColumn2)

        ' 添加文本输入列
        Dim textBoxColumn As New DataGridViewTextBoxColumn()
        textBoxColumn.HeaderText = "文本"
        textBoxColumn.Name = "btnModify4"
        textBoxColumn.Width = 100
        DataGridView2.Columns.Add(textBoxColumn)

        ' By position, "c1" goes into the button cell, "2" into the first combo, "c3" into the
        ' second and the text into the last. Each combo value is one of its column's Items, which
        ' a combo cell needs to display without a DataError.
        DataGridView2.Rows.Add("c1", "2", "c3", "这是文字")
        ' Fills only the button cell; the other cells of this row stay empty.
        DataGridView2.Rows.Add("Line2")
    End Sub
    ''' <summary>
    ''' Kills every running process whose name matches an entry. A list with fewer than two names
    ''' does nothing.
    ''' </summary>
    Shared Sub 禁用进程(ByVal britelixList As String())
        If britelixList.Length < 2 Then Exit Sub
        Dim proc As Process()
        For Each britelix As String In britelixList
            proc = Process.GetProcessesByName(britelix)
            For Each aprocess As Process In proc
                aprocess.Kill()
            Next
        Next
    End Sub
    ''' <summary>
    ''' Kills the listed processes, then writes Chinese-locale date, time and currency formats under
    ''' the current user's International key.
    ''' </summary>
    Shared Sub 修复时间格式()
        Dim britelixListBefore As String() = {"BritelixMarketMan", "BritelixServer", "BritelixMonitor", "BritelixMarket", "BritelixControlPanel"}
        Dim proc As Process()
        For Each Name As String In britelixListBefore
            proc = Process.GetProcessesByName(Name)
            For Each aprocess As Process In proc
                aprocess.Kill()
            Next
        Next
        ' Kill only requests termination, so the short pause lets the processes end before the
        ' registry values change.
        Threading.Thread.Sleep(200)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sCountry", "中国")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sDate", "/")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sCurrency", "¥")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "yyyy/M/d")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iFirstDayOfWeek", "0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iLZero", "1")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iTimePrefix", "0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sLongDate16", "dddd', 'MMMM' 'dd', 'yyyy")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "yyyy/M/d")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sLongDate", "yyyy'年'M'月'd'日'")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sTimeFormat", "H:mm:ss")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortTime", "H:mm")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sYearMonth", "yyyy'年'M'月'")
    End Sub
    ''' <summary>
    ''' Both controls are optional and are null-checked inside the status callback. Awaiting this
    ''' completes when the DownFileExtensions download completes.
    ''' </summary>
    Shared Async Function DownFileAsync(URL As String, Filename As String, Optional Prog As ToolStripProgressBar = Nothing, Optional Txt As ToolStripLabel = Nothing) As Task
        If Prog IsNot Nothing Then Prog.Visible = True
        ' The callback runs on each status report. It hides the bar once args.Finish is set, sizes
        ' it to the total bytes and shows bytes received so far.
        Await New DownFileExtensions() With {.OnStatus = Function(args) As Task
                                                                      If Prog IsNot Nothing Then
                                                                          Prog.Visible = Not args.Finish
                                                                          Prog.Maximum = args.TotalBytes
                                                                          Prog.Value = args.TotalDownloadedByte
                                                                      End If
                                                                      If Txt IsNot Nothing Then Txt.Text = args.Status
                                                                      ' DoEvents repaints the toolbar between reports so
                                                                      ' the progress stays visible.
                                                                      Application.DoEvents()
                                                                      Return Task.CompletedTask
                                                                  End Function}.DownFileAsync(URL, Filename)
    End Function

    ''' <summary>
    ''' Async Sub, so callers cannot await it. It ends any running TeamViewer process first, then
    ''' runs the copy in the Plus folder if present, or else downloads the file into Patch and runs
    ''' that.
    ''' </summary>
    Shared Async Sub 启动teamviewerQS(Prog As ToolStripProgressBar, Txt As ToolStripLabel)
        Dim url As String = "https://vendor.example/file/TeamViewerQS.exe"
        Dim FileB As String = AppPath & "\Plus\TVQS15.exe"
        Dim proc = Process.GetProcessesByName("TeamViewer")
        For Each aprocess In proc
            aprocess.Kill()
        Next
        If IO.File.Exists(FileB) Then
            Process.Start(FileB)
        Else
            Try
                ' Unlike DownFileAsync, this callback uses Prog and Txt without null checks. Any
                ' failure in the download or the start is swallowed.
                Await New DownFileExtensions() With {.OnStatus = Function(args) As Task
                                                                              Prog.Visible = Not args.Finish
                                                                              Prog.Maximum = args.TotalBytes
                                                                              Prog.Value = args.TotalDownloadedByte
                                                                              Txt.Text = args.Status
                                                                              Application.DoEvents()
                                                                              Return Task.CompletedTask
                                                                          End Function}.DownFileAsync(url, AppPath & "\Patch\TVQS15.exe")
                Process.Start(AppPath & "\Patch\TVQS15.exe")
            Catch ex As Exception

            End Try
        End If

    End Sub



End Class
