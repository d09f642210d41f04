<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PtypeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PtypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CaldarixDataSet = New TORBELIX.caldarixDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.PtypeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preprice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discount1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtypeTableAdapter = New TORBELIX.caldarixDataSetTableAdapters.ptypeTableAdapter()
        Me.TableAdapterManager = New TORBELIX.caldarixDataSetTableAdapters.TableAdapterManager()
        CType(Me.PtypeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PtypeBindingNavigator.SuspendLayout()
        CType(Me.PtypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaldarixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtypeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PtypeBindingNavigator
        '
        Me.PtypeBindingNavigator.AddNewItem = Nothing
        Me.PtypeBindingNavigator.BindingSource = Me.PtypeBindingSource
        Me.PtypeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PtypeBindingNavigator.DeleteItem = Nothing
        Me.PtypeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton2})
        Me.PtypeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PtypeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PtypeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PtypeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PtypeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PtypeBindingNavigator.Name = "PtypeBindingNavigator"
        Me.PtypeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PtypeBindingNavigator.Size = New System.Drawing.Size(1267, 25)
        Me.PtypeBindingNavigator.TabIndex = 0
        Me.PtypeBindingNavigator.Text = "BindingNavigator1"
        '
        'PtypeBindingSource
        '
        Me.PtypeBindingSource.DataMember = "ptype"
        Me.PtypeBindingSource.DataSource = Me.CaldarixDataSet
        '
        'CaldarixDataSet
        '
        Me.CaldarixDataSet.DataSetName = "caldarixDataSet"
        Me.CaldarixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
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
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton2.Text = "库存"
        '
        'PtypeDataGridView
        '
        Me.PtypeDataGridView.AutoGenerateColumns = False
        Me.PtypeDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.PtypeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PtypeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn18, Me.Unit1, Me.Unit2, Me.preprice2, Me.discount1, Me.Comment, Me.Area})
        Me.PtypeDataGridView.DataSource = Me.PtypeBindingSource
        Me.PtypeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PtypeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.PtypeDataGridView.Name = "PtypeDataGridView"
        Me.PtypeDataGridView.RowTemplate.Height = 23
        Me.PtypeDataGridView.Size = New System.Drawing.Size(1267, 560)
        Me.PtypeDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UserCode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "UserCode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BarCode"
        Me.DataGridViewTextBoxColumn8.HeaderText = "BarCode"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "FullName"
        Me.DataGridViewTextBoxColumn9.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "FullName"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "recPrice"
        Me.DataGridViewTextBoxColumn25.HeaderText = "recPrice"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "preprice1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "preprice1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Unit1
        '
        Me.Unit1.DataPropertyName = "Unit1"
        Me.Unit1.HeaderText = "Unit1"
        Me.Unit1.Name = "Unit1"
        '
        'Unit2
        '
        Me.Unit2.DataPropertyName = "Unit2"
        Me.Unit2.HeaderText = "Unit2"
        Me.Unit2.Name = "Unit2"
        '
        'preprice2
        '
        Me.preprice2.DataPropertyName = "preprice2"
        Me.preprice2.HeaderText = "preprice2"
        Me.preprice2.Name = "preprice2"
        '
        'discount1
        '
        Me.discount1.DataPropertyName = "discount1"
        Me.discount1.HeaderText = "discount1"
        Me.discount1.Name = "discount1"
        '
        'Comment
        '
        Me.Comment.DataPropertyName = "Comment"
        Me.Comment.HeaderText = "Comment"
        Me.Comment.Name = "Comment"
        '
        'Area
        '
        Me.Area.DataPropertyName = "Area"
        Me.Area.HeaderText = "Area"
        Me.Area.Name = "Area"
        '
        'PtypeTableAdapter
        '
        Me.PtypeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.btypeTableAdapter = Nothing
        Me.TableAdapterManager.ptypeTableAdapter = Me.PtypeTableAdapter
        Me.TableAdapterManager.UpdateOrder = TORBELIX.caldarixDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1267, 585)
        Me.Controls.Add(Me.PtypeDataGridView)
        Me.Controls.Add(Me.PtypeBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PtypeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PtypeBindingNavigator.ResumeLayout(False)
        Me.PtypeBindingNavigator.PerformLayout()
        CType(Me.PtypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaldarixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtypeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CaldarixDataSet As TORBELIX.caldarixDataSet
    Friend WithEvents PtypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PtypeTableAdapter As TORBELIX.caldarixDataSetTableAdapters.ptypeTableAdapter
    Friend WithEvents TableAdapterManager As TORBELIX.caldarixDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PtypeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PtypeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents preprice2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Area As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton

End Class
