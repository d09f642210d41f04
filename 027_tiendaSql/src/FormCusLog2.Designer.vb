Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusLog2
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCusLog2))
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Cus_logBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cus_logTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.cus_logTableAdapter()
        Me.Cus_logDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotal1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suma1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cus_logBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cus_logDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cus_logBindingSource
        '
        Me.Cus_logBindingSource.DataMember = "cus_log"
        Me.Cus_logBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Cus_logTableAdapter
        '
        Me.Cus_logTableAdapter.ClearBeforeFill = True
        '
        'Cus_logDataGridView
        '
        Me.Cus_logDataGridView.AllowUserToAddRows = False
        Me.Cus_logDataGridView.AllowUserToDeleteRows = False
        Me.Cus_logDataGridView.AutoGenerateColumns = False
        Me.Cus_logDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cus_logDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.SubTotal1, Me.Suma1})
        Me.Cus_logDataGridView.DataSource = Me.Cus_logBindingSource
        Me.Cus_logDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.Cus_logDataGridView.Name = "Cus_logDataGridView"
        Me.Cus_logDataGridView.ReadOnly = True
        Me.Cus_logDataGridView.RowTemplate.Height = 23
        Me.Cus_logDataGridView.Size = New System.Drawing.Size(665, 314)
        Me.Cus_logDataGridView.TabIndex = 2
        '
        'ID1
        '
        Me.ID1.DataPropertyName = "ID"
        Me.ID1.HeaderText = "ID"
        Me.ID1.Name = "ID1"
        Me.ID1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OrderDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OrderDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Employye"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Employye"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SubTotal1
        '
        Me.SubTotal1.DataPropertyName = "SubTotal"
        Me.SubTotal1.HeaderText = "SubTotal"
        Me.SubTotal1.Name = "SubTotal1"
        Me.SubTotal1.ReadOnly = True
        '
        'Suma1
        '
        Me.Suma1.DataPropertyName = "Suma"
        Me.Suma1.HeaderText = "Suma"
        Me.Suma1.Name = "Suma1"
        Me.Suma1.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(287, 349)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "刷新"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormCusLog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 400)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Cus_logDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormCusLog2"
        Me.Text = "客户流水账刷新"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cus_logBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cus_logDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Cus_logBindingSource As BindingSource
    Friend WithEvents Cus_logTableAdapter As jalvitiaDataSetTableAdapters.cus_logTableAdapter
    Friend WithEvents Cus_logDataGridView As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents ID1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents SubTotal1 As DataGridViewTextBoxColumn
    Friend WithEvents Suma1 As DataGridViewTextBoxColumn
End Class
End Namespace
