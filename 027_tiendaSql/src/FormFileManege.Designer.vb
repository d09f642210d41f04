Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFileManege
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim File_1Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFileManege))
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.FileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FileTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.fileTableAdapter()
        Me.FileBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.改变图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.从剪贴板获取图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制到剪贴板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog()
        Me.EmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.File_1RichTextBox = New System.Windows.Forms.RichTextBox()
        EmployeeLabel = New System.Windows.Forms.Label()
        File_1Label1 = New System.Windows.Forms.Label()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileBindingNavigator.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(56, 101)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(56, 13)
        EmployeeLabel.TabIndex = 4
        EmployeeLabel.Text = "Employee:"
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FileBindingSource
        '
        Me.FileBindingSource.DataMember = "file"
        Me.FileBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'FileTableAdapter
        '
        Me.FileTableAdapter.ClearBeforeFill = True
        '
        'FileBindingNavigator
        '
        Me.FileBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FileBindingNavigator.BindingSource = Me.FileBindingSource
        Me.FileBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FileBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FileBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FileBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.FileBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FileBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FileBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FileBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FileBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FileBindingNavigator.Name = "FileBindingNavigator"
        Me.FileBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FileBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.FileBindingNavigator.TabIndex = 0
        Me.FileBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FileBindingNavigatorSaveItem
        '
        Me.FileBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FileBindingNavigatorSaveItem.Image = CType(resources.GetObject("FileBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FileBindingNavigatorSaveItem.Name = "FileBindingNavigatorSaveItem"
        Me.FileBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FileBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.改变图片ToolStripMenuItem, Me.从剪贴板获取图片ToolStripMenuItem, Me.ToolStripSeparator1, Me.复制到剪贴板ToolStripMenuItem, Me.图片另存为ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 98)
        '
        '改变图片ToolStripMenuItem
        '
        Me.改变图片ToolStripMenuItem.Name = "改变图片ToolStripMenuItem"
        Me.改变图片ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.改变图片ToolStripMenuItem.Text = "改变"
        '
        '从剪贴板获取图片ToolStripMenuItem
        '
        Me.从剪贴板获取图片ToolStripMenuItem.Name = "从剪贴板获取图片ToolStripMenuItem"
        Me.从剪贴板获取图片ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.从剪贴板获取图片ToolStripMenuItem.Text = "从剪贴板获取"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        '复制到剪贴板ToolStripMenuItem
        '
        Me.复制到剪贴板ToolStripMenuItem.Name = "复制到剪贴板ToolStripMenuItem"
        Me.复制到剪贴板ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.复制到剪贴板ToolStripMenuItem.Text = "复制到剪贴板"
        '
        '图片另存为ToolStripMenuItem
        '
        Me.图片另存为ToolStripMenuItem.Name = "图片另存为ToolStripMenuItem"
        Me.图片另存为ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片另存为ToolStripMenuItem.Text = "另存为"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.Filter = "所有文件|*.*"
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'OpenFileDialogIMG
        '
        Me.OpenFileDialogIMG.Filter = "所有文件|*.*"
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'EmployeeTextBox
        '
        Me.EmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileBindingSource, "Employee", True))
        Me.EmployeeTextBox.Location = New System.Drawing.Point(120, 98)
        Me.EmployeeTextBox.Name = "EmployeeTextBox"
        Me.EmployeeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EmployeeTextBox.TabIndex = 5
        '
        'File_1Label1
        '
        File_1Label1.AutoSize = True
        File_1Label1.Location = New System.Drawing.Point(56, 152)
        File_1Label1.Name = "File_1Label1"
        File_1Label1.Size = New System.Drawing.Size(35, 13)
        File_1Label1.TabIndex = 6
        File_1Label1.Text = "File 1:"
        '
        'File_1RichTextBox
        '
        Me.File_1RichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileBindingSource, "File_1", True))
        Me.File_1RichTextBox.Location = New System.Drawing.Point(112, 152)
        Me.File_1RichTextBox.Name = "File_1RichTextBox"
        Me.File_1RichTextBox.Size = New System.Drawing.Size(496, 352)
        Me.File_1RichTextBox.TabIndex = 7
        Me.File_1RichTextBox.Text = ""
        '
        'FormFileManege
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 539)
        Me.Controls.Add(File_1Label1)
        Me.Controls.Add(Me.File_1RichTextBox)
        Me.Controls.Add(EmployeeLabel)
        Me.Controls.Add(Me.EmployeeTextBox)
        Me.Controls.Add(Me.FileBindingNavigator)
        Me.Name = "FormFileManege"
        Me.Text = "FormFileManege"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileBindingNavigator.ResumeLayout(False)
        Me.FileBindingNavigator.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents FileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FileTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.fileTableAdapter
    Friend WithEvents FileBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 改变图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 从剪贴板获取图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 复制到剪贴板ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents EmployeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents File_1RichTextBox As System.Windows.Forms.RichTextBox
End Class
End Namespace
