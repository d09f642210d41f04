Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormJiXiaoPing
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
        Me.components = New System.ComponentModel.Container
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormJiXiaoPing))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.OrderDateLabel1 = New System.Windows.Forms.Label
        Me.OrderIDTextBox = New System.Windows.Forms.Label
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        OrderDateLabel = New System.Windows.Forms.Label
        OrderIDLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(74, 147)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(512, 338)
        Me.DataGridView1.TabIndex = 0
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseBindingSource, "OrderDate", True))
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OrderDateDateTimePicker.Location = New System.Drawing.Point(194, 12)
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        Me.OrderDateDateTimePicker.Size = New System.Drawing.Size(96, 21)
        Me.OrderDateDateTimePicker.TabIndex = 187
        Me.OrderDateDateTimePicker.Visible = False
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderDate", True))
        Me.OrderDateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OrderDateLabel1.Location = New System.Drawing.Point(197, 12)
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        Me.OrderDateLabel1.Size = New System.Drawing.Size(80, 21)
        Me.OrderDateLabel1.TabIndex = 188
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderID", True))
        Me.OrderIDTextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OrderIDTextBox.Location = New System.Drawing.Point(74, 13)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(72, 21)
        Me.OrderIDTextBox.TabIndex = 185
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        OrderDateLabel.Location = New System.Drawing.Point(156, 17)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(35, 12)
        OrderDateLabel.TabIndex = 186
        OrderDateLabel.Text = "日期:"
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        OrderIDLabel.Location = New System.Drawing.Point(18, 17)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(47, 12)
        OrderIDLabel.TabIndex = 184
        OrderIDLabel.Text = "流水号:"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.PurchaseBindingSource
        Me.OrdersBindingNavigator.CountItem = Nothing
        Me.OrdersBindingNavigator.DeleteItem = Nothing
        Me.OrdersBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem})
        Me.OrdersBindingNavigator.Location = New System.Drawing.Point(632, 8)
        Me.OrdersBindingNavigator.MoveFirstItem = Nothing
        Me.OrdersBindingNavigator.MoveLastItem = Nothing
        Me.OrdersBindingNavigator.MoveNextItem = Nothing
        Me.OrdersBindingNavigator.MovePreviousItem = Nothing
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Nothing
        Me.OrdersBindingNavigator.Size = New System.Drawing.Size(35, 25)
        Me.OrdersBindingNavigator.TabIndex = 189
        Me.OrdersBindingNavigator.Text = "BindingNavigator1"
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
        'FormJiXiaoPing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 552)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.OrderDateDateTimePicker)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "FormJiXiaoPing"
        Me.Text = "FormJiXiaoPing"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents OrderDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.Label
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
End Class
End Namespace
