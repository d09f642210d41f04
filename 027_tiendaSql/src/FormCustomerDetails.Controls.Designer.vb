Namespace tienda_Sql
Partial Class FormCustomerDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents CustomersBindingSource As BindingSource
    Friend WithEvents CustomersTableAdapter As jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents CustomersBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CompanyNameTextBox As TextBox
    Friend WithEvents ContactNameTextBox As TextBox
    Friend WithEvents AddressTextBox As TextBox
    Friend WithEvents AddressNumberTextBox As TextBox
    Friend WithEvents PostalCodeTextBox As TextBox
    Friend WithEvents PhoneTextBox As TextBox
    Friend WithEvents ConsumerOnOrderTextBox As TextBox
    Friend WithEvents DiscountTextBox As TextBox
    Friend WithEvents LastPurchaseDateDateTimePicker As DateTimePicker
    Friend WithEvents PayDaysTextBox As TextBox
    Friend WithEvents PrepaidTextBox As TextBox
    Friend WithEvents TaxNumberTextBox As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ButtonOK As Button
    Friend WithEvents CustomerIDLabel1 As Label
    Friend WithEvents TextBoxNeedPay As TextBox
    Friend WithEvents TaxTypeComboBox As ComboBox
    Friend WithEvents AttachTaxCheckBox As CheckBox
    Friend WithEvents StringBindingSource As BindingSource
    Friend WithEvents StringTableAdapter As jalvitiaDataSetTableAdapters.StringTableAdapter
    Friend WithEvents ButtonTestTax As Button
    Friend WithEvents TimerFocus As Timer
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Button1 As Button
    Friend WithEvents PicturePictureBox As PictureBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 改变图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 从剪贴板获取图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 复制到剪贴板ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 图片另存为ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogIMG As OpenFileDialog
End Class
End Namespace
