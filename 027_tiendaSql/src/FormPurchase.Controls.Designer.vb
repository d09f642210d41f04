Namespace tienda_Sql
Partial Class FormPurchase
    Inherits System.Windows.Forms.Form

    Friend WithEvents JalvitiaDataSet As Global.tienda_Sql.jalvitiaDataSet
    Friend WithEvents ReceivdTextBox As TextBox
    Public WithEvents TimerUserCodeFromProduct As Timer
    Friend WithEvents ToolStripButtonOrder_DetailsAdd As ToolStripButton
    Friend WithEvents TextBoxPayMode As TextBox
    Friend WithEvents TextBoxPay As TextBox
    Friend WithEvents TextBoxOthers As TextBox
    Friend WithEvents TextBoxVISA As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ProductsDataGridView As DataGridView
    Friend WithEvents QuantityTotalLabel1 As Label
    Friend WithEvents SubtotalLabel1 As Label
    Friend WithEvents FacturaIDTextBox As TextBox
    Friend WithEvents StatusComboBox As ComboBox
    Friend WithEvents OrderIDTextBox As Label
    Friend WithEvents CustomerIDLabel1 As Label
    Friend WithEvents AlbaranIDTextBox As TextBox
    Friend WithEvents FinalTextBox As TextBox
    Friend WithEvents TimerNewTicket As Timer
    Friend WithEvents BindingNavigatorOrder_Details As BindingNavigator
    Friend WithEvents ToolStripButtonEdit As ToolStripButton
    Friend WithEvents ToolStripButtonCash As ToolStripButton
    Friend WithEvents ToolStripButtonToPay As ToolStripButton
    Friend WithEvents OrdersBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ToolStripButtonClient As ToolStripButton
    Friend WithEvents ToolStripButtonMenu As ToolStripButton
    Friend WithEvents OrdersBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 打印大票ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印中文小票ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Order_DetailsDataGridView As DataGridView
    Friend WithEvents Purchase_DetailsBindingSource As BindingSource
    Friend WithEvents PurchaseBindingSource As BindingSource
    Friend WithEvents Purchase_DetailsTableAdapter As Global.tienda_Sql.jalvitiaDataSetTableAdapters.Purchase_DetailsTableAdapter
    Friend WithEvents PurchaseTableAdapter As Global.tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents BindingDetailsNavigatorDeleteItem As ToolStripButton
    Friend WithEvents LabelPaid As Label
    Friend WithEvents ContextMenuStripBarCode As ContextMenuStrip
    Friend WithEvents 打印条码设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataDataSet As Global.tienda_Sql.jalvitiaDataSet
    Friend WithEvents BarcodeBindingSource As BindingSource
    Friend WithEvents ToolStripButtonDiscunt As ToolStripButton
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents SuppliersTableAdapter As Global.tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter
End Class
End Namespace
