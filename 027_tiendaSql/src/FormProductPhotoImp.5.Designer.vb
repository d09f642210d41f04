Namespace tienda_Sql
Partial Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    Friend WithEvents ColumnDBPic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPIC As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnSync As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents 上传数据文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

    Private WithEvents ProductsRemoteTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter

    Private WithEvents Products11TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products11TableAdapter
    Private WithEvents Products1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter

    Private WithEvents HomeTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.homeTableAdapter
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents 压缩数据文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIndexNewCount As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxVerticalIndustry As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxDianHuoPublicShow As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonDianHuoPublicShowFamily As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDianHuoPublicShowStatus As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonUploadIPhoneBG As System.Windows.Forms.Button
    Friend WithEvents ButtonSetIPhoneBG As System.Windows.Forms.Button
    Friend WithEvents PictureBoxBG As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 测试DBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 点货数据时间戳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NumericUpDownSyncPollInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonUploadIPadBG As System.Windows.Forms.Button
    Friend WithEvents ButtonSetIPadBG As System.Windows.Forms.Button
    Friend WithEvents PictureBoxBGiPad As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabelPsize As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxsyncNoPhoto As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSyncPrice2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSyncPrice0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSyncOutOfStock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSyncStatus As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxStatus As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents SuppliersBindingSource As System.Windows.Forms.BindingSource

End Class
End Namespace
