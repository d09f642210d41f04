Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents FacturaID2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelFacOffice As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAttachTaxInc As System.Windows.Forms.CheckBox
    Friend WithEvents LabelEmployeeName As System.Windows.Forms.Label
    Friend WithEvents LabelLabelEmployeeID As Label
    Friend WithEvents 确认订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimerPay As Timer
    Friend WithEvents TimerREMOTE As Timer
    Public WithEvents TextBoxRemark As TextBox
    Friend WithEvents InformeDeHoyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IMPSTOCKLISTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelPrintRow As Label
    Friend WithEvents 查找号码CtrlF2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelFac3 As Label
    Friend WithEvents 打开销售单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents TimerButtonToPay As Timer
    Friend WithEvents ProgressBarImportPu As ProgressBar
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 库位查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents 选择成品条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button折上折 As Button
    Friend WithEvents NumericUpDown折上折I As NumericUpDown
    Friend WithEvents ButtonChgDate As Button
    Friend WithEvents TimerShowInfo As Timer
    Friend WithEvents TextBoxBank As TextBox
    Friend WithEvents 临时设置为特殊商品ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据类型ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 销售单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 出票类型为调货单进价售价为空ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents 粘贴ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ContextMenuStripF2F3modify As ContextMenuStrip
    Friend WithEvents Factura2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Factura3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacturaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelTaxType As Label
    Friend WithEvents TimerSetReadOnlyLine As Timer
    Friend WithEvents 其他功能ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 按供应商分单输出Excel文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents CopyCreartNewOrderToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 粘贴2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Test2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents 保存单据ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
