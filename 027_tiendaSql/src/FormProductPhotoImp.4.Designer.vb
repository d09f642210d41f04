Namespace tienda_Sql
Partial Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxh1 As System.Windows.Forms.PictureBox
    Friend WithEvents Link10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link14 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOf4 As System.Windows.Forms.PictureBox
    Friend WithEvents Link13 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOf3 As System.Windows.Forms.PictureBox
    Friend WithEvents Link12 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOf2 As System.Windows.Forms.PictureBox
    Friend WithEvents Link11 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOf1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkAD As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxAD As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonUploadwithDBPic As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonLoadFromLocalPIC As System.Windows.Forms.Button
    Friend WithEvents ButtonPic2DB As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MD5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DianHuoJxEmpSetPW As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxYunA0 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunA01 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxYunS As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxYunS01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYunS0 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAbout As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents ProductID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QUserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QBarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QUnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
