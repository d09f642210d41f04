Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinancialForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.res_dataDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ExpenseIncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseIncomeTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ExpenseIncomeTableAdapter()
        Me.ExpenseIncomeTextTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter()
        Me.ExpenseIncomeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarkColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.ButtonExpense = New System.Windows.Forms.Button()
        Me.ButtonIncome = New System.Windows.Forms.Button()
        Me.TimerChk = New System.Windows.Forms.Timer(Me.components)
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpenseIncomeBindingSource
        '
        Me.ExpenseIncomeBindingSource.DataMember = "ExpenseIncome"
        Me.ExpenseIncomeBindingSource.DataSource = Me.res_dataDataSet
        '
        'ExpenseIncomeTableAdapter
        '
        Me.ExpenseIncomeTableAdapter.ClearBeforeFill = True
        '
        'ExpenseIncomeTextTableAdapter
        '
        Me.ExpenseIncomeTextTableAdapter.ClearBeforeFill = True
        '
        'ExpenseIncomeDataGridView
        '
        Me.ExpenseIncomeDataGridView.AllowUserToAddRows = False
        Me.ExpenseIncomeDataGridView.AllowUserToDeleteRows = False
        Me.ExpenseIncomeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExpenseIncomeDataGridView.AutoGenerateColumns = False
        Me.ExpenseIncomeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateColumn, Me.ProjectColumn, Me.ValueColumn, Me.RemarkColumn})
        Me.ExpenseIncomeDataGridView.DataSource = Me.ExpenseIncomeBindingSource
        Me.ExpenseIncomeDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.ExpenseIncomeDataGridView.Name = "ExpenseIncomeDataGridView"
        Me.ExpenseIncomeDataGridView.ReadOnly = True
        Me.ExpenseIncomeDataGridView.RowHeadersVisible = False
        Me.ExpenseIncomeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExpenseIncomeDataGridView.Size = New System.Drawing.Size(460, 300)
        Me.ExpenseIncomeDataGridView.TabIndex = 0
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = "Date"
        Me.DateColumn.HeaderText = "日期"
        Me.DateColumn.Name = "DateColumn"
        Me.DateColumn.ReadOnly = True
        '
        'ProjectColumn
        '
        Me.ProjectColumn.DataPropertyName = "ExpenseIncomeID"
        Me.ProjectColumn.HeaderText = "项目"
        Me.ProjectColumn.Name = "ProjectColumn"
        Me.ProjectColumn.ReadOnly = True
        '
        'ValueColumn
        '
        Me.ValueColumn.DataPropertyName = "Value"
        Me.ValueColumn.HeaderText = "金额"
        Me.ValueColumn.Name = "ValueColumn"
        Me.ValueColumn.ReadOnly = True
        '
        'RemarkColumn
        '
        Me.RemarkColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RemarkColumn.DataPropertyName = "Remark"
        Me.RemarkColumn.HeaderText = "备注"
        Me.RemarkColumn.Name = "RemarkColumn"
        Me.RemarkColumn.ReadOnly = True
        '
        'LabelTotal
        '
        Me.LabelTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(12, 327)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(41, 12)
        Me.LabelTotal.TabIndex = 1
        Me.LabelTotal.Text = "合计:"
        '
        'ButtonExpense
        '
        Me.ButtonExpense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExpense.Location = New System.Drawing.Point(266, 320)
        Me.ButtonExpense.Name = "ButtonExpense"
        Me.ButtonExpense.Size = New System.Drawing.Size(100, 28)
        Me.ButtonExpense.TabIndex = 2
        Me.ButtonExpense.Text = "增加费用"
        Me.ButtonExpense.UseVisualStyleBackColor = True
        '
        'ButtonIncome
        '
        Me.ButtonIncome.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIncome.Location = New System.Drawing.Point(372, 320)
        Me.ButtonIncome.Name = "ButtonIncome"
        Me.ButtonIncome.Size = New System.Drawing.Size(100, 28)
        Me.ButtonIncome.TabIndex = 3
        Me.ButtonIncome.Text = "增加收入"
        Me.ButtonIncome.UseVisualStyleBackColor = True
        '
        'TimerChk
        '
        Me.TimerChk.Interval = 1
        '
        'FinancialForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.ButtonIncome)
        Me.Controls.Add(Me.ButtonExpense)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.ExpenseIncomeDataGridView)
        Me.Name = "FinancialForm"
        Me.Text = "费用及收入"
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents res_dataDataSet As jalvitiaDataSet
    Friend WithEvents ExpenseIncomeBindingSource As BindingSource
    Friend WithEvents ExpenseIncomeTableAdapter As jalvitiaDataSetTableAdapters.ExpenseIncomeTableAdapter
    Friend WithEvents ExpenseIncomeTextTableAdapter As jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter
    Friend WithEvents ExpenseIncomeDataGridView As DataGridView
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProjectColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents RemarkColumn As DataGridViewTextBoxColumn
    Friend WithEvents LabelTotal As Label
    Friend WithEvents ButtonExpense As Button
    Friend WithEvents ButtonIncome As Button
    Friend WithEvents TimerChk As System.Windows.Forms.Timer
End Class
End Namespace
