Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormPuSelectEmp
	Inherits System.Windows.Forms.Form

	'窗体重写 Dispose，以清理组件列表。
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

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	'注意:  以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPuSelectEmp))
		Me.Button4 = New System.Windows.Forms.Button()
		Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
		Me.ConfigDataGridView = New System.Windows.Forms.DataGridView()
		Me.EmployeeID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
		CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Button4
		'
		Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Button4.Location = New System.Drawing.Point(12, 231)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(260, 21)
		Me.Button4.TabIndex = 8
		Me.Button4.Text = "确      定"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'JalvitiaDataSet
		'
		Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
		Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'ConfigDataGridView
		'
		Me.ConfigDataGridView.AllowUserToAddRows = False
		Me.ConfigDataGridView.AllowUserToDeleteRows = False
		Me.ConfigDataGridView.AutoGenerateColumns = False
		Me.ConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeeID1, Me.DataGridViewTextBoxColumn2})
		Me.ConfigDataGridView.DataSource = Me.ConfigBindingSource
		Me.ConfigDataGridView.Location = New System.Drawing.Point(12, 10)
		Me.ConfigDataGridView.Name = "ConfigDataGridView"
		Me.ConfigDataGridView.ReadOnly = True
		Me.ConfigDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		Me.ConfigDataGridView.RowHeadersVisible = False
		Me.ConfigDataGridView.RowTemplate.Height = 23
		Me.ConfigDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.ConfigDataGridView.Size = New System.Drawing.Size(260, 215)
		Me.ConfigDataGridView.TabIndex = 7
		'
		'EmployeeID1
		'
		Me.EmployeeID1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		Me.EmployeeID1.DataPropertyName = "EmployeeID"
		Me.EmployeeID1.FillWeight = 60.0!
		Me.EmployeeID1.HeaderText = "编号"
		Me.EmployeeID1.Name = "EmployeeID1"
		Me.EmployeeID1.ReadOnly = True
		Me.EmployeeID1.Width = 60
		'
		'DataGridViewTextBoxColumn2
		'
		Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserID"
		Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
		Me.DataGridViewTextBoxColumn2.HeaderText = "名称"
		Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
		Me.DataGridViewTextBoxColumn2.ReadOnly = True
		'
		'ConfigBindingSource
		'
		Me.ConfigBindingSource.DataMember = "Config"
		Me.ConfigBindingSource.DataSource = Me.JalvitiaDataSet
		'
		'ConfigTableAdapter
		'
		Me.ConfigTableAdapter.ClearBeforeFill = True
		'
		'FormPuSelectEmp
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(284, 262)
		Me.Controls.Add(Me.Button4)
		Me.Controls.Add(Me.ConfigDataGridView)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FormPuSelectEmp"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "选择营业员"
		CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents Button4 As Button
	Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
	Friend WithEvents ConfigDataGridView As DataGridView
	Friend WithEvents ConfigBindingSource As BindingSource
	Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
	Friend WithEvents EmployeeID1 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
End Class
End Namespace
