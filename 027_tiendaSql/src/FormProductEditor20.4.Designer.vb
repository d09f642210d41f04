Namespace tienda_Sql
Partial Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quanty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents DtoExipDateDateTimePicker As DateTimePicker
    Friend WithEvents Button5 As Button
    Friend WithEvents 默认税率ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents LabelTimeStampPicture As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonSupplierMore As Button
    Friend WithEvents D_PurchaseHistoryTableAdapter As jalvitiaDataSetTableAdapters.D_PurchaseHistoryTableAdapter
    Friend WithEvents D_PurchaseHistoryBindingSource As BindingSource
    Friend WithEvents D_PurchaseHistoryDataGridView As DataGridView
    Friend WithEvents ButtonMoreClose As Button
    Friend WithEvents 不出发票商品替换ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBoxProductName5_httpNO As TextBox
    Friend WithEvents CheckBoxPreBarcode As CheckBox
    Friend WithEvents ButtonSaleMore As Button
    Friend WithEvents D_OrdersHistoryTableAdapter As jalvitiaDataSetTableAdapters.D_OrdersHistoryTableAdapter
    Friend WithEvents D_OrdersHistoryBindingSource As BindingSource
    Friend WithEvents ButtonSaleMoreClose As Button
    Friend WithEvents D_OrdersHistoryDataGridView As DataGridView
    Friend WithEvents ToolStripMenuItemFacYalb As ToolStripMenuItem
    Friend WithEvents LabeTimeStamp As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents LabelCategory2 As Label
    Friend WithEvents TextBoxCategory2 As TextBox
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents Label20 As Label
    Friend WithEvents ComboBoxStatus As ComboBox
    Private WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseBultos As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents OrdersBultos As DataGridViewTextBoxColumn
    Friend WithEvents OrdersQuantity As DataGridViewTextBoxColumn
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonMore As Button
    Friend WithEvents DateTimePickerDtoStartDate As DateTimePicker
    Friend WithEvents LabelDtoExipDate As Label
    Friend WithEvents LabelDtoStartDate As Label
    Friend WithEvents LabelDtoExipDateC As Label
    Friend WithEvents LabelDtoStartDateC As Label
    Friend WithEvents ButtonAddDaysDtoStart As Button
    Friend WithEvents ButtonAddDaysDtoExip As Button
    Friend WithEvents LabelMU型号助手 As Label
End Class
End Namespace
