Namespace tienda_Sql
Partial Class FormRemoteSync
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents UnitPriceTextBox As TextBox
    Friend WithEvents ToolStripButtonExport As ToolStripButton
    Friend WithEvents PricePurchaseTextBox As TextBox
    Friend WithEvents ProductNameTextBox As TextBox
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents PicturePictureBox As PictureBox
    Friend WithEvents UserCodeTextBox As TextBox
    Friend WithEvents BarCodeTextBox As TextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents ProductsBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents RemoteStrsDataGridView As DataGridView
    Friend WithEvents RemoteStrsBindingSource As BindingSource
    Friend WithEvents ButtonTestConnect As Button
    Friend WithEvents LabelRemoteIP As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBoxMsg As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents CategoriesTableAdapter As jalvitiaDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents CategoriesBindingSource As BindingSource
    Friend WithEvents SuppliersTableAdapter As jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents SupplierIDComboBox As ComboBox
    Friend WithEvents CategoryIDComboBox As ComboBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBoxFind As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CheckBoxP1toAndBP2toP1 As CheckBox
    Friend WithEvents ButtonDownload As Button
    Friend WithEvents LabelSupplier As Label
    Friend WithEvents CheckBoxUpdateSuppliy As CheckBox
    Friend WithEvents TextBoxName2 As TextBox
    Friend WithEvents ContextMenuStripRemote As ContextMenuStrip
    Friend WithEvents 连接ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 下载商品列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 下载供应商ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 同步ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonLoad As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents CheckBoxNoInitRemotePhoto As CheckBox
    Friend WithEvents Products1TableAdapter As jalvitiaDataSetTableAdapters.Products1TableAdapter
    Friend WithEvents Products1BindingSource As BindingSource
    Friend WithEvents PictureBoxRemote As PictureBox
    Friend WithEvents TextBoxPID As TextBox
End Class
End Namespace
