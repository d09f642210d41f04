Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormEmpOrderAnalytics
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()>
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
   <System.Diagnostics.DebuggerStepThrough()>
   Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEmpOrderAnalytics))
      Me.DataGridView1 = New System.Windows.Forms.DataGridView()
      Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.EmployeeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
      Me.OrderAnalyticsResultBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
      Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
      Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
      Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
      Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
      Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
      Me.OrderAnalyticsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.OrderAnalyticsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderAnalyticsTableAdapter()
      Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.EmployeesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.EmployeesTableAdapter()
      Me.OrderAnalyticsResultTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderAnalyticsResultTableAdapter()
      Me.Label业务员 = New System.Windows.Forms.Label()
      Me.Label拣货员 = New System.Windows.Forms.Label()
      Me.Label销售员 = New System.Windows.Forms.Label()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.Label2 = New System.Windows.Forms.Label()
      Me.Label3 = New System.Windows.Forms.Label()
      CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.OrderAnalyticsResultBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.ProductsBindingNavigator.SuspendLayout()
      CType(Me.OrderAnalyticsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'DataGridView1
      '
      Me.DataGridView1.AllowUserToAddRows = False
      Me.DataGridView1.AllowUserToDeleteRows = False
      Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
      Me.DataGridView1.AutoGenerateColumns = False
      Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
      Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
      Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderID, Me.ID, Me.EmployeeID, Me.TitleDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
      Me.DataGridView1.DataSource = Me.OrderAnalyticsResultBindingSource
      Me.DataGridView1.Location = New System.Drawing.Point(12, 30)
      Me.DataGridView1.Name = "DataGridView1"
      Me.DataGridView1.ReadOnly = True
      Me.DataGridView1.RowTemplate.Height = 23
      Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
      Me.DataGridView1.Size = New System.Drawing.Size(491, 286)
      Me.DataGridView1.TabIndex = 0
      '
      'OrderID
      '
      Me.OrderID.DataPropertyName = "OrderID"
      Me.OrderID.HeaderText = "OrderID"
      Me.OrderID.Name = "OrderID"
      Me.OrderID.ReadOnly = True
      Me.OrderID.Visible = False
      '
      'ID
      '
      Me.ID.DataPropertyName = "ID"
      Me.ID.HeaderText = "ID"
      Me.ID.Name = "ID"
      Me.ID.ReadOnly = True
      Me.ID.Visible = False
      '
      'EmployeeID
      '
      Me.EmployeeID.DataPropertyName = "EmployeeID"
      Me.EmployeeID.HeaderText = "EmployeeID"
      Me.EmployeeID.Name = "EmployeeID"
      Me.EmployeeID.ReadOnly = True
      Me.EmployeeID.Visible = False
      '
      'TitleDataGridViewTextBoxColumn
      '
      Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
      Me.TitleDataGridViewTextBoxColumn.HeaderText = "职称"
      Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
      Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
      '
      'NameDataGridViewTextBoxColumn
      '
      Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
      Me.NameDataGridViewTextBoxColumn.HeaderText = "名字"
      Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
      Me.NameDataGridViewTextBoxColumn.ReadOnly = True
      '
      'DescriptionDataGridViewTextBoxColumn
      '
      Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
      Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "备注"
      Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
      Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
      '
      'OrderAnalyticsResultBindingSource
      '
      Me.OrderAnalyticsResultBindingSource.DataMember = "OrderAnalyticsResult"
      Me.OrderAnalyticsResultBindingSource.DataSource = Me.JalvitiaDataSet
      '
      'JalvitiaDataSet
      '
      Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
      Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'ProductsBindingNavigator
      '
      Me.ProductsBindingNavigator.AddNewItem = Nothing
      Me.ProductsBindingNavigator.CountItem = Nothing
      Me.ProductsBindingNavigator.DeleteItem = Nothing
      Me.ProductsBindingNavigator.Font = New System.Drawing.Font("微软雅黑", 10.0!)
      Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.ToolStripButtonEdit, Me.BindingNavigatorDeleteItem, Me.ToolStripButton1})
      Me.ProductsBindingNavigator.Location = New System.Drawing.Point(0, 0)
      Me.ProductsBindingNavigator.MoveFirstItem = Nothing
      Me.ProductsBindingNavigator.MoveLastItem = Nothing
      Me.ProductsBindingNavigator.MoveNextItem = Nothing
      Me.ProductsBindingNavigator.MovePreviousItem = Nothing
      Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
      Me.ProductsBindingNavigator.PositionItem = Nothing
      Me.ProductsBindingNavigator.Size = New System.Drawing.Size(515, 27)
      Me.ProductsBindingNavigator.TabIndex = 5
      Me.ProductsBindingNavigator.Text = "BindingNavigator1"
      '
      'BindingNavigatorAddNewItem
      '
      Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
      Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
      Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
      Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(76, 24)
      Me.BindingNavigatorAddNewItem.Text = "新添 F1"
      '
      'ToolStripButtonEdit
      '
      Me.ToolStripButtonEdit.Image = Global.My.Resources.Resources.action_Edit_Lg_N
      Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
      Me.ToolStripButtonEdit.RightToLeftAutoMirrorImage = True
      Me.ToolStripButtonEdit.Size = New System.Drawing.Size(76, 24)
      Me.ToolStripButtonEdit.Text = "编辑 F2"
      '
      'BindingNavigatorDeleteItem
      '
      Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
      Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
      Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
      Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(76, 24)
      Me.BindingNavigatorDeleteItem.Text = "删除 F3"
      '
      'ToolStripButton1
      '
      Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
      Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
      Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButton1.Name = "ToolStripButton1"
      Me.ToolStripButton1.Size = New System.Drawing.Size(69, 24)
      Me.ToolStripButton1.Text = "人员管理"
      '
      'OrderAnalyticsBindingSource
      '
      Me.OrderAnalyticsBindingSource.DataMember = "OrderAnalytics"
      Me.OrderAnalyticsBindingSource.DataSource = Me.JalvitiaDataSet
      '
      'OrderAnalyticsTableAdapter
      '
      Me.OrderAnalyticsTableAdapter.ClearBeforeFill = True
      '
      'EmployeesBindingSource
      '
      Me.EmployeesBindingSource.DataMember = "Employees"
      Me.EmployeesBindingSource.DataSource = Me.JalvitiaDataSet
      '
      'EmployeesTableAdapter
      '
      Me.EmployeesTableAdapter.ClearBeforeFill = True
      '
      'OrderAnalyticsResultTableAdapter
      '
      Me.OrderAnalyticsResultTableAdapter.ClearBeforeFill = True
      '
      'Label业务员
      '
      Me.Label业务员.AutoSize = True
      Me.Label业务员.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label业务员.Location = New System.Drawing.Point(75, 373)
      Me.Label业务员.Name = "Label业务员"
      Me.Label业务员.Size = New System.Drawing.Size(41, 12)
      Me.Label业务员.TabIndex = 24
      Me.Label业务员.Text = "业务员"
      '
      'Label拣货员
      '
      Me.Label拣货员.AutoSize = True
      Me.Label拣货员.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label拣货员.Location = New System.Drawing.Point(75, 348)
      Me.Label拣货员.Name = "Label拣货员"
      Me.Label拣货员.Size = New System.Drawing.Size(41, 12)
      Me.Label拣货员.TabIndex = 23
      Me.Label拣货员.Text = "拣货员"
      '
      'Label销售员
      '
      Me.Label销售员.AutoSize = True
      Me.Label销售员.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label销售员.Location = New System.Drawing.Point(75, 323)
      Me.Label销售员.Name = "Label销售员"
      Me.Label销售员.Size = New System.Drawing.Size(41, 12)
      Me.Label销售员.TabIndex = 22
      Me.Label销售员.Text = "销售员"
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label1.Location = New System.Drawing.Point(12, 373)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(41, 12)
      Me.Label1.TabIndex = 27
      Me.Label1.Text = "业务员"
      '
      'Label2
      '
      Me.Label2.AutoSize = True
      Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label2.Location = New System.Drawing.Point(12, 348)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(41, 12)
      Me.Label2.TabIndex = 26
      Me.Label2.Text = "拣货员"
      '
      'Label3
      '
      Me.Label3.AutoSize = True
      Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me.Label3.Location = New System.Drawing.Point(12, 323)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(41, 12)
      Me.Label3.TabIndex = 25
      Me.Label3.Text = "销售员"
      '
      'FormEmpOrderAnalytics
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(515, 392)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.Label业务员)
      Me.Controls.Add(Me.Label拣货员)
      Me.Controls.Add(Me.Label销售员)
      Me.Controls.Add(Me.ProductsBindingNavigator)
      Me.Controls.Add(Me.DataGridView1)
      Me.Name = "FormEmpOrderAnalytics"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.OrderAnalyticsResultBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ProductsBindingNavigator.ResumeLayout(False)
      Me.ProductsBindingNavigator.PerformLayout()
      CType(Me.OrderAnalyticsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub

   Friend WithEvents DataGridView1 As DataGridView
   Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
   Friend WithEvents OrderAnalyticsBindingSource As BindingSource
   Friend WithEvents OrderAnalyticsTableAdapter As jalvitiaDataSetTableAdapters.OrderAnalyticsTableAdapter
   Friend WithEvents EmployeesBindingSource As BindingSource
   Friend WithEvents EmployeesTableAdapter As jalvitiaDataSetTableAdapters.EmployeesTableAdapter
   Friend WithEvents OrderAnalyticsResultBindingSource As BindingSource
   Friend WithEvents OrderAnalyticsResultTableAdapter As jalvitiaDataSetTableAdapters.OrderAnalyticsResultTableAdapter
   Friend WithEvents ProductsBindingNavigator As BindingNavigator
   Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
   Friend WithEvents ToolStripButtonEdit As ToolStripButton
   Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
   Friend WithEvents ToolStripButton1 As ToolStripButton
   Friend WithEvents OrderID As DataGridViewTextBoxColumn
   Friend WithEvents ID As DataGridViewTextBoxColumn
   Friend WithEvents EmployeeID As DataGridViewTextBoxColumn
   Friend WithEvents TitleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
   Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
   Friend WithEvents DescriptionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
   Friend WithEvents Label业务员 As Label
   Friend WithEvents Label拣货员 As Label
   Friend WithEvents Label销售员 As Label
   Friend WithEvents Label1 As Label
   Friend WithEvents Label2 As Label
   Friend WithEvents Label3 As Label
End Class
End Namespace
