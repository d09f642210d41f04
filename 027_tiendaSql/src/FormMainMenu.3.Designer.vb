Namespace tienda_Sql
Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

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
