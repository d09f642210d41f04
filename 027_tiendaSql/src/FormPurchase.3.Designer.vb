Namespace tienda_Sql
Partial Class FormPurchase
    Inherits System.Windows.Forms.Form

    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 结账后建立新单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 使用价格2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBoxBarCode As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Label5 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TimerFind As Timer
    Friend WithEvents TextBoxRemark As TextBox
    Friend WithEvents ComboBoxAlmacen As ComboBox
    Friend WithEvents StockNameBindingSource As BindingSource
    Friend WithEvents StockNameTableAdapter As jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents Label7 As Label
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 导入进货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CheckBoxPrice As CheckBox
    Friend WithEvents 获取进货数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgressBarImportPu As ProgressBar
    Friend WithEvents CheckBoxUpdateSupplier As CheckBox
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents 使用备注打印食品标签ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 输入成品条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打开本单成品条码表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox41 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents 查看本单据相关成品条码库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelLabelEmployeeID As Label
    Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TimerPay As Timer
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 每号码打印一张条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 使用尺寸转换ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 同时打印价格1和价格2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents 设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShipAddressTextBox As TextBox
    Friend WithEvents TextBoxStatus As Label
    Friend WithEvents LabelMSG As Label
    Friend WithEvents 打印上次条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 察看详细资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
End Class
End Namespace
