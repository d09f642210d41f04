' Reads saved settings at startup and uses them to set up the main menu form's look, which menu
' items show, and what opens automatically. 设定外观 applies fonts, registers the toolbars and
' plugins, toggles items, loads the background through 设定背景 and ends with 延迟加载事件. 延迟加载事件 enables
' the config-import items, refreshes the backup list through 列出配置备份, and may open the expiry,
' expiry-clearing or sales windows. 界面和权限初始化 restores window geometry, applies Rights and hides
' menu groups chosen by one character of the REG string, recording the final title in oem_ver. The
' remaining init methods set the version label, customer display, timers, print server and printer
' configuration.
Imports System.IO
Imports FreeSql
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.ServiceProcess
Imports Renci.SshNet
Imports System.Management
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports System.Security.AccessControl
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb
Imports DORVOLIO.Extensions
Imports DORVOLIO.Services
Imports Logic

Namespace tienda_Sql
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fonts, registrations and settings-driven visibility are applied before 延迟加载事件 runs, so the
    ''' 保质期查询 item it may click already has its final visibility from ShiPinBaoZhiQi.
    ''' </summary>
    Public Sub 设定外观()
        设定外观主线程()

        ' Both bars use the dynamic font one point above OrdersToolBarFontsize, so a setting of 10
        ' gives 11-point menus.
        MenuStrip_MainMenu.Font = New Font(App.动态字体(), My.Settings.OrdersToolBarFontsize + 1)
        ToolStrip1.Font = New Font(App.动态字体(), My.Settings.OrdersToolBarFontsize + 1)

        新接口工具条注册()
        插件注册()
        快捷按钮功能注册()
        其他附加功能工具条注册()

        注册消息()
        ' The parking in/out buttons appear only when exParkingSystem is on.
        ToolStripButtonFormParkingIn.Visible = My.Settings.exParkingSystem
        ToolStripButtonFormParkingOut.Visible = My.Settings.exParkingSystem
        ' The Spanish button shows only while the first ticket language is unset, as either an
        ' empty string or "0"; init4 later turns the empty case into "0", so both mean the same
        ' default.
        ToolStripButton_langES.Visible = My.Settings.PrintTicketLang1.Length = 0 OrElse My.Settings.PrintTicketLang1 = "0"
        ' Only the exact spellings "IVA" and "iva" become the configured tax name; a label
        ' containing "Iva" would keep it.
        TSMenuItem_MM_Inquiry_Separator_IVA.Text = TSMenuItem_MM_Inquiry_Separator_IVA.Text.Replace("IVA", Sys_Default_TaxName).Replace("iva", Sys_Default_TaxName)
        ' With no PUNTOServer address, remote-customer sync stays disabled because it has no
        ' server to use.
        If My.Settings.PUNTOServer.Length = 0 Then
            TSMenuItem_MM_Config_同步远程客户.Enabled = False
        End If

        ' The news box starts hidden and empty on every start.
        RichTextBoxNews.Visible = False
        RichTextBoxNews.Text = ""

        设定背景()

        ' Set after the background image, so the back colour shows only where no image covers the
        ' form.
        If isdsds Then
            BackColor = Color.LightBlue
        End If
        ' The same ShiPinBaoZhiQi setting also decides, in 延迟加载事件, whether expired products open
        ' this item automatically.
        TSMenuItem_MM_Stock_保质期查询.Visible = My.Settings.ShiPinBaoZhiQi
        延迟加载事件()
    End Sub

    ''' <summary>The background of the main screen (Help > 主界面 > 背景 / 设置背景).</summary>
    Sub 设定背景()
        ' The menu tick follows the BG setting, so the menu and the screen agree.
        TSMenuItem_MM_Help_主界面_背景.Checked = My.Settings.BG
        If My.Settings.BG Then
            Try
                ' A custom MainBG file wins; otherwise Images\img22.jpg under AppPath is tried; if
                ' neither exists the current BackgroundImage is kept.
                If File.Exists(My.Settings.MainBG) Then
                    ' FileShare.Delete lets the file be deleted while it is open, and copying into
                    ' a new Bitmap leaves the image independent of the stream that Using closes.
                    Using fs = New FileStream(My.Settings.MainBG, FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                        ' A file that cannot be decoded is ignored and leaves the current
                        ' background unchanged.
                        Try
                            Using img = Image.FromStream(fs)
                                BackgroundImage = New Bitmap(img)
                            End Using
                        Catch ex As Exception

                        End Try
                    End Using
                Else
                    If File.Exists(AppPath & "\Images\img22.jpg") Then
                        Using fs = New FileStream(AppPath & "\Images\img22.jpg", FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                            Try
                                Using img = Image.FromStream(fs)
                                    BackgroundImage = New Bitmap(img)
                                End Using
                            Catch ex As Exception

                            End Try
                        End Using
                    End If
                End If

            Catch ex As Exception
                ' Only errors outside the decode step, such as failing to open the file, fall back
                ' to the embedded Main_bg resource.
                BackgroundImage = My.Resources.Main_bg
            End Try
        Else
            ' Turning BG off clears the image entirely.
            BackgroundImage = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The backups of the settings (ClassIniCfgs.Autobakini, Bakup\ini.bak_*) in the ten slots of
    ''' 恢复配置文件; a missing Bakup folder leaves them hidden.
    ''' </summary>
    Sub 列出配置备份()
        ' If the Bakup folder is missing, GetDirectories throws, the outer Catch absorbs it, and
        ' all ten slots stay hidden.
        Try
            ' All slots are hidden first, so entries left over from an earlier call vanish when
            ' fewer backups exist now.
            ToolStripMenuItem配置文件1.Visible = False
            ToolStripMenuItem配置文件2.Visible = False
            ToolStripMenuItem配置文件3.Visible = False
            ToolStripMenuItem配置文件4.Visible = False
            ToolStripMenuItem配置文件5.Visible = False
            ToolStripMenuItem配置文件6.Visible = False
            ToolStripMenuItem配置文件7.Visible = False
            ToolStripMenuItem配置文件8.Visible = False
            ToolStripMenuItem配置文件9.Visible = False
            ToolStripMenuItem配置文件10.Visible = False
            ' The search matches directories, not files, named ini.bak_* directly under Bakup.
            Dim bak = My.Computer.FileSystem.GetDirectories(Path.Combine(AppPath, "Bakup"), FileIO.SearchOption.SearchTopLevelOnly, "ini.bak_*")
            ' Only the first ten matches are used; with 12 backups, k1 values 10 and 11 hit no
            ' Case. Each slot gets the folder name as its text and the full path in Tag.
            For k1 = 0 To bak.Count - 1
                Try
                    Select Case k1
                        Case 0
                            ToolStripMenuItem配置文件1.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件1.Tag = bak(k1)
                            ToolStripMenuItem配置文件1.Visible = True
                        Case 1
                            ToolStripMenuItem配置文件2.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件2.Tag = bak(k1)
                            ToolStripMenuItem配置文件2.Visible = True
                        Case 2
                            ToolStripMenuItem配置文件3.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件3.Tag = bak(k1)
                            ToolStripMenuItem配置文件3.Visible = True
                        Case 3
                            ToolStripMenuItem配置文件4.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件4.Tag = bak(k1)
                            ToolStripMenuItem配置文件4.Visible = True
                        Case 4
                            ToolStripMenuItem配置文件5.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件5.Tag = bak(k1)
                            ToolStripMenuItem配置文件5.Visible = True
                        Case 5
                            ToolStripMenuItem配置文件6.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件6.Tag = bak(k1)
                            ToolStripMenuItem配置文件6.Visible = True
                        Case 6
                            ToolStripMenuItem配置文件7.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件7.Tag = bak(k1)
                            ToolStripMenuItem配置文件7.Visible = True
                        Case 7
                            ToolStripMenuItem配置文件8.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件8.Tag = bak(k1)
                            ToolStripMenuItem配置文件8.Visible = True
                        Case 8
                            ToolStripMenuItem配置文件9.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件9.Tag = bak(k1)
                            ToolStripMenuItem配置文件9.Visible = True
                        Case 9
                            ToolStripMenuItem配置文件10.Text = Path.GetFileName(bak(k1))
                            ToolStripMenuItem配置文件10.Tag = bak(k1)
                            ToolStripMenuItem配置文件10.Visible = True
                    End Select
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each block has its own Try, so a failure in one, such as the expiry query, does not stop the
    ''' later ones.
    ''' </summary>
    Sub 延迟加载事件()
        账套名称()

        Try
            ' LocalUserAppDataPath ends in company, product and version folders; going up three
            ' levels reaches the local application-data root, where another program's folder is
            ' checked to enable the import items.
            Dim strtmp = System.Windows.Forms.Application.LocalUserAppDataPath
            Dim a = Path.GetDirectoryName(Path.GetDirectoryName(Path.GetDirectoryName(strtmp)))
            配置文件ToolStripMenuItem1.Enabled = Directory.Exists(Path.Combine(a, "quarelix_Rennono_Informatica,C"))
            从2013升级配置文件ToolStripMenuItem1.Enabled = 配置文件ToolStripMenuItem1.Enabled

            ' Marker text files in AppTemp or AppPath decide which configuration-upgrade items are
            ' enabled.
            Net46版本配置文件ToolStripMenuItem.Enabled = File.Exists(AppTemp & "\" & AppName & ".net46.txt")
            Net20版本配置文件ToolStripMenuItem.Enabled = File.Exists(AppTemp & "\" & AppName & ".net2.0.txt") OrElse File.Exists(AppPath & "\" & AppName & ".net2.0.txt")
            ' Upgrading from the old version needs both the net46 marker and a net2.0 marker in
            ' either folder; without the net46 marker it is always disabled.
            If Net46版本配置文件ToolStripMenuItem.Enabled Then
                从老版本升级配置文件ToolStripMenuItem.Enabled = File.Exists(AppTemp & "\" & AppName & ".net2.0.txt") OrElse File.Exists(AppPath & "\" & AppName & ".net2.0.txt")
                ' When REG is empty and an old configuration can be upgraded, sd starts on a
                ' thread-pool task that is not awaited.
                If String.IsNullOrEmpty(My.Settings.REG) AndAlso 从老版本升级配置文件ToolStripMenuItem.Enabled Then
                    Task.Run(AddressOf sd)
                End If
            Else
                从老版本升级配置文件ToolStripMenuItem.Enabled = False
            End If
            列出配置备份()
        Catch ex As Exception

        End Try
        Try
            If My.Settings.ShiPinBaoZhiQi Then

                Dim today = Now.Date.FirstSecond
                ' ProductName4 is read as a date, and products whose date falls on or before
                ' today's start count as expired.
                Dim expirationProin = (From a In _state.fsql.Select(Of ProductsLite)()
                          Where Not String.IsNullOrEmpty(a.ProductName4) AndAlso Convert.ToDateTime(a.ProductName4) <= today)
                ' Count runs the query, and a single expired product is enough to open the expiry
                ' report through its menu item's Click handler.
                Dim ps = expirationProin.Count()
                If ps > 0 Then
                    TSMenuItem_MM_Stock_保质期查询.PerformClick()
                End If

            End If
        Catch ex As Exception

        End Try
        Try
            ' With automatic clearing of expiry dates on, the expiry-date form opens at startup.
            If My.Settings.ProductAutoClearExipDtoDate Then
                FormProductExipDate.Show()
            End If
        Catch ex As Exception

        End Try

        ' With the order-list right and AutoOpenSaleWindow on, the main window minimizes and the
        ' sales form opens in front.
        If AuthoritysOld.OrderList AndAlso My.Settings.AutoOpenSaleWindow Then
            WindowState = FormWindowState.Minimized
            Try
                FormOrders.Show()
                FormOrders.Activate()
                Task.Run(Async Function() As Task
                             Try

                             Catch ex As Exception

                             End Try
                         End Function)
            Catch ex As Exception
                ' Any failure opening the sales form shows a message box; the exception text
                ' appears only when DebugDispSQL is on.
                If My.Settings.DebugDispSQL Then
                    MsgBox("DelRows" & ex.Message)
                End If
                MsgBox("DEMO EXP")
            End Try
        End If
    End Sub


    Sub 界面和权限初始化()
        ' Without a saved location the form opens maximized; otherwise the saved size and position
        ' are restored.
        If Not My.Settings.MainSaveLocation Then
            WindowState = FormWindowState.Maximized
        Else
            Height = My.Settings.MainHeight
            Width = My.Settings.MainWidth
            Location = My.Settings.MainLocation
            ' Negative coordinates are clamped to 10 so the window starts on screen; a saved (-8,
            ' 120) becomes (10, 120).
            If Top < 0 Then Top = 10
            If Left < 0 Then Left = 10
        End If


        ' The title is built first so that edition cases below can replace it before oem_ver
        ' records it.
        Text = 主界面流程.系统标题(Text)
        Rights()
        ' The sync button is only ever switched on here, when DianHuoFTP is set, and is never
        ' hidden by this method.
        If My.Settings.DianHuoFTP.Length > 0 Then
            ToolStripButtonSync.Visible = True
        End If

        Try
            ' The REG string must be longer than 16 characters; the character at index 16 picks
            ' which menu groups are hidden, and any other value leaves the menus unchanged.
            If My.Settings.REG.Length > 16 Then
                Select Case My.Settings.REG.Substring(16, 1)
                    Case "B"
                        ToolStripButton_Financial.Visible = False
                        TSMenuItem_MM_Finacial.Visible = False
                        TSMenuItem_MM_Config_同步远程客户.Visible = False
                        TSMenuItem_MM_Inquiry_费用及收入.Visible = False
                        TSMenuItem_MM_Stock_鞋类管理.Visible = False
                        TSMenuItem_MM_Buy.Visible = False

                        TSMenuItem_MM_Buy.Visible = False
                        ToolStripButton_SimpleSale.Visible = True
                        If My.Settings.Language = "es-ES" Then
                            ToolStripButton_SimpleSale.Text = "Pedir según fotos 2012"
                        Else
                            ToolStripButton_SimpleSale.Text = "图片下单 2012"
                        End If
                    Case "G"
                        Text = "zalsarex Standard"
                        TSMenuItem_MM_Config_多点数据连接.Visible = False
                        TSMenuItem_MM_Config_同步远程客户.Visible = False
                        TSMenuItem_MM_Config_高级.Visible = False
                        TSMenuItem_MM_Stock_盘点机接口.Visible = False
                        TSMenuItem_MM_Orders_PicOrder2012.Visible = False
                        TSMenuItem_MM_Orders_PicOrder.Visible = False
                        TSMenuItem_MM_Orders_SysMSG.Visible = False
                        ToolStripStatusLabel_UpdateInfo.Visible = False
                        TSMenuItem_MM_Help_在线更新.Visible = False
                        TSMenuItem_MM_Help_升级Dev.Visible = False
                        TSMenuItem_MM_Help_主界面.Visible = False
                    Case "Z"
                        Text = "安胜代理 TEL 900000000   Standard"
                        TSMenuItem_MM_Config_多点数据连接.Visible = False
                        TSMenuItem_MM_Config_同步远程客户.Visible = False
                        TSMenuItem_MM_Config_高级.Visible = False
                        TSMenuItem_MM_Stock_盘点机接口.Visible = False
                        TSMenuItem_MM_Orders_PicOrder2012.Visible = False
                        TSMenuItem_MM_Orders_PicOrder.Visible = False
                        TSMenuItem_MM_Orders_SysMSG.Visible = False
                        ToolStripStatusLabel_UpdateInfo.Visible = False
                        TSMenuItem_MM_Help_在线更新.Visible = False
                        TSMenuItem_MM_Help_升级Dev.Visible = False
                        TSMenuItem_MM_Help_主界面.Visible = False
                    Case "2"
                        ' ToolStripManager settings are application-wide, so this case changes the
                        ' rendering of every tool strip, not only this form's.
                        ToolStripManager.RenderMode = ToolStripManagerRenderMode.System
                        ToolStripManager.VisualStylesEnabled = False
                        TSMenuItem_MM_Config_多点数据连接.Visible = False
                        TSMenuItem_MM_Config_同步远程客户.Visible = False
                        TSMenuItem_MM_Config_高级.Visible = False
                        TSMenuItem_MM_Stock_盘点机接口.Visible = False
                        TSMenuItem_MM_Orders_PicOrder2012.Visible = False
                        TSMenuItem_MM_Orders_PicOrder.Visible = False
                        TSMenuItem_MM_Orders_SysMSG.Visible = False
                        ToolStripStatusLabel_UpdateInfo.Visible = False
                        TSMenuItem_MM_Help_在线更新.Visible = False
                        TSMenuItem_MM_Help_升级Dev.Visible = False
                        TSMenuItem_MM_Help_主界面.Visible = False

                        TSMenuItem_MM_Inquiry_交班结算.Visible = False
                        TSMenuItem_MM_Inquiry_按销售员查询.Visible = False
                        TSMenuItem_MM_Inquiry_销售员提成.Visible = False
                        TSMenuItem_MM_Inquiry_销售员提成2.Visible = False
                        TSMenuItem_MM_Inquiry_商品经营历程.Visible = False
                        TSMenuItem_MM_Inquiry_应收应付.Visible = False
                        TSMenuItem_MM_Inquiry_费用及收入.Visible = False
                        TSMenuItem_MM_Inquiry_按商品查询单据.Visible = False
                        TSMenuItem_MM_Inquiry_总表.Visible = False
                        TSMenuItem_MM_Buy_处理分机点货数据.Visible = False
                        TSMenuItem_MM_Orders_PicOrder2012.Visible = False
                        TSMenuItem_MM_Orders_PicOrder.Visible = False
                        TSMenuItem_MM_Orders_Sync2012.Visible = False
                        TSMenuItem_MM_Help_升级Dev.Visible = False

                        ToolStripStatusLabel_UpdateInfo.Visible = False
                        ToolStripStatusLabel_Ver.Visible = False


                    Case "1"
                        TSMenuItem_MM_Config_多点数据连接.Visible = False
                        TSMenuItem_MM_Config_同步远程客户.Visible = False
                        TSMenuItem_MM_Config_高级.Visible = False
                        TSMenuItem_MM_Stock_盘点机接口.Visible = False
                        TSMenuItem_MM_Orders_PicOrder2012.Visible = False
                        TSMenuItem_MM_Orders_PicOrder.Visible = False
                        TSMenuItem_MM_Orders_SysMSG.Visible = False
                        ToolStripStatusLabel_UpdateInfo.Visible = False
                        TSMenuItem_MM_Help_在线更新.Visible = False
                        TSMenuItem_MM_Help_升级Dev.Visible = False
                        TSMenuItem_MM_Help_主界面.Visible = False
                    Case Else

                End Select
                ' oem_ver is set whenever REG is long enough, taking the title after any override
                ' by the cases above.
                oem_ver = Text
            End If
        Catch ex As Exception

        End Try
        Try
            ' The status bar shows the time at which this method ran.
            ToolStripStatusLabel_Datetime.Text = Now.ToString
        Catch ex As Exception

        End Try
    End Sub
    Sub init4()
        ' The version label joins the two-digit month of the running executable's last write time
        ' with the two-digit day of AppPath\AppName's last write time; March and the 5th give
        ' "0305".
        ToolStripStatusLabel_Ver.Text = My.Computer.FileSystem.GetFileInfo(System.Diagnostics.Process.GetCurrentProcess.MainModule.FileName).LastWriteTime.Month.ToString.PadLeft(2, "0"c) & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Day.ToString.PadLeft(2, "0"c)
        ' Finished-product barcode management stays enabled only when NewVV is exactly "->".
        If My.Settings.NewVV <> "->" Then
            TSMenuItem_MM_Stock_成品条码管理.Enabled = False
        End If
        If My.Settings.Language = "es-ES" Then
            TSMenuItem_MM_Inquiry_总表.Visible = False
            chgLabelText(ToolStripStatusLabel_UpdateInfo, "Version.")
        Else
            chgLabelText(ToolStripStatusLabel_UpdateInfo, "版本")
        End If

        ' An empty ticket language is stored as "0", the same default that 设定外观 already accepts.
        If My.Settings.PrintTicketLang1.Length = 0 Then
            My.Settings.PrintTicketLang1 = "0"
        End If
        ' When 云检查 returns true, the network status label is hidden.
        If ClassDDNS.云检查() Then
            ToolStripStatusLabel_Network.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sends the normal state to the customer display and, under es-ES, sets the Spanish
    ''' system-info caption in msg_1.
    ''' </summary>
    Sub init5_DSP()
        外设.客户显示屏(客显信息.正常, Nothing)

        If My.Settings.Language = "es-ES" Then
            msg_1 = "Info de sistema"
        Else

        End If
    End Sub
    ''' <summary>
    ''' Timers start before the simple product sync loads; the print server, when
    ''' AutoStartPrintServer is set, starts through its menu item's own Click handler, just like a
    ''' manual click.
    ''' </summary>
    Sub init6定时器和商品同步()
        setTimers()

        loadSyncSimple()

        If My.Settings.AutoStartPrintServer Then
            打印服务器ToolStripMenuItem.PerformClick()
        End If
    End Sub

    Sub InitloadCfg()
        initTimerFontSizeGo()
        ' With UseLocalPrinter the ED printer comes from My.Settings; otherwise it is read from
        ' the configLocal key PrinterED, with an empty default.
        If My.Settings.UseLocalPrinter Then
            Class_ESC_POS.CFG_PrinterED = My.Settings.PrinterED
        Else
            Class_ESC_POS.CFG_PrinterED = ConfigLocalOld.load_configLocalStr("PrinterED", "ED打印机", "", "configLocal")
        End If
        ' The shop's setting that the sale's ticket reads from cfgs, stored with its default.
        ConfigLocalOld.load_configLocal("OrdersAutoPrintGiftTicket", "自动出礼品兑换单", False, "configLocal")

        ' The log control is hidden before it is added to Controls, so it does not appear over the
        ' form until something shows it.
        UcLog1.Visible = False
        Controls.Add(UcLog1)
    End Sub
End Class
End Namespace
