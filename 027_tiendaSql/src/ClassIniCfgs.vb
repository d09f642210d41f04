' Finds, backs up, restores and migrates the per-user settings folders kept under the local
' application-data root, three folder levels above Application.LocalUserAppDataPath. OpenDirIni
' finds the active user.config by saving settings and matching the freshest file, then records its
' folder in My.Settings.iniName and in the .net2.0.txt pointer file under AppTemp. The upgrade and
' restore routines read these pointer files to choose source and target folders. Each of them
' shows a TaxNo snippet from both files, asks Yes/No, overwrites the target folder and restarts
' the application. Autobakini keeps dated copies of the whole RennonoInformatica tree under
' AppPath\Bakup.
Namespace tienda_Sql
Class ClassIniCfgs

    ''' <summary>
    ''' Copies the 2013-era settings folder over the folder named in the .net2.0.txt pointer file,
    ''' after the user confirms.
    ''' </summary>
    Friend Shared Sub Fun从老版本2013升级配置文件()
        Try


            Dim fuzhi重置路径 As String = Application.LocalUserAppDataPath
            Dim fuzhi重置路径上级 = fuzhi重置路径.Substring(0, fuzhi重置路径.LastIndexOf("\"))
            fuzhi重置路径上级 = fuzhi重置路径上级.Substring(0, fuzhi重置路径上级.LastIndexOf("\"))
            fuzhi重置路径上级 = fuzhi重置路径上级.Substring(0, fuzhi重置路径上级.LastIndexOf("\"))
            ' Opens the old settings folder in the shell, so the user can see it while the prompt
            ' below is shown.
            Diagnostics.Process.Start(fuzhi重置路径上级 + "\quarelix_Rennono_Informatica,C")

            ' The 2013 version kept its settings under the folder opened above: the folder of the
            ' first user.config found there is the source. The pointer file holds the current
            ' folder, the target; user.config is read from inside each folder.
            Dim oldConfigFileDir = IO.Path.GetDirectoryName(My.Computer.FileSystem.GetFiles(fuzhi重置路径上级 + "\quarelix_Rennono_Informatica,C", FileIO.SearchOption.SearchAllSubDirectories, "user.config")(0))

            ' The whole text of the pointer file is used as the target folder path; if the file is
            ' missing, the read throws and the Catch shows the message.
            Dim newConfigFileDir = My.Computer.FileSystem.ReadAllText(AppTemp & "\" & AppName & ".net2.0.txt")


            Dim oldCfg = My.Computer.FileSystem.ReadAllText(oldConfigFileDir & "\user.config")

            ' The length of the opening tag moves the substring start to just past the tag, where
            ' the setting's content begins.
            Dim TaxNoLem As Integer = "<setting name=""TaxNo"" serializeAs=""String"">".Length
            Dim TaxNoStart As Integer = oldCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")

            Dim newCfg = My.Computer.FileSystem.ReadAllText(newConfigFileDir & "\user.config")
            Dim newTaxNoStart As Integer = newCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")

            If Not TaxNoStart = -1 Then
                ' Shows the 60 characters after the TaxNo tag with a "NIF:" prefix; if fewer than
                ' 60 characters follow, Substring throws and the outer Catch reports it.
                oldCfg = "NIF:" & oldCfg.Substring(TaxNoStart + TaxNoLem, 60)
            Else
                ' With no TaxNo tag, the head of the file is shown instead: a 62-character file is
                ' cut to 60, while a 61-character file is kept whole.
                If oldCfg.Length > 61 Then
                    oldCfg = oldCfg.Substring(0, 60)
                End If
            End If

            If Not newTaxNoStart = -1 Then
                newCfg = "NIF:" & newCfg.Substring(newTaxNoStart + TaxNoLem, 60)
            Else
                If newCfg.Length > 61 Then
                    newCfg = newCfg.Substring(0, 60)
                End If
            End If
            ' Only a Yes answer proceeds; the prompt lists the old snippet first and the current
            ' target snippet second, with every "Value" removed.
            If MsgBox("确定升级配置文件吗? 当前配置文件会被旧版配置文件覆盖，且不能恢复！" & vbCrLf & vbCrLf & "老版本配置文件内容:" & vbCrLf & oldCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", "") & vbCrLf & vbCrLf & "目标文件内容:" & vbCrLf & newCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", ""), vbYesNo, "覆盖文件") = MsgBoxResult.Yes Then
                ' Overwrite is True, so files with the same name in the target are replaced and
                ' other files in the target stay.
                My.Computer.FileSystem.CopyDirectory(oldConfigFileDir, newConfigFileDir, True)
                ' Restarts so the copied user.config is loaded on the next start instead of the
                ' settings already in memory.
                Application.Restart()
            End If

        Catch ex As Exception
            ' Any failure, including a missing user.config in either folder, ends up here, and
            ' nothing is copied.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as above, but from the folder in the .net2.0.txt pointer file to the one in the
    ''' .net4.0.txt pointer file.
    ''' </summary>
    Friend Shared Sub Fun从老版本升级配置文件()

        Try

            ' Source and target both come from pointer files; a missing pointer file throws before
            ' anything is read or copied.
            Dim oldConfigFileDir = My.Computer.FileSystem.ReadAllText(AppTemp & "\" & AppName & ".net2.0.txt")

            Dim newConfigFileDir = My.Computer.FileSystem.ReadAllText(AppTemp & "\" & AppName & ".net4.0.txt")


            Dim oldCfg = My.Computer.FileSystem.ReadAllText(oldConfigFileDir & "\user.config")

            Dim TaxNoLem As Integer = "<setting name=""TaxNo"" serializeAs=""String"">".Length
            Dim TaxNoStart As Integer = oldCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")

            Dim newCfg = My.Computer.FileSystem.ReadAllText(newConfigFileDir & "\user.config")
            Dim newTaxNoStart As Integer = newCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")

            If Not TaxNoStart = -1 Then
                oldCfg = "NIF:" & oldCfg.Substring(TaxNoStart + TaxNoLem, 60)
            Else
                If oldCfg.Length > 61 Then
                    oldCfg = oldCfg.Substring(0, 60)
                End If
            End If

            If Not newTaxNoStart = -1 Then
                newCfg = "NIF:" & newCfg.Substring(newTaxNoStart + TaxNoLem, 60)
            Else
                If newCfg.Length > 61 Then
                    newCfg = newCfg.Substring(0, 60)
                End If
            End If
            If MsgBox("确定升级配置文件吗? 当前配置文件会被旧版配置文件覆盖，且不能恢复！" & vbCrLf & vbCrLf & "老版本配置文件内容:" & vbCrLf & oldCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", "") & vbCrLf & vbCrLf & "目标文件内容:" & vbCrLf & newCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", ""), vbYesNo, "覆盖文件") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.CopyDirectory(oldConfigFileDir, newConfigFileDir, True)
                Application.Restart()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores from a backup root. The backup folder is orgDir plus the current config path with
    ''' the "...\RennonoInformatica" prefix removed.
    ''' </summary>
    Friend Shared Sub replaceIni(orgDir As String)

        Try
            ' orgDir is the backup root, such as a dated ini.bak_ folder made by Autobakini.
            Dim bakDir = orgDir
            Dim orgIniAddr = ""
            ' The .net2.0.txt pointer written by OpenDirIni names the live settings folder; an
            ' absent or empty pointer stops the restore.
            If My.Computer.FileSystem.FileExists(IO.Path.Combine(AppTemp, AppName & ".net2.0.txt")) Then
                orgIniAddr = My.Computer.FileSystem.ReadAllText(IO.Path.Combine(AppTemp, AppName & ".net2.0.txt"))
            End If
            If orgIniAddr.Length = 0 Then
                MsgBox("当前配置文件路径不存在！", vbInformation, "系统检查")
                Exit Sub
            End If
            Dim fuzhi重置路径 As String = Application.LocalUserAppDataPath
            Dim fuzhi重置路径上级 = IO.Path.GetDirectoryName(IO.Path.GetDirectoryName(IO.Path.GetDirectoryName(fuzhi重置路径)))
            Dim bakIniAddr = orgIniAddr.Replace(IO.Path.Combine(fuzhi重置路径上级, "RennonoInformatica"), "")
            ' Plain concatenation is needed here because bakIniAddr starts with a backslash, and
            ' IO.Path.Combine would then return bakIniAddr alone and drop bakDir.
            Dim bakCfg = My.Computer.FileSystem.ReadAllText(IO.Path.Combine(bakDir & bakIniAddr, "user.config"))

            Dim orgCfg = My.Computer.FileSystem.ReadAllText(IO.Path.Combine(orgIniAddr, "user.config"))
            Dim TaxNoLem As Integer = "<setting name=""TaxNo"" serializeAs=""String"">".Length
            Dim bakTaxNoStart As Integer = bakCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")
            Dim orgTaxNoStart As Integer = orgCfg.IndexOf("<setting name=""TaxNo"" serializeAs=""String"">")

            If Not bakTaxNoStart = -1 Then
                bakCfg = "NIF:" & bakCfg.Substring(bakTaxNoStart + TaxNoLem, 60)
            Else
                If bakCfg.Length > 61 Then
                    bakCfg = bakCfg.Substring(0, 60)
                End If
            End If

            If Not orgTaxNoStart = -1 Then
                orgCfg = "NIF:" & orgCfg.Substring(orgTaxNoStart + TaxNoLem, 60)
            Else
                If orgCfg.Length > 61 Then
                    orgCfg = orgCfg.Substring(0, 60)
                End If
            End If
            If MsgBox("确定升级配置文件吗? 当前配置文件会被旧版配置文件覆盖，且不能恢复！" & vbCrLf & vbCrLf & "备份文件内容:" & vbCrLf & bakCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", "") & vbCrLf & vbCrLf & "目标文件内容:" & vbCrLf & orgCfg.Trim(vbNewLine).Trim(vbCrLf).Replace("Value", ""), vbYesNo, "覆盖文件") = MsgBoxResult.Yes Then
                ' Copies the backup's settings folder over the live one with overwrite, then
                ' restarts so the restored values take effect.
                My.Computer.FileSystem.CopyDirectory(bakDir & bakIniAddr, orgIniAddr, True)
                Application.Restart()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes at most one backup per day of the whole RennonoInformatica settings tree, then prunes
    ''' old backups so only AutobakNumber remain.
    ''' </summary>
    Friend Shared Sub Autobakini(AutobakNumber As Integer, Optional ByVal rebak As Boolean = False)
        Try
            ' The folder name is ini.bak_ followed by the year, a two-digit month and a two-digit
            ' day; month 3 becomes "03", so names for the same year and month have the same
            ' length.
            Dim BakDir = IO.Path.Combine(AppPath, "Bakup", "ini.bak_" & Today.Year & (Today.Month.ToString).PadLeft(2, "0") & (Today.Day.ToString).PadLeft(2, "0"))
            ' If today's backup already exists, it is rebuilt only when rebak is True; otherwise
            ' the call returns without pruning.
            If My.Computer.FileSystem.DirectoryExists(BakDir) Then
                If rebak Then
                    My.Computer.FileSystem.DeleteDirectory(BakDir, FileIO.DeleteDirectoryOption.DeleteAllContents)
                Else
                    Exit Sub
                End If
            End If
            Dim fuzhi重置路径 As String = Application.LocalUserAppDataPath
            Dim fuzhi重置路径上级 = IO.Path.GetDirectoryName(IO.Path.GetDirectoryName(IO.Path.GetDirectoryName(fuzhi重置路径)))
            ' Copies the entire settings tree, so every product and version folder under the root
            ' is included in the backup.
            My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(fuzhi重置路径上级, "RennonoInformatica"), BakDir)
            If Not My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(AppPath, "Bakup")) Then
                My.Computer.FileSystem.CreateDirectory(IO.Path.Combine(AppPath, "Bakup"))
            Else
                Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetDirectories(IO.Path.Combine(AppPath, "Bakup"), FileIO.SearchOption.SearchTopLevelOnly, "ini.bak_*")
                ' Example: 7 ini.bak_ folders with AutobakNumber 5 runs i from 0 to 1 and deletes
                ' the first two entries in the order GetDirectories returns them.
                If files.Count > AutobakNumber Then
                    For i = 0 To files.Count - AutobakNumber - 1
                        Try
                            ' A folder that can't be deleted is skipped, so the remaining
                            ' deletions still run.
                            My.Computer.FileSystem.DeleteDirectory(files.Item(i), FileIO.DeleteDirectoryOption.DeleteAllContents)
                        Catch ex As Exception
                        End Try
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finds which user.config belongs to this running instance and records its folder; with
    ''' openDir True, it also opens that folder and the Bakup folder.
    ''' </summary>
    Friend Shared Sub OpenDirIni(Optional ByVal openDir As Boolean = True)
        Try

            Dim 重置路径位置 As String = Application.LocalUserAppDataPath
            Dim 重置路径位置上级 = IO.Path.GetDirectoryName(重置路径位置)
            重置路径位置上级 = IO.Path.GetDirectoryName(重置路径位置上级)
            重置路径位置上级 = IO.Path.GetDirectoryName(重置路径位置上级)
            ' Saving writes this instance's user.config, so its last-write time lands at about the
            ' LastIni stamp and marks it among all the files.
            My.Settings.LastIni = Now
            My.Settings.Save()
            Dim allFiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(IO.Path.Combine(重置路径位置上级, "RennonoInformatica"), FileIO.SearchOption.SearchAllSubDirectories, New String() {"user.config"})
            LastIni = ""
            For i = 0 To allFiles.Count - 1
                Try
                    ' Seconds from the file's last write to the stamp; an older file gives a large
                    ' positive number.
                    Dim timerr As Long = DateDiff("S", My.Computer.FileSystem.GetFileInfo(allFiles(i)).LastWriteTime, My.Settings.LastIni)

                    ' A match needs a gap of at most 3 seconds: a file written 1 second after the
                    ' stamp gives -1 and matches, while one last written 300 seconds before is
                    ' skipped. The first match wins.
                    If Not timerr > 3 Then
                        ' Removing "user.config" leaves the folder path with its trailing
                        ' backslash.
                        LastIni = allFiles(i).Replace("user.config", "")
                        My.Settings.iniName = LastIni
                        My.Settings.Save()
                        ' Overwrites the .net2.0.txt pointer, which the upgrade, restore and open
                        ' routines read.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(AppTemp, AppName & ".net2.0.txt"), LastIni, False)
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next

            ' With openDir False, the call only refreshes the stamp, iniName and the pointer file.
            If Not openDir Then
                Exit Sub
            End If
            ' If no file matched, the whole RennonoInformatica root is opened instead.
            If LastIni = "" Then
                Diagnostics.Process.Start(IO.Path.Combine(重置路径位置上级, "RennonoInformatica"))
            Else
                Diagnostics.Process.Start(LastIni)
            End If

            ' The Bakup folder is opened as well, so backups and live settings can be compared
            ' side by side.
            Diagnostics.Process.Start(IO.Path.Combine(AppPath, "Bakup"))
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the folder named in the .net2.0.txt pointer; any error, such as a missing pointer, is
    ''' ignored without a message.
    ''' </summary>
    Friend Shared Sub 打开Net20版本配置文件()
        Try
            Diagnostics.Process.Start(My.Computer.FileSystem.ReadAllText(AppTemp & "\" & AppName & ".net2.0.txt"))
        Catch ex As Exception

        End Try

    End Sub

    Friend Shared Sub 打开Net40版本配置文件()
        Try
            Diagnostics.Process.Start(My.Computer.FileSystem.ReadAllText(AppTemp & "\" & AppName & ".net4.0.txt"))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the folder that OpenDirIni last stored in iniName.
    ''' </summary>
    Friend Shared Sub 打开当前配置文件()
        Try
            Diagnostics.Process.Start(My.Settings.iniName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the same old settings folder as the 2013 upgrade, reaching the root with the same
    ''' string trims.
    ''' </summary>
    Friend Shared Sub 打开当前配置文件旧()
        Try
            Dim 重置路径位置 As String = Application.LocalUserAppDataPath
            Dim 重置路径位置上级 = 重置路径位置.Substring(0, 重置路径位置.LastIndexOf("\"))
            重置路径位置上级 = 重置路径位置上级.Substring(0, 重置路径位置上级.LastIndexOf("\"))
            重置路径位置上级 = 重置路径位置上级.Substring(0, 重置路径位置上级.LastIndexOf("\"))
            Diagnostics.Process.Start(重置路径位置上级 & "\quarelix_Rennono_Informatica,C")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
End Namespace
