' Startup and settings code for the sync form. Init prepares local photo and temporary folders and
' chooses ftpPath, then restores saved options. It fills the remote product grid and the home
' table, starts the repeat timer, loads two background images and shows the server version,
' updating the title bar as it goes. GetSyncSettings copies key/value rows from the TransString
' table into the form's checkboxes and text boxes. Init calls it before picking a product query,
' because that choice reads one of those checkboxes. FormClosing can keep the form open while a
' home-picture upload runs and always saves configuration; SavingCfg runs the same save through
' Invoke.
Imports System.Data.SqlClient
Imports System.IO
Imports FluentFTP
Imports DORVOLIO


Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits Form


    ''' <summary>
    ''' The tab control stays disabled while data loads and is re-enabled further down, once the
    ''' grid and home table have been filled.
    ''' </summary>
    Private Sub Init()
        TabControl1.Enabled = False

        ' Each folder is created in its own Try with an empty Catch, so a failure on one path does
        ' not stop the others or the rest of Init.
        Try
            If IO.Directory.Exists(AppPath & "\Bakup\Photo\home") = False Then IO.Directory.CreateDirectory(AppPath & "\Bakup\Photo\home")
        Catch ex As Exception

        End Try

        Try
            If IO.Directory.Exists(AppPath & "\Bakup\Photo\2ndPhoto") = False Then IO.Directory.CreateDirectory(AppPath & "\Bakup\Photo\2ndPhoto")
        Catch ex As Exception

        End Try

        Try
            ' picpath is joined directly to "home" and "2ndPhoto", so it has to end with a path
            ' separator for these to become subfolders of it.
            If IO.Directory.Exists(picpath & "home") = False Then IO.Directory.CreateDirectory(picpath & "home")
        Catch ex As Exception

        End Try

        Try
            If IO.Directory.Exists(picpath & "2ndPhoto") = False Then IO.Directory.CreateDirectory(picpath & "2ndPhoto")
        Catch ex As Exception

        End Try

        Try '创建temp目录
            ' On the XP branch, or when dhTempPathC is set, c:\temp\ftp is tried first. If it
            ' still does not exist after the create call, d:\temp\ftp is created and used instead.
            ' Or evaluates both operands here.
            If ClassTools.GetOSText = "XP" Or My.Settings.dhTempPathC Then
                If IO.Directory.Exists("c:\temp\ftp") = False Then IO.Directory.CreateDirectory("c:\temp\ftp")
                If IO.Directory.Exists("c:\temp\ftp") = False Then
                    IO.Directory.CreateDirectory("d:\temp\ftp")
                    ftpPath = "d:\temp\ftp"
                Else
                    ftpPath = "c:\temp\ftp"
                End If
            Else

                ' Otherwise the temp and ftp folders live under AppTempPath. The c:/d: sequence is
                ' used only when AppTempPath\ftp is still missing after the create call.
                If IO.Directory.Exists(AppTempPath & "\temp") = False Then IO.Directory.CreateDirectory(AppTempPath & "\temp")
                If IO.Directory.Exists(AppTempPath & "\ftp") = False Then IO.Directory.CreateDirectory(AppTempPath & "\ftp")
                If IO.Directory.Exists(AppTempPath & "\ftp") = True Then
                    ftpPath = AppTempPath & "\ftp"
                Else
                    If IO.Directory.Exists("c:\temp\ftp") = False Then IO.Directory.CreateDirectory("c:\temp\ftp")
                    If IO.Directory.Exists("c:\temp\ftp") = False Then
                        IO.Directory.CreateDirectory("d:\temp\ftp")
                        ftpPath = "d:\temp\ftp"
                    Else
                        ftpPath = "c:\temp\ftp"
                    End If
                End If

            End If
        Catch ex As Exception
            ' If anything in the branch above throws, the c:/d: sequence is tried again. A second
            ' failure is swallowed, leaving ftpPath at whatever value it already held.
            Try

                If IO.Directory.Exists("c:\temp\ftp") = False Then IO.Directory.CreateDirectory("c:\temp\ftp")
                If IO.Directory.Exists("c:\temp\ftp") = False Then
                    IO.Directory.CreateDirectory("d:\temp\ftp")
                    ftpPath = "d:\temp\ftp"
                Else
                    ftpPath = "c:\temp\ftp"
                End If
            Catch ex2 As Exception

            End Try
        End Try

        Me.Text = "请稍等......读取设置中...1/4..."

        ' GetSyncSettings has to run before the product load because it restores
        ' CheckBoxsyncNoPhoto, which decides which fill method is used below.
        GetSyncSettings()
        Me.Text = "请稍等......读取商品中......"
        Try
            ' Debug mode or syncInitNoLoad skip the remote product load and leave the grid empty.
            ' Otherwise the no-photo checkbox wins, then stock plus barcode, stock only, barcode
            ' only, and finally a plain Fill. For example, remoteStockFiter True with FiterBarcode
            ' False gives FillByUnitsInStock.
            If My.Settings.syncDebugMode = False And My.Settings.syncInitNoLoad = False Then
                If Me.CheckBoxsyncNoPhoto.Checked = True Then
                    ' Only rows with an image are loaded in this mode. The database-has-picture
                    ' box is ticked, and the QUnitPrice column header is relabelled as an image
                    ' size in KB.
                    Me.ProductsRemoteTableAdapter.FillByIMGisNotNull(Me.JalvitiaDataSet.ProductsRemote)
                    Me.CheckBox数据库有图片.CheckState = CheckState.Checked
                    Me.ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "图片大小 KB"
                Else
                    If My.Settings.remoteStockFiter And My.Settings.FiterBarcode Then
                        Me.ProductsRemoteTableAdapter.FillByStockOrderByBarcode(Me.JalvitiaDataSet.ProductsRemote)
                    Else
                        If My.Settings.remoteStockFiter Then
                            Me.ProductsRemoteTableAdapter.FillByUnitsInStock(Me.JalvitiaDataSet.ProductsRemote)
                        Else
                            If My.Settings.FiterBarcode Then
                                Me.ProductsRemoteTableAdapter.ORDERBYBarCode(Me.JalvitiaDataSet.ProductsRemote)
                            Else
                                Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' A load error is shown to the user and Init carries on with the rest of startup.
            MsgBox(ex.Message)
        End Try

        '定时同步
        If My.Settings.SyncTimes <> 0 Then
            ' SyncTimes is in minutes and is converted to seconds. For example, 15 gives 900, and
            ' the title shows the time 900 seconds from now. Both counters start at that period,
            ' and a setting of zero leaves TimerRepeat off.
            totalTime2 = CLng(My.Settings.SyncTimes) * 60
            totalTime = totalTime2
            Dim sdsf As String = (Now.AddSeconds(totalTime)).ToLongTimeString
            Me.Text = "下次执行：" & sdsf
            TimerRepeat.Enabled = True

            Try
                ' Logging failures are ignored so they cannot interrupt startup.
                _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 启动定时器。下次执行：" & sdsf, 9999D)
            Catch ex2 As Exception
            End Try
        End If


        Try
            ' Any exception from filling home leads to creating the table, seeding it and filling
            ' again. A failure of that second fill is swallowed, leaving home empty.
            Me.HomeTableAdapter.Fill(Me.JalvitiaDataSet.home)
        Catch eX As Exception
            SQL_quiry1("CREATE TABLE home ([ID] [int] IDENTITY(1,1) NOT NULL,[Name] [nvarchar](50)  NULL,[Description] [ntext] NULL,[Picture] [image] NULL,[ProductID] [nvarchar](50)  NULL)", False, False)
            ' Seeds 30 rows: four header rows with an empty Description, each followed by rows
            ' whose Description names an image file (8, 4, 8 and 6 rows).
            SQL_quiry1("INSERT INTO [home]([Name],[Description])   VALUES ('-广告-',N'');INSERT INTO [home]([Name],[Description])   VALUES ('广告1',N'banners1.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告2',N'banners2.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告3',N'banners3.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告4',N'banners4.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告5',N'banners5.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告6',N'banners6.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告7',N'banners7.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('广告8',N'banners8.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('特价',N'');INSERT INTO [home]([Name],[Description])   VALUES ('',N'oferta1.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'oferta2.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'oferta3.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'oferta4.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('热卖',N'');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale1.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale2.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale3.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale4.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale5.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale6.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale7.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'hotsale8.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('供应商',N'');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier1.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier2.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier3.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier4.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier5.jpg');INSERT INTO [home]([Name],[Description])   VALUES ('',N'supplier6.jpg')", False, False)
            Try
                Me.HomeTableAdapter.Fill(Me.JalvitiaDataSet.home)
            Catch eX2 As Exception

            End Try
        End Try

        Me.Text = "请稍等......读取设置中...2/4..."

        Me.Text = "请稍等......读取设置中...3/4..."

        ' The form counts as loaded from here, before the background images and the version check,
        ' which only affect display.
        Me.TabControl1.Enabled = True
        isloading = False


        Try
            ' The picture is cleared first, so a missing or unreadable file leaves it blank. The
            ' decoded image is copied into a new Bitmap so the displayed picture does not depend
            ' on myStream, which the Using block disposes. The stream is opened with
            ' FileShare.Delete, so other processes can delete the file while it is open.
            PictureBoxBG.Image = Nothing
            Dim savePara As String = "123"
            Dim path As String = loadingbg
            If File.Exists(path) = True Then
                ' myStream is a form-level field, reused for the iPad background below.
                myStream = New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Using myStream

                    Try
                        Using img As Image = Image.FromStream(myStream)
                            PictureBoxBG.Image = New Bitmap(img)
                        End Using
                    Catch ex2 As Exception

                    End Try
                End Using
                myStream.Close()
            End If

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
            Else
            End If
        End Try

        Me.Text = "请稍等......读取设置中...4/4..."

        Try
            ' Same steps as the main background, using the loadingbgipad path and
            ' PictureBoxBGiPad.
            PictureBoxBGiPad.Image = Nothing
            Dim savePara As String = "123"
            Dim path As String = loadingbgipad
            If File.Exists(path) = True Then
                myStream = New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Using myStream

                    Try
                        Using img As Image = Image.FromStream(myStream)
                            PictureBoxBGiPad.Image = New Bitmap(img)
                        End Using
                    Catch ex2 As Exception

                    End Try
                End Using
                myStream.Close()
            End If

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
            Else
            End If
        End Try

        点货数据时间戳ToolStripMenuItem.PerformClick()

        ' The sync button is enabled only after the stock-count timestamp menu item's click
        ' handler has run.
        ButtonSync.Enabled = True

        Me.Text = "请稍等......扫描文件中......"
        Try
            _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 扫描文件", 9999D)
        Catch ex2 As Exception
        End Try


        Try
            ' With no upload URL configured, the status label says so and Exit Try skips the
            ' network calls.
            If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then
                ToolStripStatusLabel3.Text = "未正确设置"
                Exit Try
            End If

            ' GetFtpInfo returning "F" is read as no internet connection, and the version is not
            ' fetched.
            If GetFtpInfo("") = "F" Then
                ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Exit Try
            End If

            Dim xfile As String = My.Settings.URL_upload_to_web_HttpPath
            ' The server version is read from a file named ver under the configured HTTP path and
            ' shown as-is. Any exception leaves the status label unchanged.
            serverVer = GetHttpFile(xfile & "/ver", "")

            ToolStripStatusLabel3.Text = serverVer


        Catch ex As Exception

        End Try

        Me.Text = "图片导入导出"
    End Sub

    ''' <summary>
    ''' Reads every row of TransString, with String1 as the option key and String2 as its value.
    ''' Rows with a null value and unknown keys change nothing. Each row has its own Try, so a value
    ''' that cannot convert only skips that row; for example, non-boolean text assigned to Checked.
    ''' For example, the row ("SyncPrice0", "True") ticks CheckBoxSyncPrice0. A connection or query
    ''' failure is swallowed and leaves every control as it was.
    ''' </summary>
    Friend Sub GetSyncSettings()

        Dim stringSQL As String
        Dim sqlCMD As SqlCommand
        Dim sqlDr As SqlDataReader
        Try
            Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()

            stringSQL = "SELECT String1,String2  FROM TransString"

            sqlCMD = New SqlCommand(stringSQL, con)

            sqlDr = sqlCMD.ExecuteReader()
            Do While sqlDr.Read()
                Try
                    If Not sqlDr.IsDBNull(1) Then
                        Dim para As Object = sqlDr.GetValue(0)
                        Dim selectv As Object = sqlDr.GetValue(1)
                        ' Values are assigned as Object and converted at run time to Boolean or
                        ' String, depending on the target property.
                        Select Case para.ToString
                            Case "syncNoPhoto"
                                Me.CheckBoxsyncNoPhoto.Checked = selectv
                            Case "SyncOutOfStock"
                                Me.CheckBoxSyncOutOfStock.Checked = selectv
                            Case "SyncPrice0"
                                Me.CheckBoxSyncPrice0.Checked = selectv
                            Case "SyncStatus"
                                Me.CheckBoxSyncStatus.Checked = selectv
                            Case "SyncStatusText"
                                Me.ComboBoxStatus.Text = selectv
                            Case "SyncPrice2"
                                Me.CheckBoxSyncPrice2.Checked = selectv
                            Case "SyncOutOfStock2Status"
                                Me.CheckBoxOutOfStock2Status.Checked = selectv
                            Case "SyncAutoStatusNew"
                                Me.CheckBoxAutoStatusNew.Checked = selectv
                            Case "SyncStock2StatusNormal"
                                Me.CheckBoxStock2StatusNormal.Checked = selectv

                            Case "SyncClientLastOrder"
                                Me.CheckBoxSyncClientLastOrder.Checked = selectv
                            Case "DianHuoJxEmpSetPW"
                                Me.DianHuoJxEmpSetPW.Text = selectv
                            Case "IndexNewCount"
                                Me.TextBoxIndexNewCount.Text = selectv
                            Case "VerticalIndustry"
                                Me.CheckBoxVerticalIndustry.Checked = selectv
                            Case "TextBoxYunA0"
                                Me.TextBoxYunA0.Text = selectv
                            Case "TextBoxYunA01"
                                Me.TextBoxYunA01.Text = selectv
                            Case "TextBoxYunA1"
                                Me.TextBoxYunA1.Text = selectv
                            Case "TextBoxYunA11"
                                Me.TextBoxYunA11.Text = selectv
                            Case "TextBoxYunA2"
                                Me.TextBoxYunA2.Text = selectv
                            Case "TextBoxYunA21"
                                Me.TextBoxYunA21.Text = selectv
                            Case "TextBoxYunA3"
                                Me.TextBoxYunA3.Text = selectv
                            Case "TextBoxYunA31"
                                Me.TextBoxYunA31.Text = selectv
                            Case "TextBoxYunS0"
                                Me.TextBoxYunS0.Text = selectv
                            Case "TextBoxYunS01"
                                Me.TextBoxYunS01.Text = selectv
                            Case "TextBoxYunS"
                                Me.TextBoxYunS.Text = selectv
                            Case "TextBoxAbout"
                                Me.TextBoxAbout.Text = selectv
                            Case "CheckBoxName2CodeName"
                                Me.CheckBoxName2CodeName.Checked = selectv
                            Case "CheckBoxSyncNoStockInCataNoUpload"
                                Me.CheckBoxSyncNoStockInCataNoUpload.Checked = selectv
                            Case "CheckBoxName1and2"
                                Me.CheckBoxName1and2.Checked = selectv
                        End Select
                    End If
                Catch ex As Exception
                End Try
            Loop
            con.Close()
            con.Dispose()
            End Using
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The supplier combo text is saved to settings first. While a home-picture sync runs, OK keeps
    ''' the form open and Cancel sets StopUpload and lets it close. The prompt text switches to
    ''' Spanish for es-ES.
    ''' </summary>
    Private Sub FormSyncApp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.DianHuoOnlyDownloadOneSupName = ComboBox4.Text
        Try
            Dim strContent As String = vbCrLf & "上传中，请等到完毕后再退出程序." & vbCrLf & vbCrLf & "点取消强制退出"
            Dim tvb As String = "上传中"
            If My.Settings.Language = "es-ES" Then
                strContent = vbCrLf & "Tiene unas ventana no esta cerrado,porfavor cerrarla." & vbCrLf & vbCrLf & "Seguro salir？"
                tvb = "Tiene unas ventana no esta cerrado"
            End If
            If isSyncingHomePic Then
                If MsgBox(strContent, MsgBoxStyle.OkCancel, tvb) = MsgBoxResult.Ok Then
                    e.Cancel = True
                Else
                    StopUpload = True
                End If
            End If

        Catch ex As Exception

        End Try
        ' SavingCfg1 runs on every close attempt, including one that was just cancelled, so
        ' configuration is written either way.
        SavingCfg1()
    End Sub


    ''' <summary>
    ''' Runs SavingCfg1 on the form's UI thread through Invoke and blocks until it finishes. Any
    ''' exception, for example when the window handle does not exist, is swallowed and the save is
    ''' skipped.
    ''' </summary>
    Private Sub SavingCfg()
        Try
            Me.Invoke(New SavingCfgDelegate(AddressOf SavingCfg1))
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
