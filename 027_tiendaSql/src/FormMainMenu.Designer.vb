Namespace tienda_Sql
Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMainMenu))
        Me.MenuStrip_MainMenu = New System.Windows.Forms.MenuStrip()
        Me.TSMenuItem_MM_Orders = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Order = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Orders_OrderList = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Orders_OrderPList = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Orders_Client = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.退货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.导入网络订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网络FTPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.剪贴板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小程序网站APPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.外部数据接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.U8接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FX接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.博讯接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amazon接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.团购客户接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cus01接口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormSageMain = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormSaveB2B = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormRalletro = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormAppSqlite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.摄像头截屏扫码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.广告副屏ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.订单分发中心ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.接收下级分机数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_NewJALVITIA = New System.Windows.Forms.ToolStripMenuItem()
        Me.优惠券管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Orders_PicOrder2012 = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片下单4张图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_PicOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Sync2012 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Separator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.开单BetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_SysMSG = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Orders_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_商品入仓 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Buy_进货记录 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Buy_挂单列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Buy_供应商 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_入仓退货 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_商品调拨 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_商品报废 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_还款管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_进货统计 = New System.Windows.Forms.ToolStripMenuItem()
        Me.货运在途管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_月报表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Buy_处理分机点货数据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Buy_Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Buy_初期数据录入 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormPriceComparisonFull = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormPriceBatchUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_商品列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_商品列表设置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_远程查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.智能添加商品数据需网络ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Stock_类别列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_StripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Stock_库存数量 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_库存报警采购计划 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_保质期查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_折扣促销管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Stock_库位商品存放管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_库存总额 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_鞋类管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_鞋类管理_生成条码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_鞋类管理_颜色 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_鞋类管理_尺寸 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_鞋类管理_服装Plus = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Stock_盘点机接口 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_成品条码管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.成品条码库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成品条码经营历程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.便捷打印条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_查询商品图片 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Stock_Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Stock_备份远程商品表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.最近更新的商品列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片导入导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.云端ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_客户列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Client_付款单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_付款单列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_欠款记录 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_查询发票 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_过期应收款 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Client_客户资料导入 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Client_代金券 = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户消费趋势ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.发票IVA详单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFormInvoiceSerial = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormAnalysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Finacial = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Finacial_往来货款管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_日报表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_Separator_IVA = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_月报表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_月报表带客户税号 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_内部报表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_万能查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormReportAdvance = New System.Windows.Forms.ToolStripMenuItem()
        Me.特殊报表功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印日报表编码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormOrdersEdited = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFormSettlements = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Inquiry_类别销售排行榜 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_销售排行榜 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Inquiry_交班结算 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_按销售员查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_销售员提成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_销售员提成2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu销售员提成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据处理人员统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_商品经营历程 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_应收应付 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_费用及收入 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_按商品查询单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_经营总计 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_总表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Inquiry_调整中心 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Inquiry_自定义查询 = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统健康检查ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_MainMenu_1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Config = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_设置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Config_身份管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Config_网络数据库 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Config_多点数据连接 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_同步远程客户 = New System.Windows.Forms.ToolStripMenuItem()
        Me.同步远程供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_高级 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_高级_发送数据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_高级_管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_高级_VIP消费记录 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.推车管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.停车小票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.停车收费查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量缩小图片测试版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CODEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Config_清除重复进程 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_清除打印列表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Config_页面设置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu其他设置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_MainMenu_2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Login = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_中文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_Spainsh = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_法语 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_英文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_正體中文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_波兰语 = New System.Windows.Forms.ToolStripMenuItem()
        Me.意大利语ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.加泰罗尼亚语CatalàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.德语DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.葡萄牙语ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Language_退出 = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试压缩数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提醒中心ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_帮助 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线帮助系统HelpOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_WhatsNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Help_锁定系统 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_访问主页 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_远程协助 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_在线更新 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_升级Dev = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_联络我们 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_关于 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMenuItem_MM_Help_主界面 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_背景 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_设置背景 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_上 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_下 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_左 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_右 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_主界面_保存最后位置 = New System.Windows.Forms.ToolStripMenuItem()
        Me.插件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_数据管理入口 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_组装单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_下载 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_查看本公司最新促销 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_附加程序 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenuItem_MM_Help_附加程序_西汉汉西字典 = New System.Windows.Forms.ToolStripMenuItem()
        Me.组策略限制程序执行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.同步时间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.禁用控制面板时间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.远程功能检测ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.光影魔术手ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报表设计器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Brother闪灯故障复位步骤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小票打印机NVLogo图片工具下载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.强力修复ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线客服ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表格处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.恢复配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem配置文件10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.重做今日备份ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.从2013升级配置文件ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.从老版本升级配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menu日志 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.打开备份文件夹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.当前配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Net46版本配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Net20版本配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.配置文件ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.调试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新版设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpgradePackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu附加 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_SimpleSale = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Sale = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_SaleReturns = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Buy_初期数据录入 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Buy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Client = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Product = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSync = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_M1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Punto = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Financial = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Report = New System.Windows.Forms.ToolStripButton()
        Me.btnexeReoGridEditor = New System.Windows.Forms.ToolStripButton()
        Me.ButtonTVQS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_M2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Config = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_M3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_langES = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_langCHS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Exit = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.TransStringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jalvitiaDataSet = New jalvitiaDataSet()
        Me.RichTextBoxNews = New System.Windows.Forms.RichTextBox()
        Me.TimerAutoClose = New System.Windows.Forms.Timer(Me.components)
        Me.Label_RegInfo = New System.Windows.Forms.Label()
        Me.Timer_close = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripStatusLabel_sysinfoTxt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_employyeTxt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_EmployeeName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_DateTimeTxt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Datetime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_DBnameTxt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_DBname = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_UpdateInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Ver = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar_UpdateNewV = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel_Network = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_VIPserverStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_AutoBakInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip_Down = New System.Windows.Forms.StatusStrip()
        Me.lbStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip服务状态 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.自动启动打印服务器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日志1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日志2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IP地址ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印服务器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印服务器编号TextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.txt打印说明 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel_DDNS_Refresh = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelComBarcode = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusSyncProducts = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelLoginTimeout = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lb初始化 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status网速 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TimerLectorSerialPort = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefreshDiaohuodan = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRepeatChkNewOrder = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerChkWebPrint = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripEx = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonFormParkingIn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFormParkingOut = New System.Windows.Forms.ToolStripButton()
        Me.btnFormPurchaseDirect20 = New System.Windows.Forms.ToolStripButton()
        Me.btnFormMiniWebAPP = New System.Windows.Forms.ToolStripButton()
        Me.btnFormCheckError = New System.Windows.Forms.ToolStripButton()
        Me.btnFormSeller = New System.Windows.Forms.ToolStripButton()
        Me.btnFormMiniUsers = New System.Windows.Forms.ToolStripButton()
        Me.btnFormSpecList = New System.Windows.Forms.ToolStripButton()
        Me.btnFormPromotions = New System.Windows.Forms.ToolStripButton()
        Me.btnFormReport2020 = New System.Windows.Forms.ToolStripButton()
        Me.btnFormDI = New System.Windows.Forms.ToolStripButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnPlus1 = New System.Windows.Forms.Button()
        Me.btnPlus2 = New System.Windows.Forms.Button()
        Me.btnPlus3 = New System.Windows.Forms.Button()
        Me.btnPlus4 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuStrip_MainMenu.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TransStringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip_Down.SuspendLayout()
        Me.ToolStripEx.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip_MainMenu
        '
        Me.MenuStrip_MainMenu.BackColor = System.Drawing.SystemColors.Menu
        resources.ApplyResources(Me.MenuStrip_MainMenu, "MenuStrip_MainMenu")
        Me.MenuStrip_MainMenu.ImageScalingSize = New System.Drawing.Size(14, 14)
        Me.MenuStrip_MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Orders, Me.TSMenuItem_MM_Buy, Me.TSMenuItem_MM_Stock, Me.TSMenuItem_MM_Client, Me.TSMenuItem_MM_Finacial, Me.TSMenuItem_MM_Inquiry, Me.ToolStripSeparator_MainMenu_1, Me.TSMenuItem_MM_Config, Me.ToolStripSeparator_MainMenu_2, Me.TSMenuItem_MM_Login, Me.TSMenuItem_MM_Language, Me.提醒中心ToolStripMenuItem, Me.TSMenuItem_MM_Help, Me.Menu附加})
        Me.MenuStrip_MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip_MainMenu.Name = "MenuStrip_MainMenu"
        '
        'TSMenuItem_MM_Orders
        '
        Me.TSMenuItem_MM_Orders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Orders_Order, Me.TSMenuItem_MM_Orders_Separator1, Me.TSMenuItem_MM_Orders_OrderList, Me.TSMenuItem_MM_Orders_Separator2, Me.TSMenuItem_MM_Orders_OrderPList, Me.TSMenuItem_MM_Orders_Separator3, Me.TSMenuItem_MM_Orders_Client, Me.TSMenuItem_MM_Orders_Separator4, Me.退货ToolStripMenuItem, Me.ToolStripSeparator5, Me.导入网络订单ToolStripMenuItem, Me.外部数据接口ToolStripMenuItem, Me.ToolStripSeparator13, Me.订单分发中心ToolStripMenuItem, Me.导出单据ToolStripMenuItem, Me.接收下级分机数据ToolStripMenuItem, Me.TSMenuItem_MM_Orders_NewJALVITIA, Me.优惠券管理ToolStripMenuItem, Me.TSMenuItem_MM_Orders_Separator5, Me.TSMenuItem_MM_Orders_PicOrder2012, Me.图片下单4张图ToolStripMenuItem, Me.TSMenuItem_MM_Orders_PicOrder, Me.TSMenuItem_MM_Orders_Sync2012, Me.TSMenuItem_MM_Orders_Separator6, Me.开单BetaToolStripMenuItem, Me.TSMenuItem_MM_Orders_SysMSG, Me.TSMenuItem_MM_Orders_Exit})
        Me.TSMenuItem_MM_Orders.Name = "TSMenuItem_MM_Orders"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders, "TSMenuItem_MM_Orders")
        '
        'TSMenuItem_MM_Orders_Order
        '
        Me.TSMenuItem_MM_Orders_Order.Name = "TSMenuItem_MM_Orders_Order"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Order, "TSMenuItem_MM_Orders_Order")
        '
        'TSMenuItem_MM_Orders_Separator1
        '
        Me.TSMenuItem_MM_Orders_Separator1.Name = "TSMenuItem_MM_Orders_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator1, "TSMenuItem_MM_Orders_Separator1")
        '
        'TSMenuItem_MM_Orders_OrderList
        '
        Me.TSMenuItem_MM_Orders_OrderList.Name = "TSMenuItem_MM_Orders_OrderList"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_OrderList, "TSMenuItem_MM_Orders_OrderList")
        '
        'TSMenuItem_MM_Orders_Separator2
        '
        Me.TSMenuItem_MM_Orders_Separator2.Name = "TSMenuItem_MM_Orders_Separator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator2, "TSMenuItem_MM_Orders_Separator2")
        '
        'TSMenuItem_MM_Orders_OrderPList
        '
        Me.TSMenuItem_MM_Orders_OrderPList.Name = "TSMenuItem_MM_Orders_OrderPList"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_OrderPList, "TSMenuItem_MM_Orders_OrderPList")
        '
        'TSMenuItem_MM_Orders_Separator3
        '
        Me.TSMenuItem_MM_Orders_Separator3.Name = "TSMenuItem_MM_Orders_Separator3"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator3, "TSMenuItem_MM_Orders_Separator3")
        '
        'TSMenuItem_MM_Orders_Client
        '
        Me.TSMenuItem_MM_Orders_Client.Name = "TSMenuItem_MM_Orders_Client"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Client, "TSMenuItem_MM_Orders_Client")
        '
        'TSMenuItem_MM_Orders_Separator4
        '
        Me.TSMenuItem_MM_Orders_Separator4.Name = "TSMenuItem_MM_Orders_Separator4"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator4, "TSMenuItem_MM_Orders_Separator4")
        '
        '退货ToolStripMenuItem
        '
        Me.退货ToolStripMenuItem.Name = "退货ToolStripMenuItem"
        resources.ApplyResources(Me.退货ToolStripMenuItem, "退货ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '导入网络订单ToolStripMenuItem
        '
        Me.导入网络订单ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.网络FTPToolStripMenuItem, Me.剪贴板ToolStripMenuItem, Me.小程序网站APPToolStripMenuItem})
        Me.导入网络订单ToolStripMenuItem.Name = "导入网络订单ToolStripMenuItem"
        resources.ApplyResources(Me.导入网络订单ToolStripMenuItem, "导入网络订单ToolStripMenuItem")
        '
        '网络FTPToolStripMenuItem
        '
        Me.网络FTPToolStripMenuItem.Name = "网络FTPToolStripMenuItem"
        resources.ApplyResources(Me.网络FTPToolStripMenuItem, "网络FTPToolStripMenuItem")
        '
        '剪贴板ToolStripMenuItem
        '
        Me.剪贴板ToolStripMenuItem.Name = "剪贴板ToolStripMenuItem"
        resources.ApplyResources(Me.剪贴板ToolStripMenuItem, "剪贴板ToolStripMenuItem")
        '
        '小程序网站APPToolStripMenuItem
        '
        Me.小程序网站APPToolStripMenuItem.Name = "小程序网站APPToolStripMenuItem"
        resources.ApplyResources(Me.小程序网站APPToolStripMenuItem, "小程序网站APPToolStripMenuItem")
        Me.小程序网站APPToolStripMenuItem.Tag = "FormMiniWebAPP"
        '
        '外部数据接口ToolStripMenuItem
        '
        Me.外部数据接口ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.U8接口ToolStripMenuItem, Me.FX接口ToolStripMenuItem, Me.博讯接口ToolStripMenuItem, Me.Amazon接口ToolStripMenuItem, Me.团购客户接口ToolStripMenuItem, Me.Cus01接口ToolStripMenuItem, Me.btnFormSageMain, Me.btnFormSaveB2B, Me.btnFormRalletro, Me.btnFormAppSqlite, Me.ToolStripSeparator10, Me.摄像头截屏扫码ToolStripMenuItem, Me.广告副屏ToolStripMenuItem})
        Me.外部数据接口ToolStripMenuItem.Name = "外部数据接口ToolStripMenuItem"
        resources.ApplyResources(Me.外部数据接口ToolStripMenuItem, "外部数据接口ToolStripMenuItem")
        '
        'U8接口ToolStripMenuItem
        '
        Me.U8接口ToolStripMenuItem.Name = "U8接口ToolStripMenuItem"
        resources.ApplyResources(Me.U8接口ToolStripMenuItem, "U8接口ToolStripMenuItem")
        '
        'FX接口ToolStripMenuItem
        '
        Me.FX接口ToolStripMenuItem.Name = "FX接口ToolStripMenuItem"
        resources.ApplyResources(Me.FX接口ToolStripMenuItem, "FX接口ToolStripMenuItem")
        '
        '博讯接口ToolStripMenuItem
        '
        Me.博讯接口ToolStripMenuItem.Name = "博讯接口ToolStripMenuItem"
        resources.ApplyResources(Me.博讯接口ToolStripMenuItem, "博讯接口ToolStripMenuItem")
        '
        'Amazon接口ToolStripMenuItem
        '
        Me.Amazon接口ToolStripMenuItem.Name = "Amazon接口ToolStripMenuItem"
        resources.ApplyResources(Me.Amazon接口ToolStripMenuItem, "Amazon接口ToolStripMenuItem")
        '
        '团购客户接口ToolStripMenuItem
        '
        Me.团购客户接口ToolStripMenuItem.Name = "团购客户接口ToolStripMenuItem"
        resources.ApplyResources(Me.团购客户接口ToolStripMenuItem, "团购客户接口ToolStripMenuItem")
        '
        'Cus01接口ToolStripMenuItem
        '
        Me.Cus01接口ToolStripMenuItem.Name = "Cus01接口ToolStripMenuItem"
        resources.ApplyResources(Me.Cus01接口ToolStripMenuItem, "Cus01接口ToolStripMenuItem")
        '
        'btnFormSageMain
        '
        Me.btnFormSageMain.Name = "btnFormSageMain"
        resources.ApplyResources(Me.btnFormSageMain, "btnFormSageMain")
        Me.btnFormSageMain.Tag = ""
        '
        'btnFormSaveB2B
        '
        Me.btnFormSaveB2B.Name = "btnFormSaveB2B"
        resources.ApplyResources(Me.btnFormSaveB2B, "btnFormSaveB2B")
        Me.btnFormSaveB2B.Tag = ""
        '
        'btnFormRalletro
        '
        Me.btnFormRalletro.Name = "btnFormRalletro"
        resources.ApplyResources(Me.btnFormRalletro, "btnFormRalletro")
        Me.btnFormRalletro.Tag = ""
        '
        'btnFormAppSqlite
        '
        Me.btnFormAppSqlite.Name = "btnFormAppSqlite"
        resources.ApplyResources(Me.btnFormAppSqlite, "btnFormAppSqlite")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        '摄像头截屏扫码ToolStripMenuItem
        '
        Me.摄像头截屏扫码ToolStripMenuItem.Name = "摄像头截屏扫码ToolStripMenuItem"
        resources.ApplyResources(Me.摄像头截屏扫码ToolStripMenuItem, "摄像头截屏扫码ToolStripMenuItem")
        '
        '广告副屏ToolStripMenuItem
        '
        Me.广告副屏ToolStripMenuItem.Name = "广告副屏ToolStripMenuItem"
        resources.ApplyResources(Me.广告副屏ToolStripMenuItem, "广告副屏ToolStripMenuItem")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        '订单分发中心ToolStripMenuItem
        '
        Me.订单分发中心ToolStripMenuItem.Name = "订单分发中心ToolStripMenuItem"
        resources.ApplyResources(Me.订单分发中心ToolStripMenuItem, "订单分发中心ToolStripMenuItem")
        '
        '导出单据ToolStripMenuItem
        '
        Me.导出单据ToolStripMenuItem.Name = "导出单据ToolStripMenuItem"
        resources.ApplyResources(Me.导出单据ToolStripMenuItem, "导出单据ToolStripMenuItem")
        '
        '接收下级分机数据ToolStripMenuItem
        '
        Me.接收下级分机数据ToolStripMenuItem.Name = "接收下级分机数据ToolStripMenuItem"
        resources.ApplyResources(Me.接收下级分机数据ToolStripMenuItem, "接收下级分机数据ToolStripMenuItem")
        '
        'TSMenuItem_MM_Orders_NewJALVITIA
        '
        Me.TSMenuItem_MM_Orders_NewJALVITIA.Name = "TSMenuItem_MM_Orders_NewJALVITIA"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_NewJALVITIA, "TSMenuItem_MM_Orders_NewJALVITIA")
        '
        '优惠券管理ToolStripMenuItem
        '
        Me.优惠券管理ToolStripMenuItem.Name = "优惠券管理ToolStripMenuItem"
        resources.ApplyResources(Me.优惠券管理ToolStripMenuItem, "优惠券管理ToolStripMenuItem")
        '
        'TSMenuItem_MM_Orders_Separator5
        '
        Me.TSMenuItem_MM_Orders_Separator5.Name = "TSMenuItem_MM_Orders_Separator5"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator5, "TSMenuItem_MM_Orders_Separator5")
        '
        'TSMenuItem_MM_Orders_PicOrder2012
        '
        Me.TSMenuItem_MM_Orders_PicOrder2012.Name = "TSMenuItem_MM_Orders_PicOrder2012"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_PicOrder2012, "TSMenuItem_MM_Orders_PicOrder2012")
        '
        '图片下单4张图ToolStripMenuItem
        '
        Me.图片下单4张图ToolStripMenuItem.Name = "图片下单4张图ToolStripMenuItem"
        resources.ApplyResources(Me.图片下单4张图ToolStripMenuItem, "图片下单4张图ToolStripMenuItem")
        '
        'TSMenuItem_MM_Orders_PicOrder
        '
        Me.TSMenuItem_MM_Orders_PicOrder.Name = "TSMenuItem_MM_Orders_PicOrder"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_PicOrder, "TSMenuItem_MM_Orders_PicOrder")
        '
        'TSMenuItem_MM_Orders_Sync2012
        '
        Me.TSMenuItem_MM_Orders_Sync2012.Name = "TSMenuItem_MM_Orders_Sync2012"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Sync2012, "TSMenuItem_MM_Orders_Sync2012")
        '
        'TSMenuItem_MM_Orders_Separator6
        '
        Me.TSMenuItem_MM_Orders_Separator6.Name = "TSMenuItem_MM_Orders_Separator6"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Separator6, "TSMenuItem_MM_Orders_Separator6")
        '
        '开单BetaToolStripMenuItem
        '
        Me.开单BetaToolStripMenuItem.Name = "开单BetaToolStripMenuItem"
        resources.ApplyResources(Me.开单BetaToolStripMenuItem, "开单BetaToolStripMenuItem")
        '
        'TSMenuItem_MM_Orders_SysMSG
        '
        Me.TSMenuItem_MM_Orders_SysMSG.Name = "TSMenuItem_MM_Orders_SysMSG"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_SysMSG, "TSMenuItem_MM_Orders_SysMSG")
        '
        'TSMenuItem_MM_Orders_Exit
        '
        Me.TSMenuItem_MM_Orders_Exit.Name = "TSMenuItem_MM_Orders_Exit"
        resources.ApplyResources(Me.TSMenuItem_MM_Orders_Exit, "TSMenuItem_MM_Orders_Exit")
        '
        'TSMenuItem_MM_Buy
        '
        Me.TSMenuItem_MM_Buy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Buy_商品入仓, Me.TSMenuItem_MM_Buy_Separator1, Me.TSMenuItem_MM_Buy_进货记录, Me.TSMenuItem_MM_Buy_Separator2, Me.TSMenuItem_MM_Buy_挂单列表, Me.TSMenuItem_MM_Buy_Separator3, Me.TSMenuItem_MM_Buy_供应商, Me.TSMenuItem_MM_Buy_入仓退货, Me.TSMenuItem_MM_Buy_商品调拨, Me.TSMenuItem_MM_Buy_商品报废, Me.TSMenuItem_MM_Buy_还款管理, Me.TSMenuItem_MM_Buy_进货统计, Me.货运在途管理ToolStripMenuItem, Me.TSMenuItem_MM_Buy_月报表, Me.TSMenuItem_MM_Buy_Separator4, Me.TSMenuItem_MM_Buy_处理分机点货数据, Me.btnFormPriceBatchUpdate, Me.TSMenuItem_MM_Buy_Separator5, Me.TSMenuItem_MM_Buy_初期数据录入, Me.btnFormPriceComparisonFull})
        Me.TSMenuItem_MM_Buy.Name = "TSMenuItem_MM_Buy"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy, "TSMenuItem_MM_Buy")
        '
        'TSMenuItem_MM_Buy_商品入仓
        '
        Me.TSMenuItem_MM_Buy_商品入仓.Name = "TSMenuItem_MM_Buy_商品入仓"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_商品入仓, "TSMenuItem_MM_Buy_商品入仓")
        '
        'TSMenuItem_MM_Buy_Separator1
        '
        Me.TSMenuItem_MM_Buy_Separator1.Name = "TSMenuItem_MM_Buy_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_Separator1, "TSMenuItem_MM_Buy_Separator1")
        '
        'TSMenuItem_MM_Buy_进货记录
        '
        Me.TSMenuItem_MM_Buy_进货记录.Name = "TSMenuItem_MM_Buy_进货记录"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_进货记录, "TSMenuItem_MM_Buy_进货记录")
        '
        'TSMenuItem_MM_Buy_Separator2
        '
        Me.TSMenuItem_MM_Buy_Separator2.Name = "TSMenuItem_MM_Buy_Separator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_Separator2, "TSMenuItem_MM_Buy_Separator2")
        '
        'TSMenuItem_MM_Buy_挂单列表
        '
        Me.TSMenuItem_MM_Buy_挂单列表.Name = "TSMenuItem_MM_Buy_挂单列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_挂单列表, "TSMenuItem_MM_Buy_挂单列表")
        '
        'TSMenuItem_MM_Buy_Separator3
        '
        Me.TSMenuItem_MM_Buy_Separator3.Name = "TSMenuItem_MM_Buy_Separator3"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_Separator3, "TSMenuItem_MM_Buy_Separator3")
        '
        'TSMenuItem_MM_Buy_供应商
        '
        Me.TSMenuItem_MM_Buy_供应商.Name = "TSMenuItem_MM_Buy_供应商"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_供应商, "TSMenuItem_MM_Buy_供应商")
        '
        'TSMenuItem_MM_Buy_入仓退货
        '
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_入仓退货, "TSMenuItem_MM_Buy_入仓退货")
        Me.TSMenuItem_MM_Buy_入仓退货.Name = "TSMenuItem_MM_Buy_入仓退货"
        '
        'TSMenuItem_MM_Buy_商品调拨
        '
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_商品调拨, "TSMenuItem_MM_Buy_商品调拨")
        Me.TSMenuItem_MM_Buy_商品调拨.Name = "TSMenuItem_MM_Buy_商品调拨"
        '
        'TSMenuItem_MM_Buy_商品报废
        '
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_商品报废, "TSMenuItem_MM_Buy_商品报废")
        Me.TSMenuItem_MM_Buy_商品报废.Name = "TSMenuItem_MM_Buy_商品报废"
        '
        'TSMenuItem_MM_Buy_还款管理
        '
        Me.TSMenuItem_MM_Buy_还款管理.Name = "TSMenuItem_MM_Buy_还款管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_还款管理, "TSMenuItem_MM_Buy_还款管理")
        '
        'TSMenuItem_MM_Buy_进货统计
        '
        Me.TSMenuItem_MM_Buy_进货统计.Name = "TSMenuItem_MM_Buy_进货统计"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_进货统计, "TSMenuItem_MM_Buy_进货统计")
        '
        '货运在途管理ToolStripMenuItem
        '
        Me.货运在途管理ToolStripMenuItem.Name = "货运在途管理ToolStripMenuItem"
        resources.ApplyResources(Me.货运在途管理ToolStripMenuItem, "货运在途管理ToolStripMenuItem")
        '
        'TSMenuItem_MM_Buy_月报表
        '
        Me.TSMenuItem_MM_Buy_月报表.Name = "TSMenuItem_MM_Buy_月报表"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_月报表, "TSMenuItem_MM_Buy_月报表")
        '
        'TSMenuItem_MM_Buy_Separator4
        '
        Me.TSMenuItem_MM_Buy_Separator4.Name = "TSMenuItem_MM_Buy_Separator4"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_Separator4, "TSMenuItem_MM_Buy_Separator4")
        '
        'TSMenuItem_MM_Buy_处理分机点货数据
        '
        Me.TSMenuItem_MM_Buy_处理分机点货数据.Name = "TSMenuItem_MM_Buy_处理分机点货数据"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_处理分机点货数据, "TSMenuItem_MM_Buy_处理分机点货数据")
        '
        'TSMenuItem_MM_Buy_Separator5
        '
        Me.TSMenuItem_MM_Buy_Separator5.Name = "TSMenuItem_MM_Buy_Separator5"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_Separator5, "TSMenuItem_MM_Buy_Separator5")
        '
        'TSMenuItem_MM_Buy_初期数据录入
        '
        Me.TSMenuItem_MM_Buy_初期数据录入.Name = "TSMenuItem_MM_Buy_初期数据录入"
        resources.ApplyResources(Me.TSMenuItem_MM_Buy_初期数据录入, "TSMenuItem_MM_Buy_初期数据录入")
        '
        'btnFormPriceComparisonFull
        '
        Me.btnFormPriceComparisonFull.ForeColor = System.Drawing.Color.Maroon
        Me.btnFormPriceComparisonFull.Name = "btnFormPriceComparisonFull"
        resources.ApplyResources(Me.btnFormPriceComparisonFull, "btnFormPriceComparisonFull")
        '
        'btnFormPriceBatchUpdate
        '
        Me.btnFormPriceBatchUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFormPriceBatchUpdate.Name = "btnFormPriceBatchUpdate"
        resources.ApplyResources(Me.btnFormPriceBatchUpdate, "btnFormPriceBatchUpdate")
        '
        'TSMenuItem_MM_Stock
        '
        Me.TSMenuItem_MM_Stock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Stock_商品列表, Me.TSMenuItem_MM_Stock_商品列表设置, Me.TSMenuItem_MM_Stock_远程查询, Me.TSMenuItem_MM_Stock_查询, Me.智能添加商品数据需网络ToolStripMenuItem, Me.TSMenuItem_MM_Stock_Separator1, Me.TSMenuItem_MM_Stock_类别列表, Me.TSMenuItem_MM_Stock_StripSeparator2, Me.TSMenuItem_MM_Stock_库存数量, Me.TSMenuItem_MM_Stock_库存报警采购计划, Me.TSMenuItem_MM_Stock_保质期查询, Me.TSMenuItem_MM_Stock_折扣促销管理, Me.TSMenuItem_MM_Stock_Separator3, Me.TSMenuItem_MM_Stock_库位商品存放管理, Me.TSMenuItem_MM_Stock_库存总额, Me.TSMenuItem_MM_Stock_鞋类管理, Me.TSMenuItem_MM_Stock_Separator4, Me.TSMenuItem_MM_Stock_盘点机接口, Me.TSMenuItem_MM_Stock_成品条码管理, Me.便捷打印条码ToolStripMenuItem, Me.TSMenuItem_MM_Stock_查询商品图片, Me.TSMenuItem_MM_Stock_Separator5, Me.TSMenuItem_MM_Stock_备份远程商品表, Me.最近更新的商品列表ToolStripMenuItem, Me.ToolStripSeparator1, Me.图片导入导出ToolStripMenuItem, Me.云端ToolStripMenuItem})
        Me.TSMenuItem_MM_Stock.Name = "TSMenuItem_MM_Stock"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock, "TSMenuItem_MM_Stock")
        '
        'TSMenuItem_MM_Stock_商品列表
        '
        Me.TSMenuItem_MM_Stock_商品列表.Name = "TSMenuItem_MM_Stock_商品列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_商品列表, "TSMenuItem_MM_Stock_商品列表")
        '
        'TSMenuItem_MM_Stock_商品列表设置
        '
        Me.TSMenuItem_MM_Stock_商品列表设置.Name = "TSMenuItem_MM_Stock_商品列表设置"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_商品列表设置, "TSMenuItem_MM_Stock_商品列表设置")
        '
        'TSMenuItem_MM_Stock_远程查询
        '
        Me.TSMenuItem_MM_Stock_远程查询.Name = "TSMenuItem_MM_Stock_远程查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_远程查询, "TSMenuItem_MM_Stock_远程查询")
        '
        'TSMenuItem_MM_Stock_查询
        '
        Me.TSMenuItem_MM_Stock_查询.Name = "TSMenuItem_MM_Stock_查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_查询, "TSMenuItem_MM_Stock_查询")
        '
        '智能添加商品数据需网络ToolStripMenuItem
        '
        Me.智能添加商品数据需网络ToolStripMenuItem.Name = "智能添加商品数据需网络ToolStripMenuItem"
        resources.ApplyResources(Me.智能添加商品数据需网络ToolStripMenuItem, "智能添加商品数据需网络ToolStripMenuItem")
        '
        'TSMenuItem_MM_Stock_Separator1
        '
        Me.TSMenuItem_MM_Stock_Separator1.Name = "TSMenuItem_MM_Stock_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_Separator1, "TSMenuItem_MM_Stock_Separator1")
        '
        'TSMenuItem_MM_Stock_类别列表
        '
        Me.TSMenuItem_MM_Stock_类别列表.Name = "TSMenuItem_MM_Stock_类别列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_类别列表, "TSMenuItem_MM_Stock_类别列表")
        '
        'TSMenuItem_MM_Stock_StripSeparator2
        '
        Me.TSMenuItem_MM_Stock_StripSeparator2.Name = "TSMenuItem_MM_Stock_StripSeparator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_StripSeparator2, "TSMenuItem_MM_Stock_StripSeparator2")
        '
        'TSMenuItem_MM_Stock_库存数量
        '
        Me.TSMenuItem_MM_Stock_库存数量.Name = "TSMenuItem_MM_Stock_库存数量"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_库存数量, "TSMenuItem_MM_Stock_库存数量")
        '
        'TSMenuItem_MM_Stock_库存报警采购计划
        '
        Me.TSMenuItem_MM_Stock_库存报警采购计划.Name = "TSMenuItem_MM_Stock_库存报警采购计划"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_库存报警采购计划, "TSMenuItem_MM_Stock_库存报警采购计划")
        '
        'TSMenuItem_MM_Stock_保质期查询
        '
        Me.TSMenuItem_MM_Stock_保质期查询.Name = "TSMenuItem_MM_Stock_保质期查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_保质期查询, "TSMenuItem_MM_Stock_保质期查询")
        '
        'TSMenuItem_MM_Stock_折扣促销管理
        '
        Me.TSMenuItem_MM_Stock_折扣促销管理.Name = "TSMenuItem_MM_Stock_折扣促销管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_折扣促销管理, "TSMenuItem_MM_Stock_折扣促销管理")
        '
        'TSMenuItem_MM_Stock_Separator3
        '
        Me.TSMenuItem_MM_Stock_Separator3.Name = "TSMenuItem_MM_Stock_Separator3"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_Separator3, "TSMenuItem_MM_Stock_Separator3")
        '
        'TSMenuItem_MM_Stock_库位商品存放管理
        '
        Me.TSMenuItem_MM_Stock_库位商品存放管理.Name = "TSMenuItem_MM_Stock_库位商品存放管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_库位商品存放管理, "TSMenuItem_MM_Stock_库位商品存放管理")
        '
        'TSMenuItem_MM_Stock_库存总额
        '
        Me.TSMenuItem_MM_Stock_库存总额.Name = "TSMenuItem_MM_Stock_库存总额"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_库存总额, "TSMenuItem_MM_Stock_库存总额")
        '
        'TSMenuItem_MM_Stock_鞋类管理
        '
        Me.TSMenuItem_MM_Stock_鞋类管理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Stock_鞋类管理_生成条码, Me.TSMenuItem_MM_Stock_鞋类管理_颜色, Me.TSMenuItem_MM_Stock_鞋类管理_尺寸, Me.TSMenuItem_MM_Stock_鞋类管理_服装Plus})
        Me.TSMenuItem_MM_Stock_鞋类管理.Name = "TSMenuItem_MM_Stock_鞋类管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_鞋类管理, "TSMenuItem_MM_Stock_鞋类管理")
        '
        'TSMenuItem_MM_Stock_鞋类管理_生成条码
        '
        Me.TSMenuItem_MM_Stock_鞋类管理_生成条码.Name = "TSMenuItem_MM_Stock_鞋类管理_生成条码"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_鞋类管理_生成条码, "TSMenuItem_MM_Stock_鞋类管理_生成条码")
        '
        'TSMenuItem_MM_Stock_鞋类管理_颜色
        '
        Me.TSMenuItem_MM_Stock_鞋类管理_颜色.Name = "TSMenuItem_MM_Stock_鞋类管理_颜色"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_鞋类管理_颜色, "TSMenuItem_MM_Stock_鞋类管理_颜色")
        '
        'TSMenuItem_MM_Stock_鞋类管理_尺寸
        '
        Me.TSMenuItem_MM_Stock_鞋类管理_尺寸.Name = "TSMenuItem_MM_Stock_鞋类管理_尺寸"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_鞋类管理_尺寸, "TSMenuItem_MM_Stock_鞋类管理_尺寸")
        '
        'TSMenuItem_MM_Stock_鞋类管理_服装Plus
        '
        Me.TSMenuItem_MM_Stock_鞋类管理_服装Plus.Name = "TSMenuItem_MM_Stock_鞋类管理_服装Plus"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_鞋类管理_服装Plus, "TSMenuItem_MM_Stock_鞋类管理_服装Plus")
        '
        'TSMenuItem_MM_Stock_Separator4
        '
        Me.TSMenuItem_MM_Stock_Separator4.Name = "TSMenuItem_MM_Stock_Separator4"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_Separator4, "TSMenuItem_MM_Stock_Separator4")
        '
        'TSMenuItem_MM_Stock_盘点机接口
        '
        Me.TSMenuItem_MM_Stock_盘点机接口.Name = "TSMenuItem_MM_Stock_盘点机接口"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_盘点机接口, "TSMenuItem_MM_Stock_盘点机接口")
        '
        'TSMenuItem_MM_Stock_成品条码管理
        '
        Me.TSMenuItem_MM_Stock_成品条码管理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.成品条码库ToolStripMenuItem, Me.成品条码经营历程ToolStripMenuItem})
        Me.TSMenuItem_MM_Stock_成品条码管理.Name = "TSMenuItem_MM_Stock_成品条码管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_成品条码管理, "TSMenuItem_MM_Stock_成品条码管理")
        '
        '成品条码库ToolStripMenuItem
        '
        Me.成品条码库ToolStripMenuItem.Name = "成品条码库ToolStripMenuItem"
        resources.ApplyResources(Me.成品条码库ToolStripMenuItem, "成品条码库ToolStripMenuItem")
        '
        '成品条码经营历程ToolStripMenuItem
        '
        Me.成品条码经营历程ToolStripMenuItem.Name = "成品条码经营历程ToolStripMenuItem"
        resources.ApplyResources(Me.成品条码经营历程ToolStripMenuItem, "成品条码经营历程ToolStripMenuItem")
        '
        '便捷打印条码ToolStripMenuItem
        '
        Me.便捷打印条码ToolStripMenuItem.Name = "便捷打印条码ToolStripMenuItem"
        resources.ApplyResources(Me.便捷打印条码ToolStripMenuItem, "便捷打印条码ToolStripMenuItem")
        '
        'TSMenuItem_MM_Stock_查询商品图片
        '
        Me.TSMenuItem_MM_Stock_查询商品图片.Name = "TSMenuItem_MM_Stock_查询商品图片"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_查询商品图片, "TSMenuItem_MM_Stock_查询商品图片")
        '
        'TSMenuItem_MM_Stock_Separator5
        '
        Me.TSMenuItem_MM_Stock_Separator5.Name = "TSMenuItem_MM_Stock_Separator5"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_Separator5, "TSMenuItem_MM_Stock_Separator5")
        '
        'TSMenuItem_MM_Stock_备份远程商品表
        '
        Me.TSMenuItem_MM_Stock_备份远程商品表.Name = "TSMenuItem_MM_Stock_备份远程商品表"
        resources.ApplyResources(Me.TSMenuItem_MM_Stock_备份远程商品表, "TSMenuItem_MM_Stock_备份远程商品表")
        '
        '最近更新的商品列表ToolStripMenuItem
        '
        Me.最近更新的商品列表ToolStripMenuItem.Name = "最近更新的商品列表ToolStripMenuItem"
        resources.ApplyResources(Me.最近更新的商品列表ToolStripMenuItem, "最近更新的商品列表ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '图片导入导出ToolStripMenuItem
        '
        Me.图片导入导出ToolStripMenuItem.Name = "图片导入导出ToolStripMenuItem"
        resources.ApplyResources(Me.图片导入导出ToolStripMenuItem, "图片导入导出ToolStripMenuItem")
        '
        '云端ToolStripMenuItem
        '
        Me.云端ToolStripMenuItem.Name = "云端ToolStripMenuItem"
        resources.ApplyResources(Me.云端ToolStripMenuItem, "云端ToolStripMenuItem")
        '
        'TSMenuItem_MM_Client
        '
        Me.TSMenuItem_MM_Client.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Client_客户列表, Me.TSMenuItem_MM_Client_Separator1, Me.TSMenuItem_MM_Client_付款单, Me.TSMenuItem_MM_Client_付款单列表, Me.TSMenuItem_MM_Client_欠款记录, Me.TSMenuItem_MM_Client_查询发票, Me.TSMenuItem_MM_Client_过期应收款, Me.TSMenuItem_MM_Client_Separator2, Me.TSMenuItem_MM_Client_客户资料导入, Me.TSMenuItem_MM_Client_代金券, Me.客户消费趋势ToolStripMenuItem, Me.发票IVA详单ToolStripMenuItem, Me.ToolStripSeparator12, Me.btnFormInvoiceSerial, Me.btnFormAnalysis})
        Me.TSMenuItem_MM_Client.Name = "TSMenuItem_MM_Client"
        resources.ApplyResources(Me.TSMenuItem_MM_Client, "TSMenuItem_MM_Client")
        '
        'TSMenuItem_MM_Client_客户列表
        '
        Me.TSMenuItem_MM_Client_客户列表.Name = "TSMenuItem_MM_Client_客户列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_客户列表, "TSMenuItem_MM_Client_客户列表")
        '
        'TSMenuItem_MM_Client_Separator1
        '
        Me.TSMenuItem_MM_Client_Separator1.Name = "TSMenuItem_MM_Client_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_Separator1, "TSMenuItem_MM_Client_Separator1")
        '
        'TSMenuItem_MM_Client_付款单
        '
        Me.TSMenuItem_MM_Client_付款单.Name = "TSMenuItem_MM_Client_付款单"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_付款单, "TSMenuItem_MM_Client_付款单")
        '
        'TSMenuItem_MM_Client_付款单列表
        '
        Me.TSMenuItem_MM_Client_付款单列表.Name = "TSMenuItem_MM_Client_付款单列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_付款单列表, "TSMenuItem_MM_Client_付款单列表")
        '
        'TSMenuItem_MM_Client_欠款记录
        '
        Me.TSMenuItem_MM_Client_欠款记录.Name = "TSMenuItem_MM_Client_欠款记录"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_欠款记录, "TSMenuItem_MM_Client_欠款记录")
        '
        'TSMenuItem_MM_Client_查询发票
        '
        Me.TSMenuItem_MM_Client_查询发票.Name = "TSMenuItem_MM_Client_查询发票"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_查询发票, "TSMenuItem_MM_Client_查询发票")
        '
        'TSMenuItem_MM_Client_过期应收款
        '
        Me.TSMenuItem_MM_Client_过期应收款.Name = "TSMenuItem_MM_Client_过期应收款"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_过期应收款, "TSMenuItem_MM_Client_过期应收款")
        '
        'TSMenuItem_MM_Client_Separator2
        '
        Me.TSMenuItem_MM_Client_Separator2.Name = "TSMenuItem_MM_Client_Separator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_Separator2, "TSMenuItem_MM_Client_Separator2")
        '
        'TSMenuItem_MM_Client_客户资料导入
        '
        Me.TSMenuItem_MM_Client_客户资料导入.Name = "TSMenuItem_MM_Client_客户资料导入"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_客户资料导入, "TSMenuItem_MM_Client_客户资料导入")
        '
        'TSMenuItem_MM_Client_代金券
        '
        Me.TSMenuItem_MM_Client_代金券.Name = "TSMenuItem_MM_Client_代金券"
        resources.ApplyResources(Me.TSMenuItem_MM_Client_代金券, "TSMenuItem_MM_Client_代金券")
        '
        '客户消费趋势ToolStripMenuItem
        '
        Me.客户消费趋势ToolStripMenuItem.Name = "客户消费趋势ToolStripMenuItem"
        resources.ApplyResources(Me.客户消费趋势ToolStripMenuItem, "客户消费趋势ToolStripMenuItem")
        '
        '发票IVA详单ToolStripMenuItem
        '
        Me.发票IVA详单ToolStripMenuItem.Name = "发票IVA详单ToolStripMenuItem"
        resources.ApplyResources(Me.发票IVA详单ToolStripMenuItem, "发票IVA详单ToolStripMenuItem")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'btnFormInvoiceSerial
        '
        Me.btnFormInvoiceSerial.Name = "btnFormInvoiceSerial"
        resources.ApplyResources(Me.btnFormInvoiceSerial, "btnFormInvoiceSerial")
        '
        'btnFormAnalysis
        '
        Me.btnFormAnalysis.Name = "btnFormAnalysis"
        resources.ApplyResources(Me.btnFormAnalysis, "btnFormAnalysis")
        '
        'TSMenuItem_MM_Finacial
        '
        Me.TSMenuItem_MM_Finacial.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Finacial_往来货款管理})
        Me.TSMenuItem_MM_Finacial.Name = "TSMenuItem_MM_Finacial"
        resources.ApplyResources(Me.TSMenuItem_MM_Finacial, "TSMenuItem_MM_Finacial")
        '
        'TSMenuItem_MM_Finacial_往来货款管理
        '
        Me.TSMenuItem_MM_Finacial_往来货款管理.Name = "TSMenuItem_MM_Finacial_往来货款管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Finacial_往来货款管理, "TSMenuItem_MM_Finacial_往来货款管理")
        '
        'TSMenuItem_MM_Inquiry
        '
        Me.TSMenuItem_MM_Inquiry.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Inquiry_日报表, Me.TSMenuItem_MM_Inquiry_Separator_IVA, Me.TSMenuItem_MM_Inquiry_月报表, Me.TSMenuItem_MM_Inquiry_月报表带客户税号, Me.TSMenuItem_MM_Inquiry_内部报表, Me.TSMenuItem_MM_Inquiry_万能查询, Me.btnFormReportAdvance, Me.特殊报表功能ToolStripMenuItem, Me.TSMenuItem_MM_Inquiry_Separator1, Me.TSMenuItem_MM_Inquiry_类别销售排行榜, Me.TSMenuItem_MM_Inquiry_销售排行榜, Me.TSMenuItem_MM_Inquiry_Separator2, Me.TSMenuItem_MM_Inquiry_交班结算, Me.TSMenuItem_MM_Inquiry_按销售员查询, Me.TSMenuItem_MM_Inquiry_销售员提成, Me.TSMenuItem_MM_Inquiry_销售员提成2, Me.Menu销售员提成, Me.单据处理人员统计ToolStripMenuItem, Me.TSMenuItem_MM_Inquiry_商品经营历程, Me.TSMenuItem_MM_Inquiry_应收应付, Me.TSMenuItem_MM_Inquiry_费用及收入, Me.TSMenuItem_MM_Inquiry_按商品查询单据, Me.TSMenuItem_MM_Inquiry_经营总计, Me.TSMenuItem_MM_Inquiry_总表, Me.TSMenuItem_MM_Inquiry_Separator3, Me.TSMenuItem_MM_Inquiry_调整中心, Me.TSMenuItem_MM_Inquiry_自定义查询, Me.系统健康检查ToolStripMenuItem})
        Me.TSMenuItem_MM_Inquiry.Name = "TSMenuItem_MM_Inquiry"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry, "TSMenuItem_MM_Inquiry")
        '
        'TSMenuItem_MM_Inquiry_日报表
        '
        Me.TSMenuItem_MM_Inquiry_日报表.Name = "TSMenuItem_MM_Inquiry_日报表"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_日报表, "TSMenuItem_MM_Inquiry_日报表")
        '
        'TSMenuItem_MM_Inquiry_Separator_IVA
        '
        Me.TSMenuItem_MM_Inquiry_Separator_IVA.Name = "TSMenuItem_MM_Inquiry_Separator_IVA"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_Separator_IVA, "TSMenuItem_MM_Inquiry_Separator_IVA")
        '
        'TSMenuItem_MM_Inquiry_月报表
        '
        Me.TSMenuItem_MM_Inquiry_月报表.Name = "TSMenuItem_MM_Inquiry_月报表"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_月报表, "TSMenuItem_MM_Inquiry_月报表")
        '
        'TSMenuItem_MM_Inquiry_月报表带客户税号
        '
        Me.TSMenuItem_MM_Inquiry_月报表带客户税号.Name = "TSMenuItem_MM_Inquiry_月报表带客户税号"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_月报表带客户税号, "TSMenuItem_MM_Inquiry_月报表带客户税号")
        '
        'TSMenuItem_MM_Inquiry_内部报表
        '
        Me.TSMenuItem_MM_Inquiry_内部报表.Name = "TSMenuItem_MM_Inquiry_内部报表"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_内部报表, "TSMenuItem_MM_Inquiry_内部报表")
        '
        'TSMenuItem_MM_Inquiry_万能查询
        '
        Me.TSMenuItem_MM_Inquiry_万能查询.Name = "TSMenuItem_MM_Inquiry_万能查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_万能查询, "TSMenuItem_MM_Inquiry_万能查询")
        '
        'btnFormReportAdvance
        '
        Me.btnFormReportAdvance.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnFormReportAdvance.Name = "btnFormReportAdvance"
        resources.ApplyResources(Me.btnFormReportAdvance, "btnFormReportAdvance")
        '
        '特殊报表功能ToolStripMenuItem
        '
        Me.特殊报表功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打印日报表编码ToolStripMenuItem, Me.btnFormOrdersEdited, Me.btnFormSettlements})
        Me.特殊报表功能ToolStripMenuItem.Name = "特殊报表功能ToolStripMenuItem"
        resources.ApplyResources(Me.特殊报表功能ToolStripMenuItem, "特殊报表功能ToolStripMenuItem")
        '
        '打印日报表编码ToolStripMenuItem
        '
        Me.打印日报表编码ToolStripMenuItem.Checked = My.MySettings.Default.Arqueo
        Me.打印日报表编码ToolStripMenuItem.Name = "打印日报表编码ToolStripMenuItem"
        resources.ApplyResources(Me.打印日报表编码ToolStripMenuItem, "打印日报表编码ToolStripMenuItem")
        '
        'btnFormOrdersEdited
        '
        Me.btnFormOrdersEdited.Name = "btnFormOrdersEdited"
        resources.ApplyResources(Me.btnFormOrdersEdited, "btnFormOrdersEdited")
        '
        'btnFormSettlements
        '
        Me.btnFormSettlements.Name = "btnFormSettlements"
        resources.ApplyResources(Me.btnFormSettlements, "btnFormSettlements")
        '
        'TSMenuItem_MM_Inquiry_Separator1
        '
        Me.TSMenuItem_MM_Inquiry_Separator1.Name = "TSMenuItem_MM_Inquiry_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_Separator1, "TSMenuItem_MM_Inquiry_Separator1")
        '
        'TSMenuItem_MM_Inquiry_类别销售排行榜
        '
        Me.TSMenuItem_MM_Inquiry_类别销售排行榜.Image = My.Resources.Resources.list
        Me.TSMenuItem_MM_Inquiry_类别销售排行榜.Name = "TSMenuItem_MM_Inquiry_类别销售排行榜"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_类别销售排行榜, "TSMenuItem_MM_Inquiry_类别销售排行榜")
        '
        'TSMenuItem_MM_Inquiry_销售排行榜
        '
        Me.TSMenuItem_MM_Inquiry_销售排行榜.Image = My.Resources.Resources.report
        Me.TSMenuItem_MM_Inquiry_销售排行榜.Name = "TSMenuItem_MM_Inquiry_销售排行榜"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_销售排行榜, "TSMenuItem_MM_Inquiry_销售排行榜")
        '
        'TSMenuItem_MM_Inquiry_Separator2
        '
        Me.TSMenuItem_MM_Inquiry_Separator2.Name = "TSMenuItem_MM_Inquiry_Separator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_Separator2, "TSMenuItem_MM_Inquiry_Separator2")
        '
        'TSMenuItem_MM_Inquiry_交班结算
        '
        Me.TSMenuItem_MM_Inquiry_交班结算.Image = My.Resources.Resources.client_901
        Me.TSMenuItem_MM_Inquiry_交班结算.Name = "TSMenuItem_MM_Inquiry_交班结算"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_交班结算, "TSMenuItem_MM_Inquiry_交班结算")
        '
        'TSMenuItem_MM_Inquiry_按销售员查询
        '
        Me.TSMenuItem_MM_Inquiry_按销售员查询.Name = "TSMenuItem_MM_Inquiry_按销售员查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_按销售员查询, "TSMenuItem_MM_Inquiry_按销售员查询")
        '
        'TSMenuItem_MM_Inquiry_销售员提成
        '
        Me.TSMenuItem_MM_Inquiry_销售员提成.Name = "TSMenuItem_MM_Inquiry_销售员提成"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_销售员提成, "TSMenuItem_MM_Inquiry_销售员提成")
        '
        'TSMenuItem_MM_Inquiry_销售员提成2
        '
        Me.TSMenuItem_MM_Inquiry_销售员提成2.Name = "TSMenuItem_MM_Inquiry_销售员提成2"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_销售员提成2, "TSMenuItem_MM_Inquiry_销售员提成2")
        '
        'Menu销售员提成
        '
        Me.Menu销售员提成.Name = "Menu销售员提成"
        resources.ApplyResources(Me.Menu销售员提成, "Menu销售员提成")
        '
        '单据处理人员统计ToolStripMenuItem
        '
        Me.单据处理人员统计ToolStripMenuItem.Name = "单据处理人员统计ToolStripMenuItem"
        resources.ApplyResources(Me.单据处理人员统计ToolStripMenuItem, "单据处理人员统计ToolStripMenuItem")
        '
        'TSMenuItem_MM_Inquiry_商品经营历程
        '
        Me.TSMenuItem_MM_Inquiry_商品经营历程.Name = "TSMenuItem_MM_Inquiry_商品经营历程"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_商品经营历程, "TSMenuItem_MM_Inquiry_商品经营历程")
        '
        'TSMenuItem_MM_Inquiry_应收应付
        '
        Me.TSMenuItem_MM_Inquiry_应收应付.Name = "TSMenuItem_MM_Inquiry_应收应付"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_应收应付, "TSMenuItem_MM_Inquiry_应收应付")
        '
        'TSMenuItem_MM_Inquiry_费用及收入
        '
        Me.TSMenuItem_MM_Inquiry_费用及收入.Name = "TSMenuItem_MM_Inquiry_费用及收入"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_费用及收入, "TSMenuItem_MM_Inquiry_费用及收入")
        '
        'TSMenuItem_MM_Inquiry_按商品查询单据
        '
        Me.TSMenuItem_MM_Inquiry_按商品查询单据.Name = "TSMenuItem_MM_Inquiry_按商品查询单据"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_按商品查询单据, "TSMenuItem_MM_Inquiry_按商品查询单据")
        '
        'TSMenuItem_MM_Inquiry_经营总计
        '
        Me.TSMenuItem_MM_Inquiry_经营总计.Name = "TSMenuItem_MM_Inquiry_经营总计"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_经营总计, "TSMenuItem_MM_Inquiry_经营总计")
        '
        'TSMenuItem_MM_Inquiry_总表
        '
        Me.TSMenuItem_MM_Inquiry_总表.Name = "TSMenuItem_MM_Inquiry_总表"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_总表, "TSMenuItem_MM_Inquiry_总表")
        '
        'TSMenuItem_MM_Inquiry_Separator3
        '
        Me.TSMenuItem_MM_Inquiry_Separator3.Name = "TSMenuItem_MM_Inquiry_Separator3"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_Separator3, "TSMenuItem_MM_Inquiry_Separator3")
        '
        'TSMenuItem_MM_Inquiry_调整中心
        '
        Me.TSMenuItem_MM_Inquiry_调整中心.Name = "TSMenuItem_MM_Inquiry_调整中心"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_调整中心, "TSMenuItem_MM_Inquiry_调整中心")
        '
        'TSMenuItem_MM_Inquiry_自定义查询
        '
        Me.TSMenuItem_MM_Inquiry_自定义查询.Name = "TSMenuItem_MM_Inquiry_自定义查询"
        resources.ApplyResources(Me.TSMenuItem_MM_Inquiry_自定义查询, "TSMenuItem_MM_Inquiry_自定义查询")
        '
        '系统健康检查ToolStripMenuItem
        '
        Me.系统健康检查ToolStripMenuItem.Name = "系统健康检查ToolStripMenuItem"
        resources.ApplyResources(Me.系统健康检查ToolStripMenuItem, "系统健康检查ToolStripMenuItem")
        Me.系统健康检查ToolStripMenuItem.Tag = "FormCheckError"
        '
        'ToolStripSeparator_MainMenu_1
        '
        Me.ToolStripSeparator_MainMenu_1.Name = "ToolStripSeparator_MainMenu_1"
        resources.ApplyResources(Me.ToolStripSeparator_MainMenu_1, "ToolStripSeparator_MainMenu_1")
        '
        'TSMenuItem_MM_Config
        '
        Me.TSMenuItem_MM_Config.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Config_设置, Me.TSMenuItem_MM_Config_Separator1, Me.TSMenuItem_MM_Config_身份管理, Me.TSMenuItem_MM_Config_Separator2, Me.TSMenuItem_MM_Config_网络数据库, Me.TSMenuItem_MM_Config_Separator3, Me.TSMenuItem_MM_Config_多点数据连接, Me.TSMenuItem_MM_Config_同步远程客户, Me.同步远程供应商ToolStripMenuItem, Me.TSMenuItem_MM_Config_高级, Me.TSMenuItem_MM_Config_Separator4, Me.TSMenuItem_MM_Config_清除重复进程, Me.TSMenuItem_MM_Config_清除打印列表, Me.TSMenuItem_MM_Config_页面设置, Me.ToolStripSeparator9, Me.Menu其他设置})
        Me.TSMenuItem_MM_Config.Name = "TSMenuItem_MM_Config"
        resources.ApplyResources(Me.TSMenuItem_MM_Config, "TSMenuItem_MM_Config")
        '
        'TSMenuItem_MM_Config_设置
        '
        Me.TSMenuItem_MM_Config_设置.Image = My.Resources.Resources.config
        Me.TSMenuItem_MM_Config_设置.Name = "TSMenuItem_MM_Config_设置"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_设置, "TSMenuItem_MM_Config_设置")
        '
        'TSMenuItem_MM_Config_Separator1
        '
        Me.TSMenuItem_MM_Config_Separator1.Name = "TSMenuItem_MM_Config_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_Separator1, "TSMenuItem_MM_Config_Separator1")
        '
        'TSMenuItem_MM_Config_身份管理
        '
        Me.TSMenuItem_MM_Config_身份管理.Name = "TSMenuItem_MM_Config_身份管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_身份管理, "TSMenuItem_MM_Config_身份管理")
        '
        'TSMenuItem_MM_Config_Separator2
        '
        Me.TSMenuItem_MM_Config_Separator2.Name = "TSMenuItem_MM_Config_Separator2"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_Separator2, "TSMenuItem_MM_Config_Separator2")
        '
        'TSMenuItem_MM_Config_网络数据库
        '
        Me.TSMenuItem_MM_Config_网络数据库.Image = My.Resources.Resources.action_tblops
        Me.TSMenuItem_MM_Config_网络数据库.Name = "TSMenuItem_MM_Config_网络数据库"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_网络数据库, "TSMenuItem_MM_Config_网络数据库")
        '
        'TSMenuItem_MM_Config_Separator3
        '
        Me.TSMenuItem_MM_Config_Separator3.Name = "TSMenuItem_MM_Config_Separator3"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_Separator3, "TSMenuItem_MM_Config_Separator3")
        '
        'TSMenuItem_MM_Config_多点数据连接
        '
        Me.TSMenuItem_MM_Config_多点数据连接.Image = My.Resources.Resources.folder_remote_backup_green
        Me.TSMenuItem_MM_Config_多点数据连接.Name = "TSMenuItem_MM_Config_多点数据连接"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_多点数据连接, "TSMenuItem_MM_Config_多点数据连接")
        '
        'TSMenuItem_MM_Config_同步远程客户
        '
        Me.TSMenuItem_MM_Config_同步远程客户.Name = "TSMenuItem_MM_Config_同步远程客户"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_同步远程客户, "TSMenuItem_MM_Config_同步远程客户")
        '
        '同步远程供应商ToolStripMenuItem
        '
        Me.同步远程供应商ToolStripMenuItem.Name = "同步远程供应商ToolStripMenuItem"
        resources.ApplyResources(Me.同步远程供应商ToolStripMenuItem, "同步远程供应商ToolStripMenuItem")
        '
        'TSMenuItem_MM_Config_高级
        '
        Me.TSMenuItem_MM_Config_高级.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Config_高级_发送数据, Me.TSMenuItem_MM_Config_高级_管理, Me.TSMenuItem_MM_Config_高级_VIP消费记录, Me.ToolStripSeparator4, Me.推车管理ToolStripMenuItem, Me.ToolStripSeparator8, Me.停车小票ToolStripMenuItem, Me.停车收费查询ToolStripMenuItem, Me.批量缩小图片测试版ToolStripMenuItem, Me.ToolStripSeparator7, Me.CODEToolStripMenuItem})
        Me.TSMenuItem_MM_Config_高级.Name = "TSMenuItem_MM_Config_高级"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_高级, "TSMenuItem_MM_Config_高级")
        '
        'TSMenuItem_MM_Config_高级_发送数据
        '
        Me.TSMenuItem_MM_Config_高级_发送数据.Name = "TSMenuItem_MM_Config_高级_发送数据"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_高级_发送数据, "TSMenuItem_MM_Config_高级_发送数据")
        '
        'TSMenuItem_MM_Config_高级_管理
        '
        Me.TSMenuItem_MM_Config_高级_管理.Name = "TSMenuItem_MM_Config_高级_管理"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_高级_管理, "TSMenuItem_MM_Config_高级_管理")
        '
        'TSMenuItem_MM_Config_高级_VIP消费记录
        '
        Me.TSMenuItem_MM_Config_高级_VIP消费记录.Name = "TSMenuItem_MM_Config_高级_VIP消费记录"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_高级_VIP消费记录, "TSMenuItem_MM_Config_高级_VIP消费记录")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '推车管理ToolStripMenuItem
        '
        Me.推车管理ToolStripMenuItem.Name = "推车管理ToolStripMenuItem"
        resources.ApplyResources(Me.推车管理ToolStripMenuItem, "推车管理ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '停车小票ToolStripMenuItem
        '
        Me.停车小票ToolStripMenuItem.Name = "停车小票ToolStripMenuItem"
        resources.ApplyResources(Me.停车小票ToolStripMenuItem, "停车小票ToolStripMenuItem")
        '
        '停车收费查询ToolStripMenuItem
        '
        resources.ApplyResources(Me.停车收费查询ToolStripMenuItem, "停车收费查询ToolStripMenuItem")
        Me.停车收费查询ToolStripMenuItem.Name = "停车收费查询ToolStripMenuItem"
        '
        '批量缩小图片测试版ToolStripMenuItem
        '
        Me.批量缩小图片测试版ToolStripMenuItem.Name = "批量缩小图片测试版ToolStripMenuItem"
        resources.ApplyResources(Me.批量缩小图片测试版ToolStripMenuItem, "批量缩小图片测试版ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'CODEToolStripMenuItem
        '
        Me.CODEToolStripMenuItem.Name = "CODEToolStripMenuItem"
        resources.ApplyResources(Me.CODEToolStripMenuItem, "CODEToolStripMenuItem")
        '
        'TSMenuItem_MM_Config_Separator4
        '
        Me.TSMenuItem_MM_Config_Separator4.Name = "TSMenuItem_MM_Config_Separator4"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_Separator4, "TSMenuItem_MM_Config_Separator4")
        '
        'TSMenuItem_MM_Config_清除重复进程
        '
        Me.TSMenuItem_MM_Config_清除重复进程.Name = "TSMenuItem_MM_Config_清除重复进程"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_清除重复进程, "TSMenuItem_MM_Config_清除重复进程")
        '
        'TSMenuItem_MM_Config_清除打印列表
        '
        Me.TSMenuItem_MM_Config_清除打印列表.Name = "TSMenuItem_MM_Config_清除打印列表"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_清除打印列表, "TSMenuItem_MM_Config_清除打印列表")
        '
        'TSMenuItem_MM_Config_页面设置
        '
        Me.TSMenuItem_MM_Config_页面设置.Name = "TSMenuItem_MM_Config_页面设置"
        resources.ApplyResources(Me.TSMenuItem_MM_Config_页面设置, "TSMenuItem_MM_Config_页面设置")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'Menu其他设置
        '
        Me.Menu其他设置.Name = "Menu其他设置"
        resources.ApplyResources(Me.Menu其他设置, "Menu其他设置")
        '
        'ToolStripSeparator_MainMenu_2
        '
        Me.ToolStripSeparator_MainMenu_2.Name = "ToolStripSeparator_MainMenu_2"
        resources.ApplyResources(Me.ToolStripSeparator_MainMenu_2, "ToolStripSeparator_MainMenu_2")
        '
        'TSMenuItem_MM_Login
        '
        Me.TSMenuItem_MM_Login.Name = "TSMenuItem_MM_Login"
        resources.ApplyResources(Me.TSMenuItem_MM_Login, "TSMenuItem_MM_Login")
        '
        'TSMenuItem_MM_Language
        '
        Me.TSMenuItem_MM_Language.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Language_中文, Me.TSMenuItem_MM_Language_Spainsh, Me.TSMenuItem_MM_Language_法语, Me.TSMenuItem_MM_Language_英文, Me.TSMenuItem_MM_Language_正體中文, Me.TSMenuItem_MM_Language_波兰语, Me.意大利语ToolStripMenuItem, Me.加泰罗尼亚语CatalàToolStripMenuItem, Me.德语DeutschToolStripMenuItem, Me.葡萄牙语ToolStripMenuItem, Me.TSMenuItem_MM_Language_退出, Me.测试压缩数据ToolStripMenuItem})
        Me.TSMenuItem_MM_Language.Name = "TSMenuItem_MM_Language"
        resources.ApplyResources(Me.TSMenuItem_MM_Language, "TSMenuItem_MM_Language")
        '
        'TSMenuItem_MM_Language_中文
        '
        Me.TSMenuItem_MM_Language_中文.Name = "TSMenuItem_MM_Language_中文"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_中文, "TSMenuItem_MM_Language_中文")
        '
        'TSMenuItem_MM_Language_Spainsh
        '
        Me.TSMenuItem_MM_Language_Spainsh.Name = "TSMenuItem_MM_Language_Spainsh"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_Spainsh, "TSMenuItem_MM_Language_Spainsh")
        '
        'TSMenuItem_MM_Language_法语
        '
        Me.TSMenuItem_MM_Language_法语.Name = "TSMenuItem_MM_Language_法语"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_法语, "TSMenuItem_MM_Language_法语")
        '
        'TSMenuItem_MM_Language_英文
        '
        Me.TSMenuItem_MM_Language_英文.Name = "TSMenuItem_MM_Language_英文"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_英文, "TSMenuItem_MM_Language_英文")
        '
        'TSMenuItem_MM_Language_正體中文
        '
        Me.TSMenuItem_MM_Language_正體中文.Name = "TSMenuItem_MM_Language_正體中文"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_正體中文, "TSMenuItem_MM_Language_正體中文")
        '
        'TSMenuItem_MM_Language_波兰语
        '
        Me.TSMenuItem_MM_Language_波兰语.Name = "TSMenuItem_MM_Language_波兰语"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_波兰语, "TSMenuItem_MM_Language_波兰语")
        '
        '意大利语ToolStripMenuItem
        '
        Me.意大利语ToolStripMenuItem.Name = "意大利语ToolStripMenuItem"
        resources.ApplyResources(Me.意大利语ToolStripMenuItem, "意大利语ToolStripMenuItem")
        '
        '加泰罗尼亚语CatalàToolStripMenuItem
        '
        Me.加泰罗尼亚语CatalàToolStripMenuItem.Name = "加泰罗尼亚语CatalàToolStripMenuItem"
        resources.ApplyResources(Me.加泰罗尼亚语CatalàToolStripMenuItem, "加泰罗尼亚语CatalàToolStripMenuItem")
        '
        '德语DeutschToolStripMenuItem
        '
        Me.德语DeutschToolStripMenuItem.Name = "德语DeutschToolStripMenuItem"
        resources.ApplyResources(Me.德语DeutschToolStripMenuItem, "德语DeutschToolStripMenuItem")
        '
        '葡萄牙语ToolStripMenuItem
        '
        Me.葡萄牙语ToolStripMenuItem.Name = "葡萄牙语ToolStripMenuItem"
        resources.ApplyResources(Me.葡萄牙语ToolStripMenuItem, "葡萄牙语ToolStripMenuItem")
        '
        'TSMenuItem_MM_Language_退出
        '
        Me.TSMenuItem_MM_Language_退出.Name = "TSMenuItem_MM_Language_退出"
        resources.ApplyResources(Me.TSMenuItem_MM_Language_退出, "TSMenuItem_MM_Language_退出")
        '
        '测试压缩数据ToolStripMenuItem
        '
        Me.测试压缩数据ToolStripMenuItem.Name = "测试压缩数据ToolStripMenuItem"
        resources.ApplyResources(Me.测试压缩数据ToolStripMenuItem, "测试压缩数据ToolStripMenuItem")
        '
        '提醒中心ToolStripMenuItem
        '
        Me.提醒中心ToolStripMenuItem.Name = "提醒中心ToolStripMenuItem"
        resources.ApplyResources(Me.提醒中心ToolStripMenuItem, "提醒中心ToolStripMenuItem")
        '
        'TSMenuItem_MM_Help
        '
        Me.TSMenuItem_MM_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Help_帮助, Me.在线帮助系统HelpOnlineToolStripMenuItem, Me.TSMenuItem_MM_Help_WhatsNew, Me.ToolStripSeparator6, Me.TSMenuItem_MM_Help_锁定系统, Me.TSMenuItem_MM_Help_访问主页, Me.TSMenuItem_MM_Help_远程协助, Me.TSMenuItem_MM_Help_在线更新, Me.TSMenuItem_MM_Help_升级Dev, Me.TSMenuItem_MM_Help_联络我们, Me.TSMenuItem_MM_Help_关于, Me.TSMenuItem_MM_Help_Separator1, Me.TSMenuItem_MM_Help_主界面, Me.插件ToolStripMenuItem, Me.TSMenuItem_MM_Help_数据管理入口, Me.TSMenuItem_MM_Help_组装单, Me.TSMenuItem_MM_Help_下载, Me.TSMenuItem_MM_Help_查看本公司最新促销, Me.TSMenuItem_MM_Help_附加程序, Me.配置文件ToolStripMenuItem, Me.UpgradePackToolStripMenuItem})
        Me.TSMenuItem_MM_Help.Name = "TSMenuItem_MM_Help"
        resources.ApplyResources(Me.TSMenuItem_MM_Help, "TSMenuItem_MM_Help")
        '
        'TSMenuItem_MM_Help_帮助
        '
        Me.TSMenuItem_MM_Help_帮助.Name = "TSMenuItem_MM_Help_帮助"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_帮助, "TSMenuItem_MM_Help_帮助")
        Me.TSMenuItem_MM_Help_帮助.Tag = "https://docs.vendor.example/wiki"
        '
        '在线帮助系统HelpOnlineToolStripMenuItem
        '
        Me.在线帮助系统HelpOnlineToolStripMenuItem.Name = "在线帮助系统HelpOnlineToolStripMenuItem"
        resources.ApplyResources(Me.在线帮助系统HelpOnlineToolStripMenuItem, "在线帮助系统HelpOnlineToolStripMenuItem")
        Me.在线帮助系统HelpOnlineToolStripMenuItem.Tag = "http://ip.vendor.example/wordpress/?cat=1"
        '
        'TSMenuItem_MM_Help_WhatsNew
        '
        Me.TSMenuItem_MM_Help_WhatsNew.ForeColor = System.Drawing.Color.Red
        Me.TSMenuItem_MM_Help_WhatsNew.Name = "TSMenuItem_MM_Help_WhatsNew"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_WhatsNew, "TSMenuItem_MM_Help_WhatsNew")
        Me.TSMenuItem_MM_Help_WhatsNew.Tag = "https://pos.support.example/Help/Log91%E8%A1%8C%E8%AF%B4%E6%98%8E"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'TSMenuItem_MM_Help_锁定系统
        '
        Me.TSMenuItem_MM_Help_锁定系统.Name = "TSMenuItem_MM_Help_锁定系统"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_锁定系统, "TSMenuItem_MM_Help_锁定系统")
        '
        'TSMenuItem_MM_Help_访问主页
        '
        Me.TSMenuItem_MM_Help_访问主页.Name = "TSMenuItem_MM_Help_访问主页"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_访问主页, "TSMenuItem_MM_Help_访问主页")
        Me.TSMenuItem_MM_Help_访问主页.Tag = "https://vendor.example/www/"
        '
        'TSMenuItem_MM_Help_远程协助
        '
        Me.TSMenuItem_MM_Help_远程协助.Image = My.Resources.Resources.Internet
        Me.TSMenuItem_MM_Help_远程协助.Name = "TSMenuItem_MM_Help_远程协助"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_远程协助, "TSMenuItem_MM_Help_远程协助")
        '
        'TSMenuItem_MM_Help_在线更新
        '
        Me.TSMenuItem_MM_Help_在线更新.Name = "TSMenuItem_MM_Help_在线更新"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_在线更新, "TSMenuItem_MM_Help_在线更新")
        '
        'TSMenuItem_MM_Help_升级Dev
        '
        Me.TSMenuItem_MM_Help_升级Dev.ForeColor = System.Drawing.Color.DarkGreen
        Me.TSMenuItem_MM_Help_升级Dev.Name = "TSMenuItem_MM_Help_升级Dev"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_升级Dev, "TSMenuItem_MM_Help_升级Dev")
        Me.TSMenuItem_MM_Help_升级Dev.Tag = "https://file2.downloads.example/POS/"
        '
        'TSMenuItem_MM_Help_联络我们
        '
        Me.TSMenuItem_MM_Help_联络我们.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TSMenuItem_MM_Help_联络我们.Image = My.Resources.Resources.email_90
        Me.TSMenuItem_MM_Help_联络我们.Name = "TSMenuItem_MM_Help_联络我们"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_联络我们, "TSMenuItem_MM_Help_联络我们")
        '
        'TSMenuItem_MM_Help_关于
        '
        Me.TSMenuItem_MM_Help_关于.Name = "TSMenuItem_MM_Help_关于"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_关于, "TSMenuItem_MM_Help_关于")
        '
        'TSMenuItem_MM_Help_Separator1
        '
        Me.TSMenuItem_MM_Help_Separator1.Name = "TSMenuItem_MM_Help_Separator1"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_Separator1, "TSMenuItem_MM_Help_Separator1")
        '
        'TSMenuItem_MM_Help_主界面
        '
        Me.TSMenuItem_MM_Help_主界面.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Help_主界面_快捷菜单, Me.TSMenuItem_MM_Help_主界面_背景, Me.TSMenuItem_MM_Help_主界面_设置背景, Me.TSMenuItem_MM_Help_主界面_快捷菜单方位, Me.TSMenuItem_MM_Help_主界面_保存最后位置})
        Me.TSMenuItem_MM_Help_主界面.Name = "TSMenuItem_MM_Help_主界面"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面, "TSMenuItem_MM_Help_主界面")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单.Checked = True
        Me.TSMenuItem_MM_Help_主界面_快捷菜单.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSMenuItem_MM_Help_主界面_快捷菜单.Name = "TSMenuItem_MM_Help_主界面_快捷菜单"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单, "TSMenuItem_MM_Help_主界面_快捷菜单")
        '
        'TSMenuItem_MM_Help_主界面_背景
        '
        Me.TSMenuItem_MM_Help_主界面_背景.Checked = True
        Me.TSMenuItem_MM_Help_主界面_背景.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSMenuItem_MM_Help_主界面_背景.Name = "TSMenuItem_MM_Help_主界面_背景"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_背景, "TSMenuItem_MM_Help_主界面_背景")
        '
        'TSMenuItem_MM_Help_主界面_设置背景
        '
        Me.TSMenuItem_MM_Help_主界面_设置背景.Name = "TSMenuItem_MM_Help_主界面_设置背景"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_设置背景, "TSMenuItem_MM_Help_主界面_设置背景")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单方位
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_上, Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_下, Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_左, Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_右})
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位.Name = "TSMenuItem_MM_Help_主界面_快捷菜单方位"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单方位, "TSMenuItem_MM_Help_主界面_快捷菜单方位")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单方位_上
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_上.Name = "TSMenuItem_MM_Help_主界面_快捷菜单方位_上"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_上, "TSMenuItem_MM_Help_主界面_快捷菜单方位_上")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单方位_下
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_下.Name = "TSMenuItem_MM_Help_主界面_快捷菜单方位_下"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_下, "TSMenuItem_MM_Help_主界面_快捷菜单方位_下")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单方位_左
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_左.Name = "TSMenuItem_MM_Help_主界面_快捷菜单方位_左"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_左, "TSMenuItem_MM_Help_主界面_快捷菜单方位_左")
        '
        'TSMenuItem_MM_Help_主界面_快捷菜单方位_右
        '
        Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_右.Name = "TSMenuItem_MM_Help_主界面_快捷菜单方位_右"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_快捷菜单方位_右, "TSMenuItem_MM_Help_主界面_快捷菜单方位_右")
        '
        'TSMenuItem_MM_Help_主界面_保存最后位置
        '
        Me.TSMenuItem_MM_Help_主界面_保存最后位置.Checked = My.MySettings.Default.MainSaveLocation
        Me.TSMenuItem_MM_Help_主界面_保存最后位置.Name = "TSMenuItem_MM_Help_主界面_保存最后位置"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_主界面_保存最后位置, "TSMenuItem_MM_Help_主界面_保存最后位置")
        '
        '插件ToolStripMenuItem
        '
        Me.插件ToolStripMenuItem.Name = "插件ToolStripMenuItem"
        resources.ApplyResources(Me.插件ToolStripMenuItem, "插件ToolStripMenuItem")
        '
        'TSMenuItem_MM_Help_数据管理入口
        '
        Me.TSMenuItem_MM_Help_数据管理入口.Name = "TSMenuItem_MM_Help_数据管理入口"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_数据管理入口, "TSMenuItem_MM_Help_数据管理入口")
        '
        'TSMenuItem_MM_Help_组装单
        '
        Me.TSMenuItem_MM_Help_组装单.Name = "TSMenuItem_MM_Help_组装单"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_组装单, "TSMenuItem_MM_Help_组装单")
        Me.TSMenuItem_MM_Help_组装单.Visible = My.MySettings.Default.Debug
        '
        'TSMenuItem_MM_Help_下载
        '
        Me.TSMenuItem_MM_Help_下载.Name = "TSMenuItem_MM_Help_下载"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_下载, "TSMenuItem_MM_Help_下载")
        '
        'TSMenuItem_MM_Help_查看本公司最新促销
        '
        Me.TSMenuItem_MM_Help_查看本公司最新促销.Name = "TSMenuItem_MM_Help_查看本公司最新促销"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_查看本公司最新促销, "TSMenuItem_MM_Help_查看本公司最新促销")
        '
        'TSMenuItem_MM_Help_附加程序
        '
        Me.TSMenuItem_MM_Help_附加程序.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenuItem_MM_Help_附加程序_西汉汉西字典, Me.组策略限制程序执行ToolStripMenuItem, Me.同步时间ToolStripMenuItem, Me.禁用控制面板时间ToolStripMenuItem, Me.远程功能检测ToolStripMenuItem, Me.光影魔术手ToolStripMenuItem, Me.报表设计器ToolStripMenuItem, Me.Brother闪灯故障复位步骤ToolStripMenuItem, Me.小票打印机NVLogo图片工具下载ToolStripMenuItem, Me.修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem, Me.强力修复ToolStripMenuItem, Me.在线客服ToolStripMenuItem, Me.表格处理ToolStripMenuItem})
        Me.TSMenuItem_MM_Help_附加程序.Name = "TSMenuItem_MM_Help_附加程序"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_附加程序, "TSMenuItem_MM_Help_附加程序")
        '
        'TSMenuItem_MM_Help_附加程序_西汉汉西字典
        '
        Me.TSMenuItem_MM_Help_附加程序_西汉汉西字典.Name = "TSMenuItem_MM_Help_附加程序_西汉汉西字典"
        resources.ApplyResources(Me.TSMenuItem_MM_Help_附加程序_西汉汉西字典, "TSMenuItem_MM_Help_附加程序_西汉汉西字典")
        Me.TSMenuItem_MM_Help_附加程序_西汉汉西字典.Tag = "SelreliaDict.exe"
        '
        '组策略限制程序执行ToolStripMenuItem
        '
        Me.组策略限制程序执行ToolStripMenuItem.Name = "组策略限制程序执行ToolStripMenuItem"
        resources.ApplyResources(Me.组策略限制程序执行ToolStripMenuItem, "组策略限制程序执行ToolStripMenuItem")
        Me.组策略限制程序执行ToolStripMenuItem.Tag = "cmd\gpedit.exe"
        '
        '同步时间ToolStripMenuItem
        '
        Me.同步时间ToolStripMenuItem.Name = "同步时间ToolStripMenuItem"
        resources.ApplyResources(Me.同步时间ToolStripMenuItem, "同步时间ToolStripMenuItem")
        '
        '禁用控制面板时间ToolStripMenuItem
        '
        Me.禁用控制面板时间ToolStripMenuItem.Name = "禁用控制面板时间ToolStripMenuItem"
        resources.ApplyResources(Me.禁用控制面板时间ToolStripMenuItem, "禁用控制面板时间ToolStripMenuItem")
        '
        '远程功能检测ToolStripMenuItem
        '
        Me.远程功能检测ToolStripMenuItem.Name = "远程功能检测ToolStripMenuItem"
        resources.ApplyResources(Me.远程功能检测ToolStripMenuItem, "远程功能检测ToolStripMenuItem")
        Me.远程功能检测ToolStripMenuItem.Tag = "https://pos.support.example/app/ping/?do=1"
        '
        '光影魔术手ToolStripMenuItem
        '
        Me.光影魔术手ToolStripMenuItem.Name = "光影魔术手ToolStripMenuItem"
        resources.ApplyResources(Me.光影魔术手ToolStripMenuItem, "光影魔术手ToolStripMenuItem")
        Me.光影魔术手ToolStripMenuItem.Tag = "http://vendor.example/file/%E5%85%89%E5%BD%B1%E9%AD%94%E6%9C%AF%E6%89%8B.exe"
        '
        '报表设计器ToolStripMenuItem
        '
        Me.报表设计器ToolStripMenuItem.Name = "报表设计器ToolStripMenuItem"
        resources.ApplyResources(Me.报表设计器ToolStripMenuItem, "报表设计器ToolStripMenuItem")
        Me.报表设计器ToolStripMenuItem.Tag = "http://vendor.example/2014/RDLC%E6%8A%A5%E8%A1%A8%E8%AE%BE%E8%AE%A1%E5%99%A8.msi"
        '
        'Brother闪灯故障复位步骤ToolStripMenuItem
        '
        Me.Brother闪灯故障复位步骤ToolStripMenuItem.Name = "Brother闪灯故障复位步骤ToolStripMenuItem"
        resources.ApplyResources(Me.Brother闪灯故障复位步骤ToolStripMenuItem, "Brother闪灯故障复位步骤ToolStripMenuItem")
        Me.Brother闪灯故障复位步骤ToolStripMenuItem.Tag = "http://vendor.example/file/Brother%E9%97%AA%E7%81%AF%E6%95%85%E9%9A%9C%E5%A4%8D%E4%BD%8D%E6%AD%A5%E9%AA%A4.txt"
        '
        '小票打印机NVLogo图片工具下载ToolStripMenuItem
        '
        Me.小票打印机NVLogo图片工具下载ToolStripMenuItem.Name = "小票打印机NVLogo图片工具下载ToolStripMenuItem"
        resources.ApplyResources(Me.小票打印机NVLogo图片工具下载ToolStripMenuItem, "小票打印机NVLogo图片工具下载ToolStripMenuItem")
        Me.小票打印机NVLogo图片工具下载ToolStripMenuItem.Tag = "https://vendor.example/www/files/drivers/XPrinter%20V3.0C.rar"
        '
        '修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem
        '
        Me.修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem.Name = "修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem"
        resources.ApplyResources(Me.修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem, "修复时间格式博浩会自动修改注册表造成格式乱码ToolStripMenuItem")
        '
        '强力修复ToolStripMenuItem
        '
        Me.强力修复ToolStripMenuItem.Name = "强力修复ToolStripMenuItem"
        resources.ApplyResources(Me.强力修复ToolStripMenuItem, "强力修复ToolStripMenuItem")
        '
        '在线客服ToolStripMenuItem
        '
        Me.在线客服ToolStripMenuItem.Name = "在线客服ToolStripMenuItem"
        resources.ApplyResources(Me.在线客服ToolStripMenuItem, "在线客服ToolStripMenuItem")
        Me.在线客服ToolStripMenuItem.Tag = "https://vendor.example/www/files/tools/btnPlus1.exe"
        '
        '表格处理ToolStripMenuItem
        '
        Me.表格处理ToolStripMenuItem.Name = "表格处理ToolStripMenuItem"
        resources.ApplyResources(Me.表格处理ToolStripMenuItem, "表格处理ToolStripMenuItem")
        Me.表格处理ToolStripMenuItem.Tag = "https://vendor.example/www/files/tools/FreeExcelHiDpi.exe"
        '
        '配置文件ToolStripMenuItem
        '
        Me.配置文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.恢复配置文件ToolStripMenuItem, Me.重做今日备份ToolStripMenuItem, Me.ToolStripSeparator3, Me.从2013升级配置文件ToolStripMenuItem1, Me.从老版本升级配置文件ToolStripMenuItem, Me.ToolStripSeparator2, Me.menu日志, Me.ToolStripSeparator11, Me.打开备份文件夹ToolStripMenuItem, Me.当前配置文件ToolStripMenuItem, Me.Net46版本配置文件ToolStripMenuItem, Me.Net20版本配置文件ToolStripMenuItem, Me.配置文件ToolStripMenuItem1, Me.调试ToolStripMenuItem, Me.新版设置ToolStripMenuItem})
        Me.配置文件ToolStripMenuItem.Name = "配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.配置文件ToolStripMenuItem, "配置文件ToolStripMenuItem")
        '
        '恢复配置文件ToolStripMenuItem
        '
        Me.恢复配置文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem配置文件1, Me.ToolStripMenuItem配置文件2, Me.ToolStripMenuItem配置文件3, Me.ToolStripMenuItem配置文件4, Me.ToolStripMenuItem配置文件5, Me.ToolStripMenuItem配置文件6, Me.ToolStripMenuItem配置文件7, Me.ToolStripMenuItem配置文件8, Me.ToolStripMenuItem配置文件9, Me.ToolStripMenuItem配置文件10})
        Me.恢复配置文件ToolStripMenuItem.Name = "恢复配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.恢复配置文件ToolStripMenuItem, "恢复配置文件ToolStripMenuItem")
        '
        'ToolStripMenuItem配置文件1
        '
        Me.ToolStripMenuItem配置文件1.Name = "ToolStripMenuItem配置文件1"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件1, "ToolStripMenuItem配置文件1")
        '
        'ToolStripMenuItem配置文件2
        '
        Me.ToolStripMenuItem配置文件2.Name = "ToolStripMenuItem配置文件2"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件2, "ToolStripMenuItem配置文件2")
        '
        'ToolStripMenuItem配置文件3
        '
        Me.ToolStripMenuItem配置文件3.Name = "ToolStripMenuItem配置文件3"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件3, "ToolStripMenuItem配置文件3")
        '
        'ToolStripMenuItem配置文件4
        '
        Me.ToolStripMenuItem配置文件4.Name = "ToolStripMenuItem配置文件4"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件4, "ToolStripMenuItem配置文件4")
        '
        'ToolStripMenuItem配置文件5
        '
        Me.ToolStripMenuItem配置文件5.Name = "ToolStripMenuItem配置文件5"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件5, "ToolStripMenuItem配置文件5")
        '
        'ToolStripMenuItem配置文件6
        '
        Me.ToolStripMenuItem配置文件6.Name = "ToolStripMenuItem配置文件6"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件6, "ToolStripMenuItem配置文件6")
        '
        'ToolStripMenuItem配置文件7
        '
        Me.ToolStripMenuItem配置文件7.Name = "ToolStripMenuItem配置文件7"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件7, "ToolStripMenuItem配置文件7")
        '
        'ToolStripMenuItem配置文件8
        '
        Me.ToolStripMenuItem配置文件8.Name = "ToolStripMenuItem配置文件8"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件8, "ToolStripMenuItem配置文件8")
        '
        'ToolStripMenuItem配置文件9
        '
        Me.ToolStripMenuItem配置文件9.Name = "ToolStripMenuItem配置文件9"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件9, "ToolStripMenuItem配置文件9")
        '
        'ToolStripMenuItem配置文件10
        '
        Me.ToolStripMenuItem配置文件10.Name = "ToolStripMenuItem配置文件10"
        resources.ApplyResources(Me.ToolStripMenuItem配置文件10, "ToolStripMenuItem配置文件10")
        '
        '重做今日备份ToolStripMenuItem
        '
        Me.重做今日备份ToolStripMenuItem.Name = "重做今日备份ToolStripMenuItem"
        resources.ApplyResources(Me.重做今日备份ToolStripMenuItem, "重做今日备份ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '从2013升级配置文件ToolStripMenuItem1
        '
        Me.从2013升级配置文件ToolStripMenuItem1.Name = "从2013升级配置文件ToolStripMenuItem1"
        resources.ApplyResources(Me.从2013升级配置文件ToolStripMenuItem1, "从2013升级配置文件ToolStripMenuItem1")
        '
        '从老版本升级配置文件ToolStripMenuItem
        '
        Me.从老版本升级配置文件ToolStripMenuItem.Name = "从老版本升级配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.从老版本升级配置文件ToolStripMenuItem, "从老版本升级配置文件ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'menu日志
        '
        Me.menu日志.Name = "menu日志"
        resources.ApplyResources(Me.menu日志, "menu日志")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '打开备份文件夹ToolStripMenuItem
        '
        Me.打开备份文件夹ToolStripMenuItem.Name = "打开备份文件夹ToolStripMenuItem"
        resources.ApplyResources(Me.打开备份文件夹ToolStripMenuItem, "打开备份文件夹ToolStripMenuItem")
        '
        '当前配置文件ToolStripMenuItem
        '
        Me.当前配置文件ToolStripMenuItem.Name = "当前配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.当前配置文件ToolStripMenuItem, "当前配置文件ToolStripMenuItem")
        '
        'Net46版本配置文件ToolStripMenuItem
        '
        Me.Net46版本配置文件ToolStripMenuItem.Name = "Net46版本配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.Net46版本配置文件ToolStripMenuItem, "Net46版本配置文件ToolStripMenuItem")
        '
        'Net20版本配置文件ToolStripMenuItem
        '
        Me.Net20版本配置文件ToolStripMenuItem.Name = "Net20版本配置文件ToolStripMenuItem"
        resources.ApplyResources(Me.Net20版本配置文件ToolStripMenuItem, "Net20版本配置文件ToolStripMenuItem")
        '
        '配置文件ToolStripMenuItem1
        '
        Me.配置文件ToolStripMenuItem1.Name = "配置文件ToolStripMenuItem1"
        resources.ApplyResources(Me.配置文件ToolStripMenuItem1, "配置文件ToolStripMenuItem1")
        '
        '调试ToolStripMenuItem
        '
        Me.调试ToolStripMenuItem.Name = "调试ToolStripMenuItem"
        resources.ApplyResources(Me.调试ToolStripMenuItem, "调试ToolStripMenuItem")
        '
        '新版设置ToolStripMenuItem
        '
        Me.新版设置ToolStripMenuItem.Name = "新版设置ToolStripMenuItem"
        resources.ApplyResources(Me.新版设置ToolStripMenuItem, "新版设置ToolStripMenuItem")
        Me.新版设置ToolStripMenuItem.Tag = "FormDI"
        '
        'UpgradePackToolStripMenuItem
        '
        Me.UpgradePackToolStripMenuItem.Name = "UpgradePackToolStripMenuItem"
        resources.ApplyResources(Me.UpgradePackToolStripMenuItem, "UpgradePackToolStripMenuItem")
        '
        'Menu附加
        '
        Me.Menu附加.Name = "Menu附加"
        resources.ApplyResources(Me.Menu附加, "Menu附加")
        '
        'BottomToolStripPanel
        '
        resources.ApplyResources(Me.BottomToolStripPanel, "BottomToolStripPanel")
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'TopToolStripPanel
        '
        resources.ApplyResources(Me.TopToolStripPanel, "TopToolStripPanel")
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'RightToolStripPanel
        '
        resources.ApplyResources(Me.RightToolStripPanel, "RightToolStripPanel")
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'LeftToolStripPanel
        '
        resources.ApplyResources(Me.LeftToolStripPanel, "LeftToolStripPanel")
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'ContentPanel
        '
        resources.ApplyResources(Me.ContentPanel, "ContentPanel")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.action_ed
        Me.ToolStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Dock", My.MySettings.Default, "MainToolStrip1Dock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStrip1.Dock = My.MySettings.Default.MainToolStrip1Dock
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_SimpleSale, Me.ToolStripButton_Sale, Me.ToolStripButton_SaleReturns, Me.ToolStripButton_Buy_初期数据录入, Me.ToolStripButton_Buy, Me.ToolStripButton_Client, Me.ToolStripButton_Product, Me.ToolStripButtonSync, Me.ToolStripSeparator_M1, Me.ToolStripButton_Punto, Me.ToolStripButton_Financial, Me.ToolStripButton_Report, Me.btnexeReoGridEditor, Me.ButtonTVQS, Me.ToolStripSeparator_M2, Me.ToolStripButton_Config, Me.ToolStripSeparator_M3, Me.ToolStripButton_langES, Me.ToolStripButton_langCHS, Me.ToolStripButton_Exit})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton_SimpleSale
        '
        Me.ToolStripButton_SimpleSale.Image = My.Resources.Resources.shopping_basket_red
        resources.ApplyResources(Me.ToolStripButton_SimpleSale, "ToolStripButton_SimpleSale")
        Me.ToolStripButton_SimpleSale.Name = "ToolStripButton_SimpleSale"
        '
        'ToolStripButton_Sale
        '
        Me.ToolStripButton_Sale.Image = My.Resources.Resources.shopping_basket_red
        resources.ApplyResources(Me.ToolStripButton_Sale, "ToolStripButton_Sale")
        Me.ToolStripButton_Sale.Name = "ToolStripButton_Sale"
        '
        'ToolStripButton_SaleReturns
        '
        Me.ToolStripButton_SaleReturns.Image = My.Resources.Resources.action_edit
        resources.ApplyResources(Me.ToolStripButton_SaleReturns, "ToolStripButton_SaleReturns")
        Me.ToolStripButton_SaleReturns.Name = "ToolStripButton_SaleReturns"
        Me.ToolStripButton_SaleReturns.Visible = My.MySettings.Default.SaleReturns
        '
        'ToolStripButton_Buy_初期数据录入
        '
        Me.ToolStripButton_Buy_初期数据录入.Image = My.Resources.Resources.quick_restart
        resources.ApplyResources(Me.ToolStripButton_Buy_初期数据录入, "ToolStripButton_Buy_初期数据录入")
        Me.ToolStripButton_Buy_初期数据录入.Name = "ToolStripButton_Buy_初期数据录入"
        '
        'ToolStripButton_Buy
        '
        Me.ToolStripButton_Buy.Image = My.Resources.Resources.delivery
        resources.ApplyResources(Me.ToolStripButton_Buy, "ToolStripButton_Buy")
        Me.ToolStripButton_Buy.Name = "ToolStripButton_Buy"
        '
        'ToolStripButton_Client
        '
        Me.ToolStripButton_Client.Image = My.Resources.Resources.app_Login_Manager
        resources.ApplyResources(Me.ToolStripButton_Client, "ToolStripButton_Client")
        Me.ToolStripButton_Client.Name = "ToolStripButton_Client"
        '
        'ToolStripButton_Product
        '
        Me.ToolStripButton_Product.Image = My.Resources.Resources.list
        resources.ApplyResources(Me.ToolStripButton_Product, "ToolStripButton_Product")
        Me.ToolStripButton_Product.Name = "ToolStripButton_Product"
        '
        'ToolStripButtonSync
        '
        Me.ToolStripButtonSync.Image = My.Resources.Resources.sync
        resources.ApplyResources(Me.ToolStripButtonSync, "ToolStripButtonSync")
        Me.ToolStripButtonSync.Name = "ToolStripButtonSync"
        '
        'ToolStripSeparator_M1
        '
        Me.ToolStripSeparator_M1.Name = "ToolStripSeparator_M1"
        resources.ApplyResources(Me.ToolStripSeparator_M1, "ToolStripSeparator_M1")
        '
        'ToolStripButton_Punto
        '
        Me.ToolStripButton_Punto.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.ToolStripButton_Punto, "ToolStripButton_Punto")
        Me.ToolStripButton_Punto.Name = "ToolStripButton_Punto"
        Me.ToolStripButton_Punto.Visible = My.MySettings.Default.OrdersPunto
        '
        'ToolStripButton_Financial
        '
        Me.ToolStripButton_Financial.Image = My.Resources.Resources.main_sale
        resources.ApplyResources(Me.ToolStripButton_Financial, "ToolStripButton_Financial")
        Me.ToolStripButton_Financial.Name = "ToolStripButton_Financial"
        '
        'ToolStripButton_Report
        '
        Me.ToolStripButton_Report.Image = My.Resources.Resources.main_report
        resources.ApplyResources(Me.ToolStripButton_Report, "ToolStripButton_Report")
        Me.ToolStripButton_Report.Name = "ToolStripButton_Report"
        '
        'btnexeReoGridEditor
        '
        Me.btnexeReoGridEditor.Image = My.Resources.Resources.ReoGrid
        resources.ApplyResources(Me.btnexeReoGridEditor, "btnexeReoGridEditor")
        Me.btnexeReoGridEditor.Name = "btnexeReoGridEditor"
        Me.btnexeReoGridEditor.Tag = "unvell.ReoGridEditor.exe"
        '
        'ButtonTVQS
        '
        Me.ButtonTVQS.Image = My.Resources.Resources.teamviewerqs
        resources.ApplyResources(Me.ButtonTVQS, "ButtonTVQS")
        Me.ButtonTVQS.Name = "ButtonTVQS"
        Me.ButtonTVQS.Tag = ""
        '
        'ToolStripSeparator_M2
        '
        Me.ToolStripSeparator_M2.Name = "ToolStripSeparator_M2"
        resources.ApplyResources(Me.ToolStripSeparator_M2, "ToolStripSeparator_M2")
        '
        'ToolStripButton_Config
        '
        Me.ToolStripButton_Config.Image = My.Resources.Resources.action_config
        resources.ApplyResources(Me.ToolStripButton_Config, "ToolStripButton_Config")
        Me.ToolStripButton_Config.Name = "ToolStripButton_Config"
        '
        'ToolStripSeparator_M3
        '
        Me.ToolStripSeparator_M3.Name = "ToolStripSeparator_M3"
        resources.ApplyResources(Me.ToolStripSeparator_M3, "ToolStripSeparator_M3")
        '
        'ToolStripButton_langES
        '
        Me.ToolStripButton_langES.Image = My.Resources.Resources.action_flag_spanish
        resources.ApplyResources(Me.ToolStripButton_langES, "ToolStripButton_langES")
        Me.ToolStripButton_langES.Name = "ToolStripButton_langES"
        '
        'ToolStripButton_langCHS
        '
        Me.ToolStripButton_langCHS.Image = My.Resources.Resources.action_flag_chinese
        resources.ApplyResources(Me.ToolStripButton_langCHS, "ToolStripButton_langCHS")
        Me.ToolStripButton_langCHS.Name = "ToolStripButton_langCHS"
        '
        'ToolStripButton_Exit
        '
        Me.ToolStripButton_Exit.Image = My.Resources.Resources.action_exit
        resources.ApplyResources(Me.ToolStripButton_Exit, "ToolStripButton_Exit")
        Me.ToolStripButton_Exit.Name = "ToolStripButton_Exit"
        '
        'OpenFileDialogIMG
        '
        resources.ApplyResources(Me.OpenFileDialogIMG, "OpenFileDialogIMG")
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        Me.OpenFileDialogIMG.RestoreDirectory = True
        '
        'TransStringBindingSource
        '
        Me.TransStringBindingSource.DataMember = "TransString"
        Me.TransStringBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'jalvitiaDataSet
        '
        Me.jalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.jalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RichTextBoxNews
        '
        resources.ApplyResources(Me.RichTextBoxNews, "RichTextBoxNews")
        Me.RichTextBoxNews.Name = "RichTextBoxNews"
        '
        'TimerAutoClose
        '
        Me.TimerAutoClose.Interval = 1000
        '
        'Label_RegInfo
        '
        Me.Label_RegInfo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label_RegInfo, "Label_RegInfo")
        Me.Label_RegInfo.ForeColor = System.Drawing.Color.White
        Me.Label_RegInfo.Name = "Label_RegInfo"
        '
        'Timer_close
        '
        Me.Timer_close.Interval = 1000
        '
        'ToolStripStatusLabel_sysinfoTxt
        '
        resources.ApplyResources(Me.ToolStripStatusLabel_sysinfoTxt, "ToolStripStatusLabel_sysinfoTxt")
        Me.ToolStripStatusLabel_sysinfoTxt.Name = "ToolStripStatusLabel_sysinfoTxt"
        '
        'ToolStripStatusLabel_employyeTxt
        '
        Me.ToolStripStatusLabel_employyeTxt.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_employyeTxt.Name = "ToolStripStatusLabel_employyeTxt"
        resources.ApplyResources(Me.ToolStripStatusLabel_employyeTxt, "ToolStripStatusLabel_employyeTxt")
        '
        'ToolStripStatusLabel_EmployeeName
        '
        Me.ToolStripStatusLabel_EmployeeName.Name = "ToolStripStatusLabel_EmployeeName"
        resources.ApplyResources(Me.ToolStripStatusLabel_EmployeeName, "ToolStripStatusLabel_EmployeeName")
        '
        'ToolStripStatusLabel_DateTimeTxt
        '
        Me.ToolStripStatusLabel_DateTimeTxt.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_DateTimeTxt.Name = "ToolStripStatusLabel_DateTimeTxt"
        resources.ApplyResources(Me.ToolStripStatusLabel_DateTimeTxt, "ToolStripStatusLabel_DateTimeTxt")
        '
        'ToolStripStatusLabel_Datetime
        '
        Me.ToolStripStatusLabel_Datetime.Name = "ToolStripStatusLabel_Datetime"
        resources.ApplyResources(Me.ToolStripStatusLabel_Datetime, "ToolStripStatusLabel_Datetime")
        '
        'ToolStripStatusLabel_DBnameTxt
        '
        Me.ToolStripStatusLabel_DBnameTxt.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_DBnameTxt.Name = "ToolStripStatusLabel_DBnameTxt"
        resources.ApplyResources(Me.ToolStripStatusLabel_DBnameTxt, "ToolStripStatusLabel_DBnameTxt")
        '
        'ToolStripStatusLabel_DBname
        '
        Me.ToolStripStatusLabel_DBname.Name = "ToolStripStatusLabel_DBname"
        resources.ApplyResources(Me.ToolStripStatusLabel_DBname, "ToolStripStatusLabel_DBname")
        '
        'ToolStripStatusLabel_UpdateInfo
        '
        Me.ToolStripStatusLabel_UpdateInfo.AutoToolTip = True
        Me.ToolStripStatusLabel_UpdateInfo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_UpdateInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel_UpdateInfo.Name = "ToolStripStatusLabel_UpdateInfo"
        resources.ApplyResources(Me.ToolStripStatusLabel_UpdateInfo, "ToolStripStatusLabel_UpdateInfo")
        '
        'ToolStripStatusLabel_Ver
        '
        Me.ToolStripStatusLabel_Ver.Name = "ToolStripStatusLabel_Ver"
        resources.ApplyResources(Me.ToolStripStatusLabel_Ver, "ToolStripStatusLabel_Ver")
        '
        'ToolStripProgressBar_UpdateNewV
        '
        Me.ToolStripProgressBar_UpdateNewV.Name = "ToolStripProgressBar_UpdateNewV"
        resources.ApplyResources(Me.ToolStripProgressBar_UpdateNewV, "ToolStripProgressBar_UpdateNewV")
        '
        'ToolStripStatusLabel_Network
        '
        resources.ApplyResources(Me.ToolStripStatusLabel_Network, "ToolStripStatusLabel_Network")
        Me.ToolStripStatusLabel_Network.Image = My.Resources.Resources.NetOk
        Me.ToolStripStatusLabel_Network.Name = "ToolStripStatusLabel_Network"
        '
        'ToolStripStatusLabel_VIPserverStatus
        '
        Me.ToolStripStatusLabel_VIPserverStatus.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        resources.ApplyResources(Me.ToolStripStatusLabel_VIPserverStatus, "ToolStripStatusLabel_VIPserverStatus")
        Me.ToolStripStatusLabel_VIPserverStatus.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel_VIPserverStatus.Image = My.Resources.Resources.NetNoOk
        Me.ToolStripStatusLabel_VIPserverStatus.Name = "ToolStripStatusLabel_VIPserverStatus"
        '
        'ToolStripStatusLabel_AutoBakInfo
        '
        Me.ToolStripStatusLabel_AutoBakInfo.Name = "ToolStripStatusLabel_AutoBakInfo"
        resources.ApplyResources(Me.ToolStripStatusLabel_AutoBakInfo, "ToolStripStatusLabel_AutoBakInfo")
        '
        'StatusStrip_Down
        '
        Me.StatusStrip_Down.BackColor = System.Drawing.SystemColors.Menu
        Me.StatusStrip_Down.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbStatus, Me.ToolStrip服务状态, Me.ToolStripStatusLabel_sysinfoTxt, Me.ToolStripStatusLabel_employyeTxt, Me.ToolStripStatusLabel_EmployeeName, Me.ToolStripStatusLabel_DateTimeTxt, Me.ToolStripStatusLabel_Datetime, Me.ToolStripStatusLabel_DBnameTxt, Me.ToolStripStatusLabel_DBname, Me.ToolStripProgressBar_UpdateNewV, Me.ToolStripStatusLabel_VIPserverStatus, Me.ToolStripStatusLabel_Network, Me.ToolStripStatusLabel_AutoBakInfo, Me.ToolStripStatusLabel_DDNS_Refresh, Me.ToolStripStatusLabel_Ver, Me.ToolStripStatusLabel_UpdateInfo, Me.ToolStripStatusLabelComBarcode, Me.ToolStripStatusSyncProducts, Me.ToolStripStatusLabelLoginTimeout, Me.lb初始化, Me.Status网速})
        resources.ApplyResources(Me.StatusStrip_Down, "StatusStrip_Down")
        Me.StatusStrip_Down.Name = "StatusStrip_Down"
        '
        'lbStatus
        '
        Me.lbStatus.BackColor = System.Drawing.SystemColors.Menu
        resources.ApplyResources(Me.lbStatus, "lbStatus")
        Me.lbStatus.Name = "lbStatus"
        '
        'ToolStrip服务状态
        '
        Me.ToolStrip服务状态.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自动启动打印服务器ToolStripMenuItem, Me.日志1ToolStripMenuItem, Me.日志2ToolStripMenuItem, Me.IP地址ToolStripMenuItem, Me.打印服务器ToolStripMenuItem, Me.打印服务器编号TextBox, Me.txt打印说明})
        Me.ToolStrip服务状态.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        resources.ApplyResources(Me.ToolStrip服务状态, "ToolStrip服务状态")
        Me.ToolStrip服务状态.Name = "ToolStrip服务状态"
        '
        '自动启动打印服务器ToolStripMenuItem
        '
        Me.自动启动打印服务器ToolStripMenuItem.Checked = My.MySettings.Default.AutoStartPrintServer
        Me.自动启动打印服务器ToolStripMenuItem.Name = "自动启动打印服务器ToolStripMenuItem"
        resources.ApplyResources(Me.自动启动打印服务器ToolStripMenuItem, "自动启动打印服务器ToolStripMenuItem")
        '
        '日志1ToolStripMenuItem
        '
        Me.日志1ToolStripMenuItem.Name = "日志1ToolStripMenuItem"
        resources.ApplyResources(Me.日志1ToolStripMenuItem, "日志1ToolStripMenuItem")
        '
        '日志2ToolStripMenuItem
        '
        Me.日志2ToolStripMenuItem.Name = "日志2ToolStripMenuItem"
        resources.ApplyResources(Me.日志2ToolStripMenuItem, "日志2ToolStripMenuItem")
        '
        'IP地址ToolStripMenuItem
        '
        Me.IP地址ToolStripMenuItem.Name = "IP地址ToolStripMenuItem"
        resources.ApplyResources(Me.IP地址ToolStripMenuItem, "IP地址ToolStripMenuItem")
        '
        '打印服务器ToolStripMenuItem
        '
        Me.打印服务器ToolStripMenuItem.Name = "打印服务器ToolStripMenuItem"
        resources.ApplyResources(Me.打印服务器ToolStripMenuItem, "打印服务器ToolStripMenuItem")
        '
        '打印服务器编号TextBox
        '
        Me.打印服务器编号TextBox.Name = "打印服务器编号TextBox"
        resources.ApplyResources(Me.打印服务器编号TextBox, "打印服务器编号TextBox")
        Me.打印服务器编号TextBox.Text = My.MySettings.Default.prnServerNo
        '
        'txt打印说明
        '
        Me.txt打印说明.Name = "txt打印说明"
        resources.ApplyResources(Me.txt打印说明, "txt打印说明")
        '
        'ToolStripStatusLabel_DDNS_Refresh
        '
        Me.ToolStripStatusLabel_DDNS_Refresh.ActiveLinkColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel_DDNS_Refresh.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        resources.ApplyResources(Me.ToolStripStatusLabel_DDNS_Refresh, "ToolStripStatusLabel_DDNS_Refresh")
        Me.ToolStripStatusLabel_DDNS_Refresh.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel_DDNS_Refresh.Name = "ToolStripStatusLabel_DDNS_Refresh"
        Me.ToolStripStatusLabel_DDNS_Refresh.Visible = My.MySettings.Default.DDNS_Active
        '
        'ToolStripStatusLabelComBarcode
        '
        Me.ToolStripStatusLabelComBarcode.Name = "ToolStripStatusLabelComBarcode"
        resources.ApplyResources(Me.ToolStripStatusLabelComBarcode, "ToolStripStatusLabelComBarcode")
        '
        'ToolStripStatusSyncProducts
        '
        Me.ToolStripStatusSyncProducts.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusSyncProducts.Name = "ToolStripStatusSyncProducts"
        resources.ApplyResources(Me.ToolStripStatusSyncProducts, "ToolStripStatusSyncProducts")
        '
        'ToolStripStatusLabelLoginTimeout
        '
        Me.ToolStripStatusLabelLoginTimeout.Name = "ToolStripStatusLabelLoginTimeout"
        resources.ApplyResources(Me.ToolStripStatusLabelLoginTimeout, "ToolStripStatusLabelLoginTimeout")
        '
        'lb初始化
        '
        Me.lb初始化.Name = "lb初始化"
        resources.ApplyResources(Me.lb初始化, "lb初始化")
        '
        'Status网速
        '
        Me.Status网速.Name = "Status网速"
        resources.ApplyResources(Me.Status网速, "Status网速")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        '
        'TimerLectorSerialPort
        '
        Me.TimerLectorSerialPort.Enabled = True
        '
        'TimerRefreshDiaohuodan
        '
        Me.TimerRefreshDiaohuodan.Enabled = My.MySettings.Default.TimerRefreshDiaohuodan
        Me.TimerRefreshDiaohuodan.Interval = 30000
        '
        'TimerRepeatChkNewOrder
        '
        Me.TimerRepeatChkNewOrder.Interval = 6000
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'TimerChkWebPrint
        '
        Me.TimerChkWebPrint.Interval = 3000
        '
        'ToolStripEx
        '
        Me.ToolStripEx.BackColor = System.Drawing.SystemColors.Menu
        Me.ToolStripEx.BackgroundImage = My.Resources.Resources.action_ed
        Me.ToolStripEx.DataBindings.Add(New System.Windows.Forms.Binding("Dock", My.MySettings.Default, "MainToolStrip1Dock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStripEx.Dock = My.MySettings.Default.MainToolStrip1Dock
        resources.ApplyResources(Me.ToolStripEx, "ToolStripEx")
        Me.ToolStripEx.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStripEx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonFormParkingIn, Me.ToolStripButtonFormParkingOut, Me.btnFormPurchaseDirect20, Me.btnFormMiniWebAPP, Me.btnFormCheckError, Me.btnFormSeller, Me.btnFormMiniUsers, Me.btnFormSpecList, Me.btnFormPromotions, Me.btnFormReport2020, Me.btnFormDI})
        Me.ToolStripEx.Name = "ToolStripEx"
        '
        'ToolStripButtonFormParkingIn
        '
        resources.ApplyResources(Me.ToolStripButtonFormParkingIn, "ToolStripButtonFormParkingIn")
        Me.ToolStripButtonFormParkingIn.Name = "ToolStripButtonFormParkingIn"
        '
        'ToolStripButtonFormParkingOut
        '
        resources.ApplyResources(Me.ToolStripButtonFormParkingOut, "ToolStripButtonFormParkingOut")
        Me.ToolStripButtonFormParkingOut.Name = "ToolStripButtonFormParkingOut"
        '
        'btnFormPurchaseDirect20
        '
        Me.btnFormPurchaseDirect20.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormPurchaseDirect20, "btnFormPurchaseDirect20")
        Me.btnFormPurchaseDirect20.Name = "btnFormPurchaseDirect20"
        Me.btnFormPurchaseDirect20.Tag = "FormPurchaseDirect20"
        '
        'btnFormMiniWebAPP
        '
        Me.btnFormMiniWebAPP.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormMiniWebAPP, "btnFormMiniWebAPP")
        Me.btnFormMiniWebAPP.Name = "btnFormMiniWebAPP"
        Me.btnFormMiniWebAPP.Tag = "FormMiniWebAPP"
        '
        'btnFormCheckError
        '
        Me.btnFormCheckError.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormCheckError, "btnFormCheckError")
        Me.btnFormCheckError.Name = "btnFormCheckError"
        Me.btnFormCheckError.Tag = "FormCheckError"
        '
        'btnFormSeller
        '
        Me.btnFormSeller.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormSeller, "btnFormSeller")
        Me.btnFormSeller.Name = "btnFormSeller"
        Me.btnFormSeller.Tag = ""
        '
        'btnFormMiniUsers
        '
        Me.btnFormMiniUsers.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormMiniUsers, "btnFormMiniUsers")
        Me.btnFormMiniUsers.Name = "btnFormMiniUsers"
        Me.btnFormMiniUsers.Tag = ""
        '
        'btnFormSpecList
        '
        Me.btnFormSpecList.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormSpecList, "btnFormSpecList")
        Me.btnFormSpecList.Name = "btnFormSpecList"
        Me.btnFormSpecList.Tag = ""
        '
        'btnFormPromotions
        '
        Me.btnFormPromotions.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormPromotions, "btnFormPromotions")
        Me.btnFormPromotions.Name = "btnFormPromotions"
        Me.btnFormPromotions.Tag = ""
        '
        'btnFormReport2020
        '
        Me.btnFormReport2020.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormReport2020, "btnFormReport2020")
        Me.btnFormReport2020.Name = "btnFormReport2020"
        Me.btnFormReport2020.Tag = ""
        '
        'btnFormDI
        '
        Me.btnFormDI.Image = My.Resources.Resources.vip1
        resources.ApplyResources(Me.btnFormDI, "btnFormDI")
        Me.btnFormDI.Name = "btnFormDI"
        Me.btnFormDI.Tag = "FormDI"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPlus1)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPlus2)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPlus3)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPlus4)
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'btnPlus1
        '
        Me.btnPlus1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnPlus1, "btnPlus1")
        Me.btnPlus1.Name = "btnPlus1"
        Me.btnPlus1.Tag = "客户在线咨询"
        Me.btnPlus1.UseVisualStyleBackColor = False
        '
        'btnPlus2
        '
        Me.btnPlus2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnPlus2, "btnPlus2")
        Me.btnPlus2.Name = "btnPlus2"
        Me.btnPlus2.Tag = "远程连接"
        Me.btnPlus2.UseVisualStyleBackColor = False
        '
        'btnPlus3
        '
        Me.btnPlus3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnPlus3, "btnPlus3")
        Me.btnPlus3.Name = "btnPlus3"
        Me.btnPlus3.Tag = "发送截屏"
        Me.btnPlus3.UseVisualStyleBackColor = False
        '
        'btnPlus4
        '
        Me.btnPlus4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnPlus4, "btnPlus4")
        Me.btnPlus4.Name = "btnPlus4"
        Me.btnPlus4.Tag = "4号"
        Me.btnPlus4.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label_RegInfo, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RichTextBoxNews, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RichTextBox1, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'FormMainMenu
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.ToolStripEx)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip_Down)
        Me.Controls.Add(Me.MenuStrip_MainMenu)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip_MainMenu
        Me.Name = "FormMainMenu"
        Me.MenuStrip_MainMenu.ResumeLayout(False)
        Me.MenuStrip_MainMenu.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TransStringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip_Down.ResumeLayout(False)
        Me.StatusStrip_Down.PerformLayout()
        Me.ToolStripEx.ResumeLayout(False)
        Me.ToolStripEx.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
