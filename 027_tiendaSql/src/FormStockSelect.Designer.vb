Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockSelect
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockSelect))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StockDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.StockDetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsTableAdapter()
        Me.StockDetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelStockid = New System.Windows.Forms.Label()
        Me.Labelstockname = New System.Windows.Forms.Label()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StockDetailsBindingSource
        '
        Me.StockDetailsBindingSource.DataMember = "StockDetails"
        Me.StockDetailsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StockDetailsTableAdapter
        '
        Me.StockDetailsTableAdapter.ClearBeforeFill = True
        '
        'StockDetailsDataGridView
        '
        Me.StockDetailsDataGridView.AccessibleDescription = Nothing
        Me.StockDetailsDataGridView.AccessibleName = Nothing
        Me.StockDetailsDataGridView.AllowUserToAddRows = False
        Me.StockDetailsDataGridView.AllowUserToDeleteRows = False
        Me.StockDetailsDataGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.StockDetailsDataGridView, "StockDetailsDataGridView")
        Me.StockDetailsDataGridView.AutoGenerateColumns = False
        Me.StockDetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StockDetailsDataGridView.BackgroundImage = Nothing
        Me.StockDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockName, Me.StockId, Me.ProductID, Me.UserCode, Me.ProductName, Me.Units2InStock, Me.Units3InStock, Me.Units})
        Me.StockDetailsDataGridView.DataSource = Me.StockDetailsBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.StockDetailsDataGridView.Font = Nothing
        Me.StockDetailsDataGridView.Name = "StockDetailsDataGridView"
        Me.StockDetailsDataGridView.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDetailsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.StockDetailsDataGridView.RowTemplate.Height = 23
        Me.StockDetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'StockName
        '
        Me.StockName.DataPropertyName = "StockName"
        resources.ApplyResources(Me.StockName, "StockName")
        Me.StockName.Name = "StockName"
        Me.StockName.ReadOnly = True
        '
        'StockId
        '
        Me.StockId.DataPropertyName = "StockId"
        resources.ApplyResources(Me.StockId, "StockId")
        Me.StockId.Name = "StockId"
        Me.StockId.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'Units2InStock
        '
        Me.Units2InStock.DataPropertyName = "Units2InStock"
        resources.ApplyResources(Me.Units2InStock, "Units2InStock")
        Me.Units2InStock.Name = "Units2InStock"
        Me.Units2InStock.ReadOnly = True
        '
        'Units3InStock
        '
        Me.Units3InStock.DataPropertyName = "Units3InStock"
        resources.ApplyResources(Me.Units3InStock, "Units3InStock")
        Me.Units3InStock.Name = "Units3InStock"
        Me.Units3InStock.ReadOnly = True
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        resources.ApplyResources(Me.Units, "Units")
        Me.Units.Name = "Units"
        Me.Units.ReadOnly = True
        '
        'LabelStockid
        '
        Me.LabelStockid.AccessibleDescription = Nothing
        Me.LabelStockid.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelStockid, "LabelStockid")
        Me.LabelStockid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockDetailsBindingSource, "StockId", True))
        Me.LabelStockid.Font = Nothing
        Me.LabelStockid.Name = "LabelStockid"
        '
        'Labelstockname
        '
        Me.Labelstockname.AccessibleDescription = Nothing
        Me.Labelstockname.AccessibleName = Nothing
        resources.ApplyResources(Me.Labelstockname, "Labelstockname")
        Me.Labelstockname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockDetailsBindingSource, "StockName", True))
        Me.Labelstockname.Font = Nothing
        Me.Labelstockname.Name = "Labelstockname"
        '
        'ButtonSelect
        '
        Me.ButtonSelect.AccessibleDescription = Nothing
        Me.ButtonSelect.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSelect, "ButtonSelect")
        Me.ButtonSelect.BackgroundImage = Nothing
        Me.ButtonSelect.Font = Nothing
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'FormStockSelect
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.Labelstockname)
        Me.Controls.Add(Me.LabelStockid)
        Me.Controls.Add(Me.StockDetailsDataGridView)
        Me.Font = Nothing
        Me.Name = "FormStockSelect"
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StockDetailsBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents StockDetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsTableAdapter
    Friend WithEvents StockDetailsDataGridView As DataGridView
    Friend WithEvents LabelStockid As Label
    Friend WithEvents Labelstockname As Label
    Friend WithEvents StockName As DataGridViewTextBoxColumn
    Friend WithEvents StockId As DataGridViewTextBoxColumn
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Private WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents Units2InStock As DataGridViewTextBoxColumn
    Friend WithEvents Units3InStock As DataGridViewTextBoxColumn
    Friend WithEvents Units As DataGridViewTextBoxColumn
    Friend WithEvents ButtonSelect As Button
End Class
End Namespace
