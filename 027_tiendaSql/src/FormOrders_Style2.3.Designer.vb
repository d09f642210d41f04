Namespace tienda_Sql
Partial Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelTax As System.Windows.Forms.Panel
    Friend WithEvents StringTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StringTableAdapter
    Friend WithEvents StringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPriceIncTax As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAttachTax As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAttachTax As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFac As System.Windows.Forms.CheckBox
    Friend WithEvents 打印预览ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxRemark As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 备注ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingDetailsNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 使用价格2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelPaid As System.Windows.Forms.Label
    Friend WithEvents TextBoxEmployeeID As System.Windows.Forms.TextBox
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonSYS As System.Windows.Forms.ToolStripButton
    Friend WithEvents 单位设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用单位个ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用单位包ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用单位箱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印报价单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripButtonDiscunt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStripProduct As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 察看详细资料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequiredDateLabel As System.Windows.Forms.Label
    Friend WithEvents 出票使用条形码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxPuchaseTotal As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 以下产品不显示价格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents 获取订单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 组装单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 输入条码BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 显示条码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerFind As System.Windows.Forms.Timer
    Friend WithEvents LabelMSG As System.Windows.Forms.Label
    Friend WithEvents StockNameTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents StockNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
End Namespace
