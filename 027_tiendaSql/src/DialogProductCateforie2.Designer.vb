Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogProductCateforie2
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TextBoxCategory = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ComboBoxCategory2 = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.改变图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.从剪贴板获取图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制到剪贴板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(771, 300)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(183, 47)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 7)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(83, 33)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(95, 7)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(83, 33)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'TextBoxCategory
        '
        Me.TextBoxCategory.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxCategory.Location = New System.Drawing.Point(648, 21)
        Me.TextBoxCategory.Name = "TextBoxCategory"
        Me.TextBoxCategory.Size = New System.Drawing.Size(211, 18)
        Me.TextBoxCategory.TabIndex = 3
        Me.TextBoxCategory.Text = "Label2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(871, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 34)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "+新类别"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(535, 21)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(107, 12)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "使用""\""号分隔类别"
        '
        'ComboBoxCategory2
        '
        Me.ComboBoxCategory2.FormattingEnabled = True
        Me.ComboBoxCategory2.Location = New System.Drawing.Point(25, 18)
        Me.ComboBoxCategory2.Name = "ComboBoxCategory2"
        Me.ComboBoxCategory2.Size = New System.Drawing.Size(504, 20)
        Me.ComboBoxCategory2.TabIndex = 11
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.改变图片ToolStripMenuItem, Me.从剪贴板获取图片ToolStripMenuItem, Me.ToolStripSeparator1, Me.复制到剪贴板ToolStripMenuItem, Me.图片另存为ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 98)
        '
        '改变图片ToolStripMenuItem
        '
        Me.改变图片ToolStripMenuItem.Name = "改变图片ToolStripMenuItem"
        Me.改变图片ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.改变图片ToolStripMenuItem.Text = "改变图片"
        '
        '从剪贴板获取图片ToolStripMenuItem
        '
        Me.从剪贴板获取图片ToolStripMenuItem.Name = "从剪贴板获取图片ToolStripMenuItem"
        Me.从剪贴板获取图片ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.从剪贴板获取图片ToolStripMenuItem.Text = "从剪贴板获取图片"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        '复制到剪贴板ToolStripMenuItem
        '
        Me.复制到剪贴板ToolStripMenuItem.Name = "复制到剪贴板ToolStripMenuItem"
        Me.复制到剪贴板ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.复制到剪贴板ToolStripMenuItem.Text = "复制到剪贴板"
        '
        '图片另存为ToolStripMenuItem
        '
        Me.图片另存为ToolStripMenuItem.Name = "图片另存为ToolStripMenuItem"
        Me.图片另存为ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.图片另存为ToolStripMenuItem.Text = "图片另存为"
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
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(23, 307)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel2.TabIndex = 257
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "图片管理"
        '
        'DialogProductCateforie2
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(966, 358)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.ComboBoxCategory2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxCategory)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogProductCateforie2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "嵌套类别"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TextBoxCategory As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents ComboBoxCategory2 As ComboBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 改变图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 从剪贴板获取图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 复制到剪贴板ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
End Namespace
