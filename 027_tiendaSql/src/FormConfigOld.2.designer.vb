Namespace tienda_Sql
Partial Class FormConfigOld
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageNormal As System.Windows.Forms.TabPage
    Friend WithEvents LabelLanguage As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPagePrint As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxTicket As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPRINT_PREVIEW As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCashDrawer As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageCustomer As System.Windows.Forms.TabPage
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents TextBoxFoot1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPhone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRegion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAdress As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents TaxNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents TabPageREG As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxREG_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxREG_Key As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxREG_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDate As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTicketLang1 As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialogNet As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPageDBAdmin As System.Windows.Forms.TabPage
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDBbakList As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRestore As System.Windows.Forms.Button
    Friend WithEvents ButtonDelFile As System.Windows.Forms.Button
    Friend WithEvents TabPageDBbackup As System.Windows.Forms.TabPage
    Friend WithEvents ButtonIMG As System.Windows.Forms.Button
    Friend WithEvents ButtonClearDates As System.Windows.Forms.Button
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMultiUser As System.Windows.Forms.CheckBox
    Friend WithEvents MinimaToSysbarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PurchaseTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents AutoOpenSaleWindowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrint As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PrintA4ComboBox As System.Windows.Forms.ComboBox
End Class
End Namespace
