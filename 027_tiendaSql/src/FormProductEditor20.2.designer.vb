Namespace tienda_Sql
Partial Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControlP As TabControl
    Friend WithEvents TabPageNormal As TabPage
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsBindingNavigator As BindingNavigator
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
    Friend WithEvents ProductsBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ProductIDTextBox As TextBox
    Friend WithEvents BarCodeTextBox As TextBox
    Friend WithEvents UserCodeTextBox As TextBox
    Friend WithEvents ProductNameTextBox As TextBox
    Friend WithEvents ProductName2TextBox As TextBox
    Friend WithEvents UnitPriceTextBox As TextBox
    Friend WithEvents PricePurchaseTextBox As TextBox
    Friend WithEvents ButtonOK As Button
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents TabPageAdvance As TabPage
    Friend WithEvents CategoryIDComboBox As ComboBox
    Friend WithEvents SupplierIDComboBox As ComboBox
    Friend WithEvents TaxTextBox As TextBox
    Friend WithEvents UnitsOnOrderTextBox As TextBox
    Friend WithEvents DiscontinuedCheckBox As CheckBox
    Friend WithEvents UnitsInStockTextBox As TextBox
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents SuppliersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents CategoriesBindingSource As BindingSource
    Friend WithEvents CategoriesTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents ButtonAddSuoolier As Button
    Friend WithEvents ButtonAddCategory As Button
    Friend WithEvents TimerChk As Timer
    Friend WithEvents TextBoxEditDate As TextBox
    Friend WithEvents QuantityPerUnitTextBox As TextBox
    Friend WithEvents ReorderLevelTextBox As TextBox
    Friend WithEvents DiscountTextBox As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents PicturePictureBox As PictureBox
End Class
End Namespace
