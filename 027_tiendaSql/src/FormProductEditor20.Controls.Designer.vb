Namespace tienda_Sql
Partial Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonChangePic As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerFocus As System.Windows.Forms.Timer
    Friend WithEvents UnitPriceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 销售价ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 销售价ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonEAN13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RemarkRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 改变图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 从剪贴板获取图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 复制到剪贴板ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ButtonAddTAX As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxUnitsInStock As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseTOTALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderTOTALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderTOTALTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrderTOTALTableAdapter
    Friend WithEvents PurchaseTOTALTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTOTALTableAdapter
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents UnitPriceTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PriceTransportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceFactoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents 保质期ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
