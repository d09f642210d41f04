Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinancialNameForm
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
        Me.ExpenseIncomeTextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseIncomeTextTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter()
        Me.ExpenseIncomeTextDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProjectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeTextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeTextDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpenseIncomeTextBindingSource
        '
        Me.ExpenseIncomeTextBindingSource.DataMember = "ExpenseIncomeText"
        Me.ExpenseIncomeTextBindingSource.DataSource = Me.res_dataDataSet
        '
        'ExpenseIncomeTextTableAdapter
        '
        Me.ExpenseIncomeTextTableAdapter.ClearBeforeFill = True
        '
        'ExpenseIncomeTextDataGridView
        '
        Me.ExpenseIncomeTextDataGridView.AllowUserToAddRows = False
        Me.ExpenseIncomeTextDataGridView.AllowUserToDeleteRows = False
        Me.ExpenseIncomeTextDataGridView.AutoGenerateColumns = False
        Me.ExpenseIncomeTextDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectColumn})
        Me.ExpenseIncomeTextDataGridView.DataSource = Me.ExpenseIncomeTextBindingSource
        Me.ExpenseIncomeTextDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.ExpenseIncomeTextDataGridView.Name = "ExpenseIncomeTextDataGridView"
        Me.ExpenseIncomeTextDataGridView.ReadOnly = True
        Me.ExpenseIncomeTextDataGridView.RowHeadersVisible = False
        Me.ExpenseIncomeTextDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExpenseIncomeTextDataGridView.Size = New System.Drawing.Size(260, 200)
        Me.ExpenseIncomeTextDataGridView.TabIndex = 0
        '
        'ProjectColumn
        '
        Me.ProjectColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProjectColumn.DataPropertyName = "Project"
        Me.ProjectColumn.HeaderText = "项目"
        Me.ProjectColumn.Name = "ProjectColumn"
        Me.ProjectColumn.ReadOnly = True
        '
        'ProjectTextBox
        '
        Me.ProjectTextBox.Location = New System.Drawing.Point(12, 222)
        Me.ProjectTextBox.Name = "ProjectTextBox"
        Me.ProjectTextBox.Size = New System.Drawing.Size(120, 21)
        Me.ProjectTextBox.TabIndex = 1
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(138, 220)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(64, 25)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "添加"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(208, 220)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(64, 25)
        Me.ButtonDelete.TabIndex = 3
        Me.ButtonDelete.Text = "删除"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'FinancialNameForm
        '
        Me.AcceptButton = Me.ButtonAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 257)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ProjectTextBox)
        Me.Controls.Add(Me.ExpenseIncomeTextDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FinancialNameForm"
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeTextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeTextDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents res_dataDataSet As jalvitiaDataSet
    Friend WithEvents ExpenseIncomeTextBindingSource As BindingSource
    Friend WithEvents ExpenseIncomeTextTableAdapter As jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter
    Friend WithEvents ExpenseIncomeTextDataGridView As DataGridView
    Friend WithEvents ProjectColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProjectTextBox As TextBox
    Friend WithEvents ButtonAdd As Button
    Friend WithEvents ButtonDelete As Button
End Class
End Namespace
