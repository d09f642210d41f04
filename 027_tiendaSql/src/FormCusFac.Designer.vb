Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusFac
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCusFac))
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataTableCusFacDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTableCusFacBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataTableCusFacTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.DataTableCusFacTableAdapter()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        CType(Me.DataTableCusFacDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableCusFacBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'DataTableCusFacDataGridView
        '
        Me.DataTableCusFacDataGridView.AllowUserToAddRows = False
        Me.DataTableCusFacDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataTableCusFacDataGridView, "DataTableCusFacDataGridView")
        Me.DataTableCusFacDataGridView.AutoGenerateColumns = False
        Me.DataTableCusFacDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataTableCusFacDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTableCusFacDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID, Me.DataGridViewTextBoxColumn2, Me.ContactName, Me.City, Me.Phone, Me.TaxNumber, Me.DataGridViewTextBoxColumn3, Me.Expr1})
        Me.DataTableCusFacDataGridView.DataSource = Me.DataTableCusFacBindingSource
        Me.DataTableCusFacDataGridView.Name = "DataTableCusFacDataGridView"
        Me.DataTableCusFacDataGridView.ReadOnly = True
        Me.DataTableCusFacDataGridView.RowTemplate.Height = 23
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ContactName
        '
        Me.ContactName.DataPropertyName = "ContactName"
        resources.ApplyResources(Me.ContactName, "ContactName")
        Me.ContactName.Name = "ContactName"
        Me.ContactName.ReadOnly = True
        '
        'City
        '
        Me.City.DataPropertyName = "City"
        resources.ApplyResources(Me.City, "City")
        Me.City.Name = "City"
        Me.City.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        resources.ApplyResources(Me.Phone, "Phone")
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'TaxNumber
        '
        Me.TaxNumber.DataPropertyName = "TaxNumber"
        resources.ApplyResources(Me.TaxNumber, "TaxNumber")
        Me.TaxNumber.Name = "TaxNumber"
        Me.TaxNumber.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Total"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Expr1
        '
        Me.Expr1.DataPropertyName = "Expr1"
        resources.ApplyResources(Me.Expr1, "Expr1")
        Me.Expr1.Name = "Expr1"
        Me.Expr1.ReadOnly = True
        '
        'DataTableCusFacBindingSource
        '
        Me.DataTableCusFacBindingSource.DataMember = "DataTableCusFac"
        Me.DataTableCusFacBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'DataTableCusFacTableAdapter
        '
        Me.DataTableCusFacTableAdapter.ClearBeforeFill = True
        '
        'ButtonExp
        '
        resources.ApplyResources(Me.ButtonExp, "ButtonExp")
        Me.ButtonExp.Image = My.Resources.Resources.action_save
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'UcTwoDates1
        '
        resources.ApplyResources(Me.UcTwoDates1, "UcTwoDates1")
        Me.UcTwoDates1.Name = "UcTwoDates1"
        '
        'FormCusFac
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.UcTwoDates1)
        Me.Controls.Add(Me.DataTableCusFacDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormCusFac"
        CType(Me.DataTableCusFacDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableCusFacBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents DataTableCusFacBindingSource As BindingSource
    Friend WithEvents DataTableCusFacTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.DataTableCusFacTableAdapter
    Friend WithEvents DataTableCusFacDataGridView As DataGridView
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonExp As Button
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ContactName As DataGridViewTextBoxColumn
    Friend WithEvents City As DataGridViewTextBoxColumn
    Friend WithEvents Phone As DataGridViewTextBoxColumn
    Friend WithEvents TaxNumber As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Expr1 As DataGridViewTextBoxColumn
    Friend WithEvents Button2 As Button
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
