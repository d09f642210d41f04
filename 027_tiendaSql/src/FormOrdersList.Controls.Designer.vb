Namespace tienda_Sql
Partial Class FormOrdersList
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxAttachTax As CheckBox
    Friend WithEvents ToolStripLabelSQL As ToolStripDropDownButton
    Friend WithEvents 号码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 备注ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据金额ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelTaxType As Label
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 重打单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印出货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单据设置为已读ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonExp As Button
    Friend WithEvents 合计IIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents 本单备注ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents CustomersBindingSource As BindingSource
    Friend WithEvents CustomersTableAdapter As jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents 参考号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查询相关单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 步骤ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem分发配货单据 As ToolStripMenuItem
    Friend WithEvents 整合分发单据信息ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 外部参考号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 对货ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 去除无商品锁定中单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonXML As Button
    Friend WithEvents 清理被注销未开单单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ButtonBatchProc As Button
    Friend WithEvents ToolStripLabel4 As ToolStripLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents 销售员ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 客户前段模糊查找ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 使用日期条件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 使用状态条件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 筛选StatusComboBox As ToolStripDropDownButton
    Friend WithEvents 已结账ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 服务中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 提货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 锁定中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 全部ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 被注销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 未开单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 订货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 调货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 网络订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 新网络订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents 前段模糊查找ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
End Class
End Namespace
