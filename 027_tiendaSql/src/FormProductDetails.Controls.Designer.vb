Namespace tienda_Sql
Partial Class FormProductDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents PicturePictureBox As PictureBox
    Friend WithEvents ButtonChangePic As Button
    Friend WithEvents OpenFileDialogIMG As OpenFileDialog
    Friend WithEvents TimerFocus As Timer
    Friend WithEvents UnitPriceTextBox2 As TextBox
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents 销售价ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 销售价ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripButtonEAN13 As ToolStripButton
    Friend WithEvents RemarkRichTextBox As RichTextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 改变图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 从剪贴板获取图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 复制到剪贴板ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 图片另存为ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveFileDialog As SaveFileDialog
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ButtonAddTAX As Button
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents PurchaseTOTALBindingSource As BindingSource
    Friend WithEvents OrderTOTALBindingSource As BindingSource
    Friend WithEvents OrderTOTALTableAdapter As jalvitiaDataSetTableAdapters.OrderTOTALTableAdapter
    Friend WithEvents PurchaseTOTALTableAdapter As jalvitiaDataSetTableAdapters.PurchaseTOTALTableAdapter
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents UnitPriceTextBox4 As TextBox
    Friend WithEvents UnitPriceTextBox3 As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PriceTransportTextBox As TextBox
    Friend WithEvents PriceFactoryTextBox As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label18 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents TextBox12 As TextBox
End Class
End Namespace
