Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCusPuntoReport
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Sys_log_AllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sys_log_AllTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Sys_log_AllTableAdapter()
        Me.Sys_log_AllDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sys_log_AllBindingSource
        '
        Me.Sys_log_AllBindingSource.DataMember = "Sys_log_All"
        Me.Sys_log_AllBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Sys_log_AllTableAdapter
        '
        Me.Sys_log_AllTableAdapter.ClearBeforeFill = True
        '
        'Sys_log_AllDataGridView
        '
        Me.Sys_log_AllDataGridView.AllowUserToAddRows = False
        Me.Sys_log_AllDataGridView.AllowUserToDeleteRows = False
        Me.Sys_log_AllDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sys_log_AllDataGridView.AutoGenerateColumns = False
        Me.Sys_log_AllDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Sys_log_AllDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sys_log_AllDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2})
        Me.Sys_log_AllDataGridView.DataSource = Me.Sys_log_AllBindingSource
        Me.Sys_log_AllDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.Sys_log_AllDataGridView.Name = "Sys_log_AllDataGridView"
        Me.Sys_log_AllDataGridView.ReadOnly = True
        Me.Sys_log_AllDataGridView.RowHeadersVisible = False
        Me.Sys_log_AllDataGridView.RowTemplate.Height = 23
        Me.Sys_log_AllDataGridView.Size = New System.Drawing.Size(886, 364)
        Me.Sys_log_AllDataGridView.TabIndex = 53
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OrderDate"
        DataGridViewCellStyle9.Format = "G"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Employye"
        Me.DataGridViewTextBoxColumn2.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "(机器)[工号]操作员 - 操作"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'FormCusPuntoReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 408)
        Me.Controls.Add(Me.Sys_log_AllDataGridView)
        Me.Name = "FormCusPuntoReport"
        Me.Text = "积分 使用记录"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Sys_log_AllBindingSource As BindingSource
    Friend WithEvents Sys_log_AllTableAdapter As jalvitiaDataSetTableAdapters.Sys_log_AllTableAdapter
    Friend WithEvents Sys_log_AllDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
End Class
End Namespace
