Namespace tienda_Sql
Partial Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_DetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPayMode As System.Windows.Forms.TextBox
    Friend WithEvents FinalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaranIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityTotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_Subtotals_MonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_MonthTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Order_Subtotals_MonthTableAdapter
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ProductsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabelFindCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButtonMenu As System.Windows.Forms.ToolStripButton
    Public WithEvents TimerUserCodeFromProduct As System.Windows.Forms.Timer
    Friend WithEvents BindingNavigatorOrder_Details As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButtonOrder_DetailsAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxProfits As System.Windows.Forms.TextBox
    Friend WithEvents PanelHide As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 打印大票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印中文小票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTax As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBase As System.Windows.Forms.TextBox

End Class
End Namespace
