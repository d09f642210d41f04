Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockName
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockName))
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter()
        Me.StockNameBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockNameBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonImp = New System.Windows.Forms.ToolStripButton()
        Me.StockNameDataGridView = New tienda_Sql.新行DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonMoveCancel = New System.Windows.Forms.Button()
        Me.ButtonMove = New System.Windows.Forms.Button()
        Me.CheckBoxAlmacenC = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxTempStockName = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPreStockName = New System.Windows.Forms.ComboBox()
        Me.StockNameBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockNameBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockNameBindingNavigator.SuspendLayout()
        CType(Me.StockNameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'StockNameBindingNavigator
        '
        Me.StockNameBindingNavigator.AddNewItem = Nothing
        Me.StockNameBindingNavigator.BindingSource = Me.StockNameBindingSource
        Me.StockNameBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StockNameBindingNavigator.DeleteItem = Nothing
        Me.StockNameBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.StockNameBindingNavigatorSaveItem, Me.ToolStripButtonImp})
        Me.StockNameBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StockNameBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StockNameBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StockNameBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StockNameBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StockNameBindingNavigator.Name = "StockNameBindingNavigator"
        Me.StockNameBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StockNameBindingNavigator.Size = New System.Drawing.Size(458, 25)
        Me.StockNameBindingNavigator.TabIndex = 0
        Me.StockNameBindingNavigator.Text = "BindingNavigator1"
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
        'StockNameBindingNavigatorSaveItem
        '
        Me.StockNameBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StockNameBindingNavigatorSaveItem.Image = CType(resources.GetObject("StockNameBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StockNameBindingNavigatorSaveItem.Name = "StockNameBindingNavigatorSaveItem"
        Me.StockNameBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StockNameBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ToolStripButtonImp
        '
        Me.ToolStripButtonImp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonImp.Image = CType(resources.GetObject("ToolStripButtonImp.Image"), System.Drawing.Image)
        Me.ToolStripButtonImp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonImp.Name = "ToolStripButtonImp"
        Me.ToolStripButtonImp.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButtonImp.Text = "导入"
        '
        'StockNameDataGridView
        '
        Me.StockNameDataGridView.AllowUserToDeleteRows = False
        Me.StockNameDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StockNameDataGridView.AutoGenerateColumns = False
        Me.StockNameDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.StockNameDataGridView.DataSource = Me.StockNameBindingSource
        Me.StockNameDataGridView.Location = New System.Drawing.Point(32, 44)
        Me.StockNameDataGridView.Name = "StockNameDataGridView"
        Me.StockNameDataGridView.RowTemplate.Height = 23
        Me.StockNameDataGridView.Size = New System.Drawing.Size(394, 329)
        Me.StockNameDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "stock_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "库位"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'ButtonMoveCancel
        '
        Me.ButtonMoveCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonMoveCancel.Location = New System.Drawing.Point(261, 457)
        Me.ButtonMoveCancel.Name = "ButtonMoveCancel"
        Me.ButtonMoveCancel.Size = New System.Drawing.Size(120, 44)
        Me.ButtonMoveCancel.TabIndex = 197
        Me.ButtonMoveCancel.Text = "取消"
        Me.ButtonMoveCancel.UseVisualStyleBackColor = True
        '
        'ButtonMove
        '
        Me.ButtonMove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonMove.Location = New System.Drawing.Point(69, 457)
        Me.ButtonMove.Name = "ButtonMove"
        Me.ButtonMove.Size = New System.Drawing.Size(120, 44)
        Me.ButtonMove.TabIndex = 196
        Me.ButtonMove.Text = "确定"
        Me.ButtonMove.UseVisualStyleBackColor = True
        '
        'CheckBoxAlmacenC
        '
        Me.CheckBoxAlmacenC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAlmacenC.AutoSize = True
        Me.CheckBoxAlmacenC.Checked = My.MySettings.Default.StockInDefault_UseInteface1
        Me.CheckBoxAlmacenC.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StockInDefault_UseInteface1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAlmacenC.Location = New System.Drawing.Point(1, 526)
        Me.CheckBoxAlmacenC.Name = "CheckBoxAlmacenC"
        Me.CheckBoxAlmacenC.Size = New System.Drawing.Size(198, 16)
        Me.CheckBoxAlmacenC.TabIndex = 198
        Me.CheckBoxAlmacenC.Text = "使用库位管理界面操作入库/出库"
        Me.CheckBoxAlmacenC.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 390)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "临时库位"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(238, 390)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 200
        Me.Label2.Text = "预备库位"
        '
        'ComboBoxTempStockName
        '
        Me.ComboBoxTempStockName.DataSource = Me.StockNameBindingSource2
        Me.ComboBoxTempStockName.DisplayMember = "stock_ID"
        Me.ComboBoxTempStockName.DropDownWidth = 264
        Me.ComboBoxTempStockName.FormattingEnabled = True
        Me.ComboBoxTempStockName.Location = New System.Drawing.Point(32, 414)
        Me.ComboBoxTempStockName.Name = "ComboBoxTempStockName"
        Me.ComboBoxTempStockName.Size = New System.Drawing.Size(186, 20)
        Me.ComboBoxTempStockName.TabIndex = 201
        Me.ComboBoxTempStockName.ValueMember = "id"
        '
        'ComboBoxPreStockName
        '
        Me.ComboBoxPreStockName.DataSource = Me.StockNameBindingSource1
        Me.ComboBoxPreStockName.DisplayMember = "stock_ID"
        Me.ComboBoxPreStockName.DropDownWidth = 264
        Me.ComboBoxPreStockName.FormattingEnabled = True
        Me.ComboBoxPreStockName.Location = New System.Drawing.Point(240, 414)
        Me.ComboBoxPreStockName.Name = "ComboBoxPreStockName"
        Me.ComboBoxPreStockName.Size = New System.Drawing.Size(186, 20)
        Me.ComboBoxPreStockName.TabIndex = 202
        Me.ComboBoxPreStockName.ValueMember = "id"
        '
        'StockNameBindingSource1
        '
        Me.StockNameBindingSource1.DataMember = "StockName"
        Me.StockNameBindingSource1.DataSource = Me.JalvitiaDataSet
        '
        'StockNameBindingSource2
        '
        Me.StockNameBindingSource2.DataMember = "StockName"
        Me.StockNameBindingSource2.DataSource = Me.JalvitiaDataSet
        '
        'FormStockName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 541)
        Me.Controls.Add(Me.ComboBoxPreStockName)
        Me.Controls.Add(Me.ComboBoxTempStockName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxAlmacenC)
        Me.Controls.Add(Me.ButtonMoveCancel)
        Me.Controls.Add(Me.ButtonMove)
        Me.Controls.Add(Me.StockNameDataGridView)
        Me.Controls.Add(Me.StockNameBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormStockName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "库位"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StockNameBindingNavigator.ResumeLayout(False)
        Me.StockNameBindingNavigator.PerformLayout()
        CType(Me.StockNameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents StockNameBindingSource As BindingSource
    Friend WithEvents StockNameTableAdapter As jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents StockNameBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents StockNameBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents StockNameDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ButtonMoveCancel As Button
    Friend WithEvents ButtonMove As Button
    Friend WithEvents CheckBoxAlmacenC As CheckBox
    Friend WithEvents ToolStripButtonImp As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBoxTempStockName As ComboBox
    Friend WithEvents ComboBoxPreStockName As ComboBox
    Friend WithEvents StockNameBindingSource2 As BindingSource
    Friend WithEvents StockNameBindingSource1 As BindingSource
End Class
End Namespace
