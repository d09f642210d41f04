Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductCatalogPhotoAdmin
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtoniPhone = New System.Windows.Forms.Button()
        Me.PicturePictureBoxiPhone = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ButtonUploadwithDBPic = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxiPad = New System.Windows.Forms.PictureBox()
        Me.ButtoniPad = New System.Windows.Forms.Button()
        Me.ButtonGuia = New System.Windows.Forms.Button()
        Me.PictureBoxGuia = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.顶级类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.末级类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.列出文件夹所有图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PicturePictureBoxiPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBoxiPad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtoniPhone
        '
        Me.ButtoniPhone.Location = New System.Drawing.Point(621, 104)
        Me.ButtoniPhone.Name = "ButtoniPhone"
        Me.ButtoniPhone.Size = New System.Drawing.Size(111, 30)
        Me.ButtoniPhone.TabIndex = 259
        Me.ButtoniPhone.Text = "设置iPhone图片"
        Me.ButtoniPhone.UseVisualStyleBackColor = True
        '
        'PicturePictureBoxiPhone
        '
        Me.PicturePictureBoxiPhone.BackColor = System.Drawing.Color.White
        Me.PicturePictureBoxiPhone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBoxiPhone.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicturePictureBoxiPhone.Location = New System.Drawing.Point(288, 38)
        Me.PicturePictureBoxiPhone.Name = "PicturePictureBoxiPhone"
        Me.PicturePictureBoxiPhone.Size = New System.Drawing.Size(444, 60)
        Me.PicturePictureBoxiPhone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePictureBoxiPhone.TabIndex = 257
        Me.PicturePictureBoxiPhone.TabStop = False
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "图像文件|*.bmp;*.jpg;*.gif;*.png|所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Categories.txt"
        Me.SaveFileDialog.Filter = "数据文件 *.txt|*.txt|所有文件|*.*"
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(12, 36)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(261, 522)
        Me.ComboBox1.TabIndex = 260
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 558)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel1.TabIndex = 261
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷新"
        '
        'ButtonUploadwithDBPic
        '
        Me.ButtonUploadwithDBPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUploadwithDBPic.Location = New System.Drawing.Point(621, 511)
        Me.ButtonUploadwithDBPic.Name = "ButtonUploadwithDBPic"
        Me.ButtonUploadwithDBPic.Size = New System.Drawing.Size(111, 59)
        Me.ButtonUploadwithDBPic.TabIndex = 1148
        Me.ButtonUploadwithDBPic.Text = "上传"
        Me.ButtonUploadwithDBPic.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 577)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(744, 22)
        Me.StatusStrip1.TabIndex = 1149
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(400, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel1.Text = "状态"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(244, 558)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel2.TabIndex = 1150
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "路径"
        '
        'PictureBoxiPad
        '
        Me.PictureBoxiPad.BackColor = System.Drawing.Color.White
        Me.PictureBoxiPad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxiPad.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxiPad.Location = New System.Drawing.Point(288, 140)
        Me.PictureBoxiPad.Name = "PictureBoxiPad"
        Me.PictureBoxiPad.Size = New System.Drawing.Size(444, 95)
        Me.PictureBoxiPad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxiPad.TabIndex = 1151
        Me.PictureBoxiPad.TabStop = False
        '
        'ButtoniPad
        '
        Me.ButtoniPad.Location = New System.Drawing.Point(621, 241)
        Me.ButtoniPad.Name = "ButtoniPad"
        Me.ButtoniPad.Size = New System.Drawing.Size(111, 30)
        Me.ButtoniPad.TabIndex = 1152
        Me.ButtoniPad.Text = "设置iPad图片"
        Me.ButtoniPad.UseVisualStyleBackColor = True
        '
        'ButtonGuia
        '
        Me.ButtonGuia.Location = New System.Drawing.Point(621, 416)
        Me.ButtonGuia.Name = "ButtonGuia"
        Me.ButtonGuia.Size = New System.Drawing.Size(111, 30)
        Me.ButtonGuia.TabIndex = 1154
        Me.ButtonGuia.Text = "设置类别导航图片"
        Me.ButtonGuia.UseVisualStyleBackColor = True
        '
        'PictureBoxGuia
        '
        Me.PictureBoxGuia.BackColor = System.Drawing.Color.White
        Me.PictureBoxGuia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxGuia.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxGuia.Location = New System.Drawing.Point(288, 277)
        Me.PictureBoxGuia.Name = "PictureBoxGuia"
        Me.PictureBoxGuia.Size = New System.Drawing.Size(444, 133)
        Me.PictureBoxGuia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGuia.TabIndex = 1153
        Me.PictureBoxGuia.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.类别ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 25)
        Me.MenuStrip1.TabIndex = 1155
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '类别ToolStripMenuItem
        '
        Me.类别ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.顶级类别ToolStripMenuItem, Me.末级类别ToolStripMenuItem, Me.ToolStripSeparator1, Me.列出文件夹所有图片ToolStripMenuItem})
        Me.类别ToolStripMenuItem.Name = "类别ToolStripMenuItem"
        Me.类别ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.类别ToolStripMenuItem.Text = "类别"
        '
        '顶级类别ToolStripMenuItem
        '
        Me.顶级类别ToolStripMenuItem.Name = "顶级类别ToolStripMenuItem"
        Me.顶级类别ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.顶级类别ToolStripMenuItem.Text = "顶级类别"
        '
        '末级类别ToolStripMenuItem
        '
        Me.末级类别ToolStripMenuItem.Name = "末级类别ToolStripMenuItem"
        Me.末级类别ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.末级类别ToolStripMenuItem.Text = "末级类别"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        '列出文件夹所有图片ToolStripMenuItem
        '
        Me.列出文件夹所有图片ToolStripMenuItem.Name = "列出文件夹所有图片ToolStripMenuItem"
        Me.列出文件夹所有图片ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.列出文件夹所有图片ToolStripMenuItem.Text = "列出文件夹所有图片"
        '
        'FormProductCatalogPhotoAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 599)
        Me.Controls.Add(Me.ButtonGuia)
        Me.Controls.Add(Me.PictureBoxGuia)
        Me.Controls.Add(Me.ButtoniPad)
        Me.Controls.Add(Me.PictureBoxiPad)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ButtonUploadwithDBPic)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ButtoniPhone)
        Me.Controls.Add(Me.PicturePictureBoxiPhone)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormProductCatalogPhotoAdmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "嵌套类别图片管理      [每次修改添加删除图片后都要上传，默认设置iPhone图片就可以了]"
        CType(Me.PicturePictureBoxiPhone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBoxiPad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGuia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtoniPhone As System.Windows.Forms.Button
    Friend WithEvents PicturePictureBoxiPhone As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonUploadwithDBPic As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxiPad As System.Windows.Forms.PictureBox
    Friend WithEvents ButtoniPad As System.Windows.Forms.Button
    Friend WithEvents ButtonGuia As System.Windows.Forms.Button
    Friend WithEvents PictureBoxGuia As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 顶级类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 末级类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 列出文件夹所有图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
