Namespace tienda_Sql
Partial Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents PicturePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Products1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter
    Friend WithEvents Products1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.Label
    Friend WithEvents 价格单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelPRemark As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bultos2nd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bultos_orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discounttotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalFormat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceIncTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode_Orders2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID_Order As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReorderLevel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax888 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
