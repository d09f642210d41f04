Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu折扣II As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu合计II As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu利润II As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu不含税 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu原生数据 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTableOrders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTableOrderDetalis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 单据用邮件发送XMLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出XML文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu临时启用条码自由排序 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 分批发货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价格方式MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem价格1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem价格3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem价格4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 强制替换为选中价格方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelOrdersDtoLevel As System.Windows.Forms.Label
    Friend WithEvents 测试随机开单500行ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣组ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EspanolToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Menu库存 As ToolStripMenuItem
    Friend WithEvents Menu刷新库存列 As ToolStripMenuItem
    Friend WithEvents Menu从单据备注JSON生成新客户 As ToolStripMenuItem
    Friend WithEvents MenuItem价格2 As ToolStripMenuItem
    Friend WithEvents MenuItem价格5 As ToolStripMenuItem
    Friend WithEvents 打印到服务器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据用邮件发送ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Menu委托多线程打开 As ToolStripMenuItem
    Friend WithEvents Menu打印输出 As ToolStripMenuItem
    Friend WithEvents Menu关联文件 As ToolStripMenuItem
    Friend WithEvents Menu导入来源 As ToolStripMenuItem
    Friend WithEvents 图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As ToolStripSeparator
    Friend WithEvents Menu仓库管理 As ToolStripMenuItem
    Friend WithEvents 输出销售到输出ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents 内测1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Menu客户地址单 As ToolStripMenuItem
    Friend WithEvents GUIDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuInvoiceA As ToolStripMenuItem
    Friend WithEvents menuInvoiceB As ToolStripMenuItem
    Friend WithEvents menuInvoiceC As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As ToolStripSeparator
    Friend WithEvents 传送至RalletroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menu邮编 As ToolStripMenuItem
End Class
End Namespace
