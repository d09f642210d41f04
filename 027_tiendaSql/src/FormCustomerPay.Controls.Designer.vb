Namespace tienda_Sql
Partial Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonPay As System.Windows.Forms.Button
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents CustomerPayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerPayTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomerPayTableAdapter
    Friend WithEvents CustomerPayBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomerPayBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PayIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents CustomerIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PayDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ReceivdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 付款后关闭窗口ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents OrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonFill As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalNoPay As System.Windows.Forms.Label
    Friend WithEvents CustomerOrdersOfPayStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerOrdersOfPayStatusTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomerOrdersOfPayStatusTableAdapter
    Friend WithEvents ToolStripButtonAllClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBoxPayMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CustomerPayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ButtonCheckNetive As Button
    Friend WithEvents ButtonCheckAll As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents ButtonPrn As Button
    Friend WithEvents ToolStripButtonCashBox As ToolStripButton
    Friend WithEvents ButtonDto As Button
    Friend WithEvents GroupBoxDto As GroupBox
    Friend WithEvents TextBoxDtoOrg As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxDto As TextBox
    Friend WithEvents ButtonDtoOk As Button
    Friend WithEvents LabelDtoEnd As Label
End Class
End Namespace
