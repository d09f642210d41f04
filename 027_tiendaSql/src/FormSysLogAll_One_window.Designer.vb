Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSysLogAll_One_window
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Sys_log_AllDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sys_log_AllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Sys_log_AllTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Sys_log_AllTableAdapter()
        Me.LinkLabel1Right = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2Left = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sys_log_AllDataGridView
        '
        Me.Sys_log_AllDataGridView.AllowUserToAddRows = False
        Me.Sys_log_AllDataGridView.AllowUserToDeleteRows = False
        Me.Sys_log_AllDataGridView.AutoGenerateColumns = False
        Me.Sys_log_AllDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Sys_log_AllDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sys_log_AllDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6})
        Me.Sys_log_AllDataGridView.DataSource = Me.Sys_log_AllBindingSource
        Me.Sys_log_AllDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sys_log_AllDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Sys_log_AllDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Sys_log_AllDataGridView.Name = "Sys_log_AllDataGridView"
        Me.Sys_log_AllDataGridView.ReadOnly = True
        Me.Sys_log_AllDataGridView.RowHeadersVisible = False
        Me.Sys_log_AllDataGridView.RowTemplate.Height = 23
        Me.Sys_log_AllDataGridView.Size = New System.Drawing.Size(1056, 529)
        Me.Sys_log_AllDataGridView.TabIndex = 5
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 80.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OrderDate"
        DataGridViewCellStyle3.Format = "G"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.FillWeight = 110.0!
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
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SubTotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Sys_log_AllBindingSource
        '
        Me.Sys_log_AllBindingSource.DataMember = "Sys_log_All"
        Me.Sys_log_AllBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sys_log_AllTableAdapter
        '
        Me.Sys_log_AllTableAdapter.ClearBeforeFill = True
        '
        'LinkLabel1Right
        '
        Me.LinkLabel1Right.AutoSize = True
        Me.LinkLabel1Right.Location = New System.Drawing.Point(85, 5)
        Me.LinkLabel1Right.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1Right.Name = "LinkLabel1Right"
        Me.LinkLabel1Right.Size = New System.Drawing.Size(23, 15)
        Me.LinkLabel1Right.TabIndex = 6
        Me.LinkLabel1Right.TabStop = True
        Me.LinkLabel1Right.Text = ">>"
        '
        'LinkLabel2Left
        '
        Me.LinkLabel2Left.AutoSize = True
        Me.LinkLabel2Left.Location = New System.Drawing.Point(45, 5)
        Me.LinkLabel2Left.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2Left.Name = "LinkLabel2Left"
        Me.LinkLabel2Left.Size = New System.Drawing.Size(23, 15)
        Me.LinkLabel2Left.TabIndex = 7
        Me.LinkLabel2Left.TabStop = True
        Me.LinkLabel2Left.Text = "<<"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(1014, 7)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(37, 15)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷新"
        '
        'FormSysLogAll_One_window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 529)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2Left)
        Me.Controls.Add(Me.LinkLabel1Right)
        Me.Controls.Add(Me.Sys_log_AllDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "FormSysLogAll_One_window"
        Me.Text = "开单记录"
        Me.TopMost = True
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Sys_log_AllBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Sys_log_AllDataGridView As DataGridView
    Friend WithEvents Sys_log_AllTableAdapter As jalvitiaDataSetTableAdapters.Sys_log_AllTableAdapter
    Friend WithEvents LinkLabel1Right As LinkLabel
    Friend WithEvents LinkLabel2Left As LinkLabel
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
End Namespace
