Namespace tienda_Sql
Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents TSMenuItem_MM_Buy_Separator3 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Orders_Separator5 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Orders_Client As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_Separator4 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Stock_折扣促销管理 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Finacial_往来货款管理 As ToolStripMenuItem
    Friend WithEvents ToolStripButton_SimpleSale As ToolStripButton
    Friend WithEvents TSMenuItem_MM_Client_付款单 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_欠款记录 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_Separator2 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Stock_Separator1 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Stock_查询 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_商品列表设置 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_付款单列表 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_英文 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_正體中文 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_数据管理入口 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_按商品查询单据 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_进货统计 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_远程查询 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_远程协助 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_在线更新 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_保质期查询 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_组装单 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_月报表 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_Separator3 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Stock_库位商品存放管理 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_库存总额 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_Separator1 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Inquiry_经营总计 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_Separator3 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Inquiry_调整中心 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_下载 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Buy_Separator5 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Buy_初期数据录入 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_鞋类管理 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_鞋类管理_生成条码 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_鞋类管理_颜色 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_鞋类管理_尺寸 As ToolStripMenuItem

    Friend WithEvents TSMenuItem_MM_Help_查看本公司最新促销 As ToolStripMenuItem

    Friend WithEvents TSMenuItem_MM_Help_主界面_保存最后位置 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_Separator4 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Config_清除重复进程 As ToolStripMenuItem
    Friend WithEvents ServiceController1 As ServiceProcess.ServiceController
    Friend WithEvents TSMenuItem_MM_Config_清除打印列表 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_升级Dev As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_多点数据连接 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_按销售员查询 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_商品经营历程 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_附加程序 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_附加程序_西汉汉西字典 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_Separator4 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Stock_盘点机接口 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_总表 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Help_WhatsNew As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_Separator_IVA As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_成品条码管理 As ToolStripMenuItem
    Friend WithEvents 成品条码库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 成品条码经营历程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_查询商品图片 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Stock_鞋类管理_服装Plus As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_PicOrder As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_月报表带客户税号 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_Separator6 As ToolStripSeparator
    Friend WithEvents TSMenuItem_MM_Orders_SysMSG As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_同步远程客户 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Client_查询发票 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_高级 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_高级_发送数据 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Config_高级_管理 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_PicOrder2012 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Orders_Exit As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Inquiry_销售员提成 As ToolStripMenuItem
    Friend WithEvents RichTextBoxNews As RichTextBox
    Friend WithEvents TSMenuItem_MM_Client_客户资料导入 As ToolStripMenuItem
    Friend WithEvents TSMenuItem_MM_Language_波兰语 As ToolStripMenuItem
    Friend WithEvents TimerAutoClose As Timer
    Friend WithEvents TSMenuItem_MM_Orders_Sync2012 As ToolStripMenuItem
    Friend WithEvents Label_RegInfo As Label
    Friend WithEvents Timer_close As Timer
End Class
End Namespace
