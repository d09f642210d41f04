Namespace tienda_Sql
Partial Class FormPurchase
    Inherits System.Windows.Forms.Form

    Friend WithEvents 库位查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents LabelCS As Label
    Friend WithEvents ButtonChgDate As Button
    Friend WithEvents 其他ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 反转数量列ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BetaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 使用最后一张单据进货价ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 盘点单对比库存数量ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 盘点ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据类型ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 进货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 报损单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查找条码对货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 对货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 显示工厂价ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelpuPriceFactoryTotal As Label
    Friend WithEvents LabelpuPriceFactoryTotal_1 As Label
    Friend WithEvents TextBoxexchange_rate As TextBox
    Friend WithEvents Labelexchange_rate_1 As Label
    Friend WithEvents 使用供应商打印标签2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents 运输在途ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 订货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 合并ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 显示编号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 刷新编号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents 将本单据商品关联到指定类别ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As ToolStripMenuItem
    Public WithEvents TimerPIDSerial As Timer
    Friend WithEvents 按供应商分单输出Excel文件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProductsLiteTableAdapter As jalvitiaDataSetTableAdapters.ProductsLiteTableAdapter
    Friend WithEvents ProductsLiteBindingSource As BindingSource
    Friend WithEvents EXPORTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOptionsAtt As ToolStripMenuItem
    Friend WithEvents CheckBoxTaxInc As CheckBox
    Friend WithEvents 高级ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 高级订货分配界面ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents 输出入货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButtonIMP_Barcode As ToolStripSplitButton
    Friend WithEvents A4条码打印方案ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 专业条码打印机方案ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
