Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents StockNameTableAdapter As jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents Products1TableAdapter As jalvitiaDataSetTableAdapters.Products1TableAdapter
    Friend WithEvents ProductsLiteTableAdapter As jalvitiaDataSetTableAdapters.ProductsLiteTableAdapter
    Friend WithEvents OrdersBindingSource As BindingSource
    Friend WithEvents Order_DetailsBindingSource As BindingSource
    Friend WithEvents StockNameBindingSource As BindingSource
    Friend WithEvents Products1BindingSource As BindingSource
    Friend WithEvents ProductsLiteBindingSource As BindingSource
    Friend WithEvents LabelCustomer As Label
    Friend WithEvents ToolStripButtonDiscunt As ToolStripButton
    Friend WithEvents ToolStripMenuItem打印报价单 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ContextMenuStripProduct As ContextMenuStrip
    Friend WithEvents 察看详细资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RequiredDateLabel As Label
    Friend WithEvents OrderDateDateTimePicker As DateTimePicker
    Friend WithEvents 出票使用条形码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxPuchaseTotal As TextBox
    Friend WithEvents ToolStripButtonCHGPW As ToolStripButton
    Friend WithEvents 以下商品不显示价格ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents 获取订单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 组装单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 输入条码BToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 显示条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelMSG As Label
    Friend WithEvents LabelStrStockName As Label
    Friend WithEvents ComboBoxAlmacen As ComboBox
    Friend WithEvents LabelDTO As Label
    Friend WithEvents TimerPriceTotal As Timer
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents 输出销售到ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveFileDialog As SaveFileDialog
    Friend WithEvents ShipAddressTextBox As TextBox
    Friend WithEvents 粘贴ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 复制ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSave As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemLoad As ToolStripMenuItem
    Friend WithEvents TimerAutoSave As Timer
    Friend WithEvents Label_CID As Label
    Friend WithEvents TimerPaste As Timer
    Friend WithEvents PictureBoxInDB As PictureBox
    Friend WithEvents PictureBoxNoInDB As PictureBox
    Friend WithEvents LabelMsgProductNameAndPrice As Label
    Friend WithEvents LabelPRemark As Label
    Friend WithEvents TextBoxStatus As Label
    Friend WithEvents TaxIncludeCheckBox As CheckBox
    Friend WithEvents Label_Status As Label
    Friend WithEvents 查看关联条码ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
