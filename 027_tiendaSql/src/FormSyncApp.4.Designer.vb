Namespace tienda_Sql
Partial Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CheckBoxDianHuoPublicShow As CheckBox
    Friend WithEvents RadioButtonDianHuoPublicShowFamily As RadioButton
    Friend WithEvents RadioButtonDianHuoPublicShowStatus As RadioButton
    Friend WithEvents ButtonUploadIPhoneBG As Button
    Friend WithEvents ButtonSetIPhoneBG As Button
    Friend WithEvents PictureBoxBG As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents 测试DBToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 点货数据时间戳ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents NumericUpDownSyncPollInterval As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As ToolStripStatusLabel
    Friend WithEvents ButtonUploadIPadBG As Button
    Friend WithEvents ButtonSetIPadBG As Button
    Friend WithEvents PictureBoxBGiPad As PictureBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents ToolStripStatusLabelPsize As ToolStripStatusLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ToolStripStatusLabel6 As ToolStripStatusLabel
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label14 As Label
    Friend WithEvents CheckBoxsyncNoPhoto As CheckBox
    Friend WithEvents CheckBoxSyncPrice2 As CheckBox
    Friend WithEvents CheckBoxSyncPrice0 As CheckBox
    Friend WithEvents CheckBoxSyncOutOfStock As CheckBox
    Friend WithEvents CheckBoxSyncStatus As CheckBox
    Friend WithEvents ComboBoxStatus As ComboBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents LinkLabel11 As LinkLabel
    Friend WithEvents Button7 As Button
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents SuppliersTableAdapter As jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents 临时文件夹ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBoxZIP As CheckBox
    Friend WithEvents CheckBoxOutOfStock2Status As CheckBox
    Friend WithEvents CheckBoxStock2StatusNormal As CheckBox
    Friend WithEvents CheckBoxSyncClientLastOrder As CheckBox
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 服务器图像MD5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents 下载服务器图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FTP设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 批量缩小图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox10 As CheckBox
End Class
End Namespace
