' Starts the main screen's setup on a background task that runs four preparation steps at once:
' writing config logs and loading the ini directory, setting fixed defaults in My.Settings,
' reading system and product discount settings, and preparing folders and report templates. The
' background task waits for all four before logging how long they took. Callers get control back
' straight away, so nothing here can be assumed finished when the starter returns. 系统标题 separately
' builds the window caption from company, registration and language settings.
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
    Friend Class 主界面流程

        ''' <summary>
        ''' Fetched from the application's service provider when the class is first used, so the
        ''' provider must already be built before any member here runs.
        ''' </summary>
        Friend Shared _log As DORVOLIO.Services.POSLogService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
        'Multithreading
        Friend Shared Sub 主界面初始化全部设置()

            ' The outer Task.Run makes the whole setup fire-and-forget, so the calling thread
            ' never blocks on the Wait below.
            Task.Run(Sub()
                         Dim startTime As DateTime = Now

                         ' The four steps are started at the same moment and have no ordering
                         ' between them, so none of them may rely on another's result.
                         Dim iniTask As Task = Task.Run(AddressOf 初始化设置)

                         Dim mySettingsTask As Task = Task.Run(AddressOf 初始化MySettings设定)

                         Dim SysTask As Task = Task.Run(AddressOf 读取系统设定)

                         Dim todo As Task = Task.Run(AddressOf 初始化目录以及升级报表)

                         Dim allTask = Task.WhenAll(iniTask, mySettingsTask, SysTask, todo)
                         ' If any step throws, Wait raises an AggregateException inside this
                         ' background task and the timing line is skipped.
                         allTask.Wait()

                         Debug.WriteLine($"***初始化主流程*** IsCompleted. {(Now - startTime).TotalSeconds}")
                     End Sub)

        End Sub

        ''' <summary>
        ''' Each part sits in its own empty Try, so a failure in logging or ini loading still lets
        ''' the My.Settings flags be cleared and the final OK entry be written.
        ''' </summary>
        Friend Shared Sub 初始化设置()
            _log.sale(0, $"{PCNameAndUid()}[系统操作] LOGIN load_config_roman Start", 9999)

            Try
                _log.sale(0, "-------- ID: " & GetHWFingerPrinter, 9999)
                _log.sale(0, "---------" & DORVOLIO.ClassTools.GetOSVer, 9999)

                ClassIniCfgs.OpenDirIni(False)
            Catch ex As Exception

            End Try

            Try
                ' All three numbering-reset flags are turned off on every start, whatever was
                ' saved before.
                My.Settings.OrderInvoiceNumberResetFromZeroYear = False
                My.Settings.OrderNumberResetFromZero = False                'Order  序号重SIGN
                My.Settings.OrderInvoiceNumberResetFromZero = False          ' InvoiceNumber 重SIGN
            Catch ex As Exception
            End Try


            _log.sale(0, $"{PCNameAndUid()}[系统操作] LOGIN load_config_roman OK", 9999)
        End Sub

        ''' <summary>
        ''' Refreshes system info and the Roman settings, then works out whether any product has
        ''' discount ratio turned on.
        ''' </summary>
        Friend Shared Sub 读取系统设定()

            DORVOLIO.Sysinfo.Sysinfo()

            GetRomanSettings()
            'Check Discount Ratio
            Try
                ' Counts products whose fjson2 text begins with the JSON prefix for
                ' DiscountRatioOn set to "True", whatever follows it.
                Dim sq = SQL_quiry1("SELECT count(*)  FROM Products WHERE fjson2 like '{""DiscountRatioOn"":""True""%'", True, False)
                ' The count comes back as text: for example "3" makes DiscountRatio True and "0"
                ' makes it False. If the query throws, DiscountRatio keeps its earlier value.
                DiscountRatio = sq <> "0"
            Catch ex As Exception
            End Try
        End Sub

        Friend Shared Sub 初始化MySettings设定()
            ' Only an empty ticket language is given the default "0"; any value already set is
            ' kept.
            If My.Settings.PrintTicketLang1.Length = 0 Then
                My.Settings.PrintTicketLang1 = "0"
            End If
            My.Settings.A4_format2011 = False
            My.Settings.ReportA4_withLogo = False
            ' Saved straight away so the forced report options last beyond this session.
            My.Settings.Save()
        End Sub


        ''' <summary>
        ''' Each block has its own Try so that one failed folder or copy step does not stop the
        ''' later ones.
        ''' </summary>
        Friend Shared Sub 初始化目录以及升级报表()
            Try
                Try
                    If System.IO.Directory.Exists(AppPath & "\CustomizedReport") = False Then System.IO.Directory.CreateDirectory(AppPath & "\CustomizedReport")
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(AppTempPath & "\temp") = False Then System.IO.Directory.CreateDirectory(AppTempPath & "\temp")
                Catch ex As Exception
                End Try
                ' A working Albaran2013 template is copied from its Org original only when it is
                ' missing, so an edited template is never overwritten. The same is done for
                ' lang1001 and lang1002.
                If System.IO.File.Exists(AppPath & "\Order\A4-Albaran\lang1001\Albaran2013.rdlc") = False Then
                    If System.IO.File.Exists(AppPath & "\Order\A4-Albaran\lang1001\OrgAlbaran2013.rdlc") Then
                        System.IO.File.Copy(AppPath & "\Order\A4-Albaran\lang1001\OrgAlbaran2013.rdlc", AppPath & "\Order\A4-Albaran\lang1001\Albaran2013.rdlc")
                    End If
                End If
                If System.IO.File.Exists(AppPath & "\Order\A4-Albaran\lang1002\Albaran2013.rdlc") = False Then
                    If System.IO.File.Exists(AppPath & "\Order\A4-Albaran\lang1002\OrgAlbaran2013.rdlc") Then
                        System.IO.File.Copy(AppPath & "\Order\A4-Albaran\lang1002\OrgAlbaran2013.rdlc", AppPath & "\Order\A4-Albaran\lang1002\Albaran2013.rdlc")
                    End If
                End If
            Catch ex As Exception

            End Try

            Try
                If System.IO.Directory.Exists(AppTempPath & "\temp") = False Then
                    System.IO.Directory.CreateDirectory(AppTempPath & "\temp")
                Else
                    ' An existing temp folder under AppTempPath is deleted along with its contents
                    ' and made again, so every start begins with it empty.
                    My.Computer.FileSystem.DeleteDirectory(AppTempPath & "\temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    System.IO.Directory.CreateDirectory(AppTempPath & "\temp")
                End If
                If System.IO.Directory.Exists(AppPath & "\temp") = False Then
                    System.IO.Directory.CreateDirectory(AppPath & "\temp")
                End If
            Catch ex As Exception

            End Try

            InitPhotoDirs()


            Try
                ' Copies the executable from the cmd folder to a fixed folder on drive C only if
                ' it is not already there. A copy that is already present is kept as it is.
                If System.IO.Directory.Exists("c:\rennono") = False Then
                    System.IO.Directory.CreateDirectory("c:\rennono")
                End If
                If System.IO.File.Exists("c:\rennono\WinRAR.exe") = False Then
                    If System.IO.File.Exists(AppPath & "\cmd\WinRAR.exe") = True Then
                        'CREAR WinRAR.exe
                        System.IO.File.Copy(AppPath & "\cmd\WinRAR.exe", "c:\rennono\WinRAR.exe")
                    End If
                End If
            Catch ex As Exception

            End Try
            Try
                ' LocalUserAppDataPath ends in company, product and version folders. Going up
                ' three levels reaches the local application data root.
                Dim Tmp1 As String = Application.LocalUserAppDataPath
                Dim tmp2 = IO.Path.GetDirectoryName(Tmp1)
                tmp2 = IO.Path.GetDirectoryName(tmp2)
                tmp2 = IO.Path.GetDirectoryName(tmp2)
                ' Copies that folder into bakup\ini.bak, replacing files of the same name, so a
                ' backup is taken on each start.
                My.Computer.FileSystem.CopyDirectory(tmp2 & "\RennonoInformatica", AppPath & "\bakup\ini.bak", True)
            Catch ex As Exception
            End Try

        End Sub

        ''' <summary>
        ''' The company in brackets comes first, using CompanyName2 unless it is empty. For example
        ''' CompanyName2 "" and CompanyName "Shop" turn "Main" into "[Shop]   Main".
        ''' </summary>
        Friend Shared Function 系统标题(原标题 As String) As String
            原标题 = "[" & If(My.Settings.CompanyName2 = "", My.Settings.CompanyName, My.Settings.CompanyName2).ToString & "]   " & 原标题

            ' An edition tag is added only when IamSuke is set.
            If My.Settings.IamSuke = True Then
                ' A REG shorter than 16 characters is shown as Unregistered. One of exactly 16
                ' characters adds no tag, and a longer one is read at its 17th character.
                If My.Settings.REG.Length < 16 Then
                    原标题 = 原标题 & "   Unregistered"
                ElseIf My.Settings.REG.Length > 16 Then
                    ' The es-ES language gets English edition names, and every other language gets
                    ' the Chinese ones. A character with no Case adds nothing.
                    If My.Settings.Language = "es-ES" Then
                        Try
                            Select Case My.Settings.REG.Substring(16, 1)
                                Case "1"
                                    原标题 = 原标题 & "   Standard"
                                Case "2"
                                    原标题 = 原标题 & "   Mini"
                                Case "3"
                                    原标题 = 原标题 & "   Premium"
                                Case "4"
                                    原标题 = 原标题 & "   Professional"
                                Case "5"
                                    原标题 = 原标题 & "   Express"
                                Case "6"
                                    原标题 = 原标题 & "   Deluxe"
                                Case "7"
                                    原标题 = 原标题 & "   Regged"
                                Case "8"
                                    原标题 = 原标题 & "   Plus"
                                Case "9"
                                    原标题 = 原标题 & "   Upgrade"
                                Case "A"
                                    原标题 = 原标题 & "   Enterprise"
                                Case "B"
                                    原标题 = 原标题 & "   Tally "
                                Case "C"
                                    原标题 = 原标题 & "   Regged"
                                Case "D"
                                    原标题 = 原标题 & "   Regged"
                                Case "T"
                                    原标题 = 原标题 & "   Simple"
                            End Select
                        Catch ex As Exception
                            原标题 = 原标题 & "   Professional 专业版"
                        End Try
                    Else
                        Try
                            Select Case My.Settings.REG.Substring(16, 1)
                                Case "1"
                                    原标题 = 原标题 & "   标准版"
                                Case "2"
                                    原标题 = 原标题 & "   迷你版"
                                Case "3"
                                    原标题 = 原标题 & "   白金版"
                                Case "4"
                                    原标题 = 原标题 & "   专业版"
                                Case "5"
                                    原标题 = 原标题 & "   特别版"
                                Case "6"
                                    原标题 = 原标题 & "   豪华版"
                                Case "7"
                                    原标题 = 原标题 & "   已注册版"
                                Case "8"
                                    原标题 = 原标题 & "   增强版"
                                Case "9"
                                    原标题 = 原标题 & "   升级版"
                                Case "A"
                                    原标题 = 原标题 & "   企业版"
                                Case "B"
                                    原标题 = 原标题 & "   点货版"
                                Case "C"
                                    原标题 = 原标题 & "   已注册版"
                                Case "D"
                                    原标题 = 原标题 & "   已注册版"
                                Case "T"
                                    原标题 = 原标题 & "   单机版"
                            End Select
                        Catch ex As Exception
                            原标题 = 原标题 & "   Professional 专业版"
                        End Try
                    End If
                End If
            End If
            ' This tax number replaces the whole caption with fixed text, discarding everything
            ' built above.
            If My.Settings.TaxNo = "X0000000-T" Then
                Return "内部流通"
            Else
                Return 原标题
            End If

        End Function

    End Class
End Namespace
