Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEmployeeComisions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEmployeeComisions))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.EmployeeCommissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeCommissionsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.EmployeeCommissionsTableAdapter()
        Me.EmployeeCommissionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ConfigDataGridView = New System.Windows.Forms.DataGridView()
        Me.EmployeeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeCommissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeCommissionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeeCommissionsBindingSource
        '
        Me.EmployeeCommissionsBindingSource.DataMember = "EmployeeCommissions"
        Me.EmployeeCommissionsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'EmployeeCommissionsTableAdapter
        '
        Me.EmployeeCommissionsTableAdapter.ClearBeforeFill = True
        '
        'EmployeeCommissionsDataGridView
        '
        Me.EmployeeCommissionsDataGridView.AllowUserToAddRows = False
        Me.EmployeeCommissionsDataGridView.AllowUserToDeleteRows = False
        Me.EmployeeCommissionsDataGridView.AutoGenerateColumns = False
        Me.EmployeeCommissionsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.EmployeeCommissionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeeCommissionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.EmployeeCommissionsDataGridView.DataSource = Me.EmployeeCommissionsBindingSource
        resources.ApplyResources(Me.EmployeeCommissionsDataGridView, "EmployeeCommissionsDataGridView")
        Me.EmployeeCommissionsDataGridView.Name = "EmployeeCommissionsDataGridView"
        Me.EmployeeCommissionsDataGridView.ReadOnly = True
        Me.EmployeeCommissionsDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "EmployeeID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UserID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sum1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'ButtonOrderMonthF
        '
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ConfigDataGridView
        '
        Me.ConfigDataGridView.AllowUserToAddRows = False
        Me.ConfigDataGridView.AllowUserToDeleteRows = False
        Me.ConfigDataGridView.AutoGenerateColumns = False
        Me.ConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeeID, Me.DataGridViewTextBoxColumn5})
        Me.ConfigDataGridView.DataSource = Me.ConfigBindingSource
        resources.ApplyResources(Me.ConfigDataGridView, "ConfigDataGridView")
        Me.ConfigDataGridView.Name = "ConfigDataGridView"
        Me.ConfigDataGridView.ReadOnly = True
        Me.ConfigDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ConfigDataGridView.RowHeadersVisible = False
        Me.ConfigDataGridView.RowTemplate.Height = 23
        Me.ConfigDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'EmployeeID
        '
        Me.EmployeeID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.EmployeeID.DataPropertyName = "EmployeeID"
        Me.EmployeeID.FillWeight = 60.0!
        resources.ApplyResources(Me.EmployeeID, "EmployeeID")
        Me.EmployeeID.Name = "EmployeeID"
        Me.EmployeeID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "UserID"
        Me.DataGridViewTextBoxColumn5.FillWeight = 200.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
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
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LabelTotal
        '
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'UcTwoDates1
        '
        resources.ApplyResources(Me.UcTwoDates1, "UcTwoDates1")
        Me.UcTwoDates1.Name = "UcTwoDates1"
        '
        'FormEmployeeComisions
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcTwoDates1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.ConfigDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.EmployeeCommissionsDataGridView)
        Me.Name = "FormEmployeeComisions"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeCommissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeCommissionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents EmployeeCommissionsBindingSource As BindingSource
    Friend WithEvents EmployeeCommissionsTableAdapter As jalvitiaDataSetTableAdapters.EmployeeCommissionsTableAdapter
    Friend WithEvents EmployeeCommissionsDataGridView As DataGridView
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ConfigDataGridView As DataGridView
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents Label5 As Label
    Friend WithEvents LabelTotal As Label
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents EmployeeID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
