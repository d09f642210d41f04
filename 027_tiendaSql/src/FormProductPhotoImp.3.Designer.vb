Namespace tienda_Sql
Partial Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    Friend WithEvents TimerStartUpload As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TimerRepeat As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 导出数据文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSplit As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 察看详细资料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Link36 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs6 As System.Windows.Forms.PictureBox
    Friend WithEvents Link35 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs5 As System.Windows.Forms.PictureBox
    Friend WithEvents Link30 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link34 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs4 As System.Windows.Forms.PictureBox
    Friend WithEvents Link33 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs3 As System.Windows.Forms.PictureBox
    Friend WithEvents Link32 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs2 As System.Windows.Forms.PictureBox
    Friend WithEvents Link31 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxs1 As System.Windows.Forms.PictureBox
    Friend WithEvents Link28 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh8 As System.Windows.Forms.PictureBox
    Friend WithEvents Link27 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh7 As System.Windows.Forms.PictureBox
    Friend WithEvents Link26 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh6 As System.Windows.Forms.PictureBox
    Friend WithEvents Link25 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh5 As System.Windows.Forms.PictureBox
    Friend WithEvents Link20 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link24 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh4 As System.Windows.Forms.PictureBox
    Friend WithEvents Link23 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh3 As System.Windows.Forms.PictureBox
    Friend WithEvents Link22 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxh2 As System.Windows.Forms.PictureBox
    Friend WithEvents Link21 As System.Windows.Forms.LinkLabel
End Class
End Namespace
