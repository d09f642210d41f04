Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents VIP卡CTRLF1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelVIP As System.Windows.Forms.Label
    Friend WithEvents 读取停车小票信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents TimerPIDSerial As System.Windows.Forms.Timer
    Friend WithEvents LabelSalsman As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItemExpPhotoList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读取临时文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem分发配货单据 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印出货单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem分单 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelWeight As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItemWeight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 颜色尺寸选择器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxEDGProfits As TextBox
    Friend WithEvents ToolStripMenuItem打印折扣II单据 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents 附加信息ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印出货单ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 打印折扣II单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 合计II00ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents Menu改网络订单状态 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 输出提货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 关联文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents 生成新的库位提货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelMessage As Label
    Friend WithEvents 步骤ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents 自由编辑ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As ToolStripSeparator
    Friend WithEvents 结账后提示供应商分单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据用邮件发送ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 结账后提示单据用邮件发送ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents 对货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Menu标签 As ToolStripMenuItem
    Friend WithEvents 传送至上级主机ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 正式发票ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印推销员折扣单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label线程执行标记 As Label
    Friend WithEvents Label计算税率合计 As Label
    Friend WithEvents ToolStripAdvOption As ToolStripMenuItem
    Friend WithEvents Menu显示列 As ToolStripMenuItem
    Friend WithEvents Menu提成 As ToolStripMenuItem
End Class
End Namespace
