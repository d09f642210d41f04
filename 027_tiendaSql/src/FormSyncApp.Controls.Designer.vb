Namespace tienda_Sql
Partial Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsRemoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsRemoteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductsRemoteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BarCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents UserCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents PicturePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripButtonScanLocalFileAndDB As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ButtonExp As Button
    Friend WithEvents CheckBoxFiterBarcode As CheckBox
    Friend WithEvents CheckBoxrRemoteStockFiter As CheckBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents UnitPriceLabel1 As Label
    Friend WithEvents ButtonIMP As Button
    Friend WithEvents CheckBoxDoEvent As CheckBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBoxDebug As CheckBox
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents Products11BindingSource As BindingSource
    Friend WithEvents Products1BindingSource As BindingSource
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ToolStripButtonScanLocalFile As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents CheckBox数据库有图片 As CheckBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripButton2 As ToolStripSeparator
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents CheckBoxSkipDbexitpic As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ButtonSync As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TimerRefreshUpload As Timer
    Friend WithEvents ToolStripButton7 As ToolStripDropDownButton
    Friend WithEvents 升级图片时间戳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查询同步图片表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上传FTP文件夹数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerStartUpload As Timer
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
End Namespace
