Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrdersTableAdapter As jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPayMode As System.Windows.Forms.TextBox
    Friend WithEvents AlbaranIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButtonCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonToPay As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsTableAdapter As jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButtonMenu As System.Windows.Forms.ToolStripButton
    Public WithEvents TimerUserCodeFromProduct As Timer
    Friend WithEvents BindingNavigatorOrder_Details As BindingNavigator
    Friend WithEvents ToolStripButtonOrder_DetailsAdd As ToolStripButton
    Friend WithEvents ToolStripButtonClient As ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceivdTextBox As TextBox
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 价格单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxProfits As TextBox
    Friend WithEvents PanelHide As Panel
    Friend WithEvents Timer_NewTicket As Timer
    Friend WithEvents 打印大票ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxTax As TextBox
    Friend WithEvents TextBoxBase As TextBox
    Friend WithEvents PanelTax As Panel
    Friend WithEvents TaxTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPriceIncTax As TextBox
    Friend WithEvents TextBoxAttachTax As TextBox
    Friend WithEvents CheckBoxAttachTax As CheckBox
    Friend WithEvents GroupBoxPayStatus As GroupBox
    Friend WithEvents CheckBoxFac As CheckBox
    Friend WithEvents 打印预览ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 备注ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BindingDetailsNavigatorDeleteItem As ToolStripButton
    Friend WithEvents 使用价格2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
End Class
End Namespace
