Namespace tienda_Sql
Partial Public Class FormMainMenu

    ' The menu items that neither a Tag nor the registration routines (FormMainMenu.Load) hook: each
    ' opens the screen its name stands for.

    Private Sub TSMenuItem_MM_Buy_初期数据录入_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Buy_初期数据录入.Click
        App.ShowForm(GetType(FormPurchaseDirect20))
    End Sub

    Private Sub TSMenuItem_MM_Buy_月报表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Buy_月报表.Click
        FormPucharseMonthReport.Show()
    End Sub

    Private Sub TSMenuItem_MM_Buy_进货统计_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Buy_进货统计.Click
        FormPucharseTotal.Show()
    End Sub

    Private Sub TSMenuItem_MM_Client_付款单_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_付款单.Click
        FormCustomerPay.Show()
    End Sub

    Private Sub TSMenuItem_MM_Client_付款单列表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_付款单列表.Click
        FormCustomerPayHis.Show()
    End Sub

    ' The customer import is the import screen (FormImportDatas, registered in App) on its
    ' customer page.
    Private Sub TSMenuItem_MM_Client_客户资料导入_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_客户资料导入.Click
        App.ShowForm(GetType(FormImportDatas))
    End Sub

    Private Sub TSMenuItem_MM_Client_查询发票_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_查询发票.Click
        FormOrdersList.Show()
    End Sub

    Private Sub TSMenuItem_MM_Client_欠款记录_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_欠款记录.Click
        FormCustometPayStatus.Show()
    End Sub

    Private Sub TSMenuItem_MM_Config_同步远程客户_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_同步远程客户.Click
        App.ShowForm(GetType(FormRemoteCustomer))
    End Sub

    Private Sub TSMenuItem_MM_Config_多点数据连接_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_多点数据连接.Click
        FormSQL_Muit.Show()
    End Sub

    Private Sub TSMenuItem_MM_Config_清除打印列表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_清除打印列表.Click
        Call New FormTaskList(_state.fsql).Show()
    End Sub

    ''' <summary>
    ''' Ends the other copies of this program that still run, not this one: a process whose main
    ''' module, or under Mono (where every program is mono) a word of its command line, is this
    ''' program's file.
    ''' </summary>
    Private Sub TSMenuItem_MM_Config_清除重复进程_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_清除重复进程.Click
        Dim current = Process.GetCurrentProcess()
        For Each p In Process.GetProcesses()
            If p.Id = current.Id Then Continue For
            Try
                Dim cmdline = $"/proc/{p.Id}/cmdline"
                Dim names = If(IO.File.Exists(cmdline), IO.File.ReadAllText(cmdline).Split(ChrW(0)), {p.MainModule.FileName})
                If names.Any(Function(n) String.Equals(IO.Path.GetFileName(n), AppName, StringComparison.OrdinalIgnoreCase)) Then p.Kill()
            Catch ex As Exception
                ' A system process, a copy that has just ended, or one of another user, stays as it is.
            End Try
        Next
    End Sub

    Private Sub TSMenuItem_MM_Config_高级_发送数据_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_高级_发送数据.Click
        FormSyncApp.Show()
    End Sub

    Private Sub TSMenuItem_MM_Finacial_往来货款管理_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Finacial_往来货款管理.Click
        FormPurchaseSupllierPay.Show()
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_保存最后位置_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_保存最后位置.Click
        TSMenuItem_MM_Help_主界面_保存最后位置.Checked = Not My.Settings.MainSaveLocation
        My.Settings.MainSaveLocation = TSMenuItem_MM_Help_主界面_保存最后位置.Checked
        ' 界面和权限初始化 restores these three at the next start.
        If WindowState = FormWindowState.Normal Then
            My.Settings.MainLocation = Location
            My.Settings.MainHeight = Height
            My.Settings.MainWidth = Width
        End If
        My.Settings.Save()
    End Sub

    Private Sub TSMenuItem_MM_Help_在线更新_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_在线更新.Click
        FormPos2017update.Show()
    End Sub

    Private Sub TSMenuItem_MM_Help_数据管理入口_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_数据管理入口.Click
        FormSpaceInfo.Show()
    End Sub

    Private Sub TSMenuItem_MM_Help_查看本公司最新促销_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_查看本公司最新促销.Click
        FormAD.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_Separator_IVA_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_Separator_IVA.Click
        ' Its Load reads the dates it is given: today's taxes.
        FormTaxTotal.date1 = Today
        FormTaxTotal.date2 = Today
        FormTaxTotal.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_商品经营历程_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_商品经营历程.Click
        FormHistoryProduct.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_按商品查询单据_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_按商品查询单据.Click
        FormProductStatsFromOrders.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_按销售员查询_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_按销售员查询.Click
        FormOrdersLstSelectByEmployee.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_月报表带客户税号_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_月报表带客户税号.Click
        FormReportMounthIvaDetalles.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_费用及收入_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_费用及收入.Click
        ' The default instance: FinancialAddForm and FinancialNameForm read its Model and restart its TimerChk.
        FinancialForm.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_调整中心_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_调整中心.Click
        FormCusTotalFix.Show()
    End Sub

    Private Sub TSMenuItem_MM_Inquiry_销售员提成_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_销售员提成.Click
        FormEmployeeComisions.Show()
    End Sub

    ' The language names are those of the language menu of the libraries (List多语言菜单).
    Private Sub TSMenuItem_MM_Language_正體中文_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_正體中文.Click
        MenuChangeLanguage(Me, "zh-CHT")
    End Sub

    Private Sub TSMenuItem_MM_Language_波兰语_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_波兰语.Click
        MenuChangeLanguage(Me, "pl")
    End Sub

    Private Sub TSMenuItem_MM_Language_英文_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_英文.Click
        MenuChangeLanguage(Me, "en")
    End Sub

    Private Sub TSMenuItem_MM_Orders_Client_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Orders_Client.Click
        FormCustomer.Show()
    End Sub

    Private Sub TSMenuItem_MM_Orders_PicOrder_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Orders_PicOrder.Click, TSMenuItem_MM_Orders_PicOrder2012.Click
        FormOrderPic2013.Show()
    End Sub

    Private Sub TSMenuItem_MM_Orders_Sync2012_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Orders_Sync2012.Click
        FormOrderPIC2010_SyncMod2.Show()
    End Sub

    Private Sub TSMenuItem_MM_Orders_SysMSG_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Orders_SysMSG.Click
        FormChatOnline.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_保质期查询_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_保质期查询.Click
        FormBaoZhiQi.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_库位商品存放管理_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_库位商品存放管理.Click
        FormWMSMain.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_库存总额_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_库存总额.Click
        FormAdvStockReport.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_折扣促销管理_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_折扣促销管理.Click
        FormPromotionManagement.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_查询_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_查询.Click
        FormStockAdmin.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_查询商品图片_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_查询商品图片.Click
        FormProductImage.Edit_Usercode = InputBox("请输入商品编号", "查询商品图片")
        FormProductImage.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_盘点机接口_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_盘点机接口.Click
        FormPDAProducts.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_远程查询_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_远程查询.Click
        FormRemoteStock.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_鞋类管理_尺寸_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_鞋类管理_尺寸.Click
        FormRopaSize.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_鞋类管理_服装Plus_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_鞋类管理_服装Plus.Click
        FormRopaMulti2.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_鞋类管理_生成条码_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_鞋类管理_生成条码.Click
        FormBarcode.Show()
    End Sub

    Private Sub TSMenuItem_MM_Stock_鞋类管理_颜色_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_鞋类管理_颜色.Click
        FormRopaColor.Show()
    End Sub

    ' In the "B" edition this button reads "图片下单 2012" (界面和权限初始化) and stands for the
    ' picture order; otherwise it is the simple ticket.
    Private Sub ToolStripButton_SimpleSale_Click(sender As Object, e As EventArgs) Handles ToolStripButton_SimpleSale.Click
        If My.Settings.REG.Length > 16 AndAlso My.Settings.REG.Substring(16, 1) = "B" Then
            FormOrderPic2013.Show()
        Else
            FormOrdersSimple.Show()
        End If
    End Sub

    ''' <summary>开单 Beta: the older sale screen.</summary>
    Private Sub 开单BetaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 开单BetaToolStripMenuItem.Click
        FormOrders_Style2.Show()
    End Sub

    Private Sub 成品条码经营历程ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 成品条码经营历程ToolStripMenuItem.Click
        FormPreBarcodeLog.Show()
    End Sub

    ''' <summary>The registration info opens the registration page of the settings, alone.</summary>
    Private Sub Label_RegInfo_Click(sender As Object, e As EventArgs) Handles Label_RegInfo.Click
        Dim f As New FormConfigOld
        f.TabControl1.TabPages.Clear()
        f.TabControl1.TabPages.Add(f.TabPageREG)
        f.Show()
    End Sub

    ''' <summary>Beside 发送数据 (FormSyncApp): the older picture and data screen of the same app.</summary>
    Private Sub TSMenuItem_MM_Config_高级_管理_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_高级_管理.Click
        FormProductPhotoImp.Show()
    End Sub

    ''' <summary>The program's downloads (the address 升级Dev opens).</summary>
    Private Sub TSMenuItem_MM_Help_下载_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_下载.Click
        Try
            Process.Start(CStr(TSMenuItem_MM_Help_升级Dev.Tag))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TSMenuItem_MM_Help_组装单_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_组装单.Click
        FormDensenPC.Show()
    End Sub

    ''' <summary>Remote help is the online support tool of the add-on programs.</summary>
    Private Sub TSMenuItem_MM_Help_远程协助_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_远程协助.Click
        在线客服ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>The closing timers end the main window once started (nothing starts them now).</summary>
    Private Sub Timer_close_Tick(sender As Object, e As EventArgs) Handles Timer_close.Tick, TimerAutoClose.Tick
        CType(sender, Timer).Stop()
        Close()
    End Sub

    ' ---------------------------------------------------------------- Orders

    ''' <summary>The network orders (GetNewOrders) from the sources the settings name.</summary>
    Private Sub 网络FTPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 网络FTPToolStripMenuItem.Click, 剪贴板ToolStripMenuItem.Click, ToolStripButtonSync.Click
        GetNewOrders()
    End Sub

    ' ---------------------------------------------------------------- Buy

    ''' <summary>
    ''' The purchase screen (its default instance, the one the product list, FormPuSelectEmp and the
    ''' stock screens fill) on a new purchase of the kind the item names (FormPurchase's kinds menu).
    ''' A return (入仓退货) is a purchase whose quantities its 反转数量列 turns negative.
    ''' </summary>
    Private Sub TSMenuItem_MM_Buy_商品入仓_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Buy_商品入仓.Click, ToolStripButton_Buy.Click, TSMenuItem_MM_Buy_入仓退货.Click
        进货单据(FormPurchase, FormPurchase.进货单ToolStripMenuItem)
    End Sub

    Private Sub TSMenuItem_MM_Buy_商品报废_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Buy_商品报废.Click
        进货单据(FormPurchase, FormPurchase.报损单ToolStripMenuItem)
    End Sub

    Private Sub 货运在途管理ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 货运在途管理ToolStripMenuItem.Click
        进货单据(FormPurchase, FormPurchase.运输在途ToolStripMenuItem)
    End Sub

    ' The new purchase that FormPurchase makes on its first timer tick is made at once, so its kind can be set.
    Private Shared Sub 进货单据(f As FormPurchase, kind As ToolStripMenuItem)
        f.Show()
        f.TimerNewTicket.Stop()
        f.BindingNavigatorAddNewItem.PerformClick()
        kind.PerformClick()
    End Sub

    ' ---------------------------------------------------------------- Inquiry: the charts (DORVOLIO.Winforms)

    Private Sub TSMenuItem_MM_Inquiry_月报表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_月报表.Click
        App.ShowForm(GetType(DORVOLIO.Winforms.FormOrdersCharts))
    End Sub

    ''' <summary>The business totals: the year's report, month by month.</summary>
    Private Sub TSMenuItem_MM_Inquiry_经营总计_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_经营总计.Click
        App.ShowForm(GetType(DORVOLIO.Winforms.FormOrdersYearsCharts))
    End Sub

    ''' <summary>The year's summary: each month's turnover against its target.</summary>
    Private Sub TSMenuItem_MM_Inquiry_总表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Inquiry_总表.Click
        App.ShowForm(GetType(DORVOLIO.Winforms.FormTurnoverTask))
    End Sub

    ''' <summary>The daily report's number on its print: the setting of the settings' box 打印日报表编码 (Arqueo).</summary>
    Private Sub 打印日报表编码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印日报表编码ToolStripMenuItem.Click
        My.Settings.Arqueo = Not My.Settings.Arqueo
        打印日报表编码ToolStripMenuItem.Checked = My.Settings.Arqueo
        My.Settings.Save()
    End Sub

    ''' <summary>The customers' overdue debts, as the reminders (FormAlert) open them.</summary>
    Private Sub TSMenuItem_MM_Client_过期应收款_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Client_过期应收款.Click
        ShowPassDateNeedPay = True
        FormCustometPayStatus.Show()
    End Sub

    ''' <summary>The server's product table copied into Products_Bak_(time), as 系统健康检查's 备份商品表 does.</summary>
    Private Sub TSMenuItem_MM_Stock_备份远程商品表_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Stock_备份远程商品表.Click
        MsgBox(CType(App.serviceProvider.GetService(GetType(DORVOLIO.Services.Connector)), DORVOLIO.Services.Connector).备份商品表(_公共.appSetting.DSID))
    End Sub

    ' ---------------------------------------------------------------- Language

    ' The culture names of the language menu of the libraries (List多语言菜单); "zh" is Chinese.
    Private Sub TSMenuItem_MM_Language_中文_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_中文.Click, ToolStripButton_langCHS.Click
        MenuChangeLanguage(Me, "zh")
    End Sub

    Private Sub TSMenuItem_MM_Language_Spainsh_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_Spainsh.Click, ToolStripButton_langES.Click
        MenuChangeLanguage(Me, "es-ES")
    End Sub

    Private Sub TSMenuItem_MM_Language_法语_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_法语.Click
        MenuChangeLanguage(Me, "fr")
    End Sub

    Private Sub 意大利语ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 意大利语ToolStripMenuItem.Click
        MenuChangeLanguage(Me, "it")
    End Sub

    Private Sub 加泰罗尼亚语CatalàToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 加泰罗尼亚语CatalàToolStripMenuItem.Click
        MenuChangeLanguage(Me, "ca")
    End Sub

    Private Sub 德语DeutschToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 德语DeutschToolStripMenuItem.Click
        MenuChangeLanguage(Me, "de")
    End Sub

    Private Sub 葡萄牙语ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 葡萄牙语ToolStripMenuItem.Click
        MenuChangeLanguage(Me, "pt")
    End Sub

    ''' <summary>The app data's compression (FormSyncApp's 压缩数据文件: dsorder2013.db3 into db.zip).</summary>
    Private Sub 测试压缩数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 测试压缩数据ToolStripMenuItem.Click
        FormSyncApp.Show()
        FormSyncApp.压缩数据文件ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub TSMenuItem_MM_Language_退出_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Language_退出.Click
        Close()
    End Sub

    ' ---------------------------------------------------------------- Help: the main screen

    Private Sub TSMenuItem_MM_Help_主界面_快捷菜单_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_快捷菜单.Click
        TSMenuItem_MM_Help_主界面_快捷菜单.Checked = Not TSMenuItem_MM_Help_主界面_快捷菜单.Checked
        ToolStrip1.Visible = TSMenuItem_MM_Help_主界面_快捷菜单.Checked
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_背景_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_背景.Click
        My.Settings.BG = Not My.Settings.BG
        My.Settings.Save()
        设定背景()
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_设置背景_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_设置背景.Click
        If OpenFileDialogIMG.ShowDialog() <> DialogResult.OK Then Return
        My.Settings.MainBG = OpenFileDialogIMG.FileName
        My.Settings.BG = True
        My.Settings.Save()
        设定背景()
    End Sub

    ' The two tool strips are bound to MainToolStrip1Dock (saved, and read at the next start); both are moved now.
    Private Sub 快捷菜单方位(dock As DockStyle)
        My.Settings.MainToolStrip1Dock = dock
        My.Settings.Save()
        ToolStrip1.Dock = dock
        ToolStripEx.Dock = dock
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_快捷菜单方位_上_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_快捷菜单方位_上.Click
        快捷菜单方位(DockStyle.Top)
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_快捷菜单方位_下_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_快捷菜单方位_下.Click
        快捷菜单方位(DockStyle.Bottom)
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_快捷菜单方位_左_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_快捷菜单方位_左.Click
        快捷菜单方位(DockStyle.Left)
    End Sub

    Private Sub TSMenuItem_MM_Help_主界面_快捷菜单方位_右_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Help_主界面_快捷菜单方位_右.Click
        快捷菜单方位(DockStyle.Right)
    End Sub

    ' ---------------------------------------------------------------- Help: add-on tools

    Private Sub 修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem.Click
        DORVOLIO.ClassTools.修复时间格式()
    End Sub

    Private Sub ButtonTVQS_Click(sender As Object, e As EventArgs) Handles ButtonTVQS.Click
        DORVOLIO.ClassTools.启动teamviewerQS(ToolStripProgressBar_UpdateNewV, ToolStripStatusLabel_UpdateInfo)
    End Sub

    ' ---------------------------------------------------------------- Help: the settings file (ClassIniCfgs)

    ''' <summary>A backup slot (列出配置备份 keeps the backup's folder in its Tag) restores that backup.</summary>
    Private Sub ToolStripMenuItem配置文件_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem配置文件1.Click, ToolStripMenuItem配置文件2.Click, ToolStripMenuItem配置文件3.Click, ToolStripMenuItem配置文件4.Click, ToolStripMenuItem配置文件5.Click, ToolStripMenuItem配置文件6.Click, ToolStripMenuItem配置文件7.Click, ToolStripMenuItem配置文件8.Click, ToolStripMenuItem配置文件9.Click, ToolStripMenuItem配置文件10.Click
        ClassIniCfgs.replaceIni(CStr(CType(sender, ToolStripItem).Tag))
    End Sub

    Private Sub 重做今日备份ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 重做今日备份ToolStripMenuItem.Click
        ClassIniCfgs.Autobakini(10, True)
        列出配置备份()
    End Sub

    Private Sub 从2013升级配置文件ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 从2013升级配置文件ToolStripMenuItem1.Click
        ClassIniCfgs.Fun从老版本2013升级配置文件()
    End Sub

    Private Sub 从老版本升级配置文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 从老版本升级配置文件ToolStripMenuItem.Click
        ClassIniCfgs.Fun从老版本升级配置文件()
    End Sub

    Private Sub 打开备份文件夹ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开备份文件夹ToolStripMenuItem.Click
        ClassIniCfgs.OpenDirIni()
    End Sub

    Private Sub 当前配置文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 当前配置文件ToolStripMenuItem.Click
        ClassIniCfgs.打开当前配置文件()
    End Sub

    Private Sub Net46版本配置文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Net46版本配置文件ToolStripMenuItem.Click
        ClassIniCfgs.打开Net40版本配置文件()
    End Sub

    Private Sub Net20版本配置文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Net20版本配置文件ToolStripMenuItem.Click
        ClassIniCfgs.打开Net20版本配置文件()
    End Sub

    ''' <summary>The settings folder of the older program (延迟加载事件 enables the item where it exists).</summary>
    Private Sub 配置文件ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 配置文件ToolStripMenuItem1.Click
        ClassIniCfgs.打开当前配置文件旧()
    End Sub

    ''' <summary>The log panel that init adds hidden to the form (ModuleMain.UcLog1).</summary>
    Private Sub menu日志_Click(sender As Object, e As EventArgs) Handles menu日志.Click
        UcLog1.Show()
        UcLog1.BringToFront()
    End Sub

End Class
End Namespace
