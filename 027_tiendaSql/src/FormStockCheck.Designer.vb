Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockCheck
    Inherits System.Windows.Forms.Form

    'Forms overrides dispose to clean up the component list.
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
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockCheck))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.StockDetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.StockDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxSqlType = New System.Windows.Forms.ComboBox()
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
        Me.ButtonMove = New System.Windows.Forms.Button()
        Me.StockDetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsTableAdapter()
        Me.StockTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.StockId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        QuantityTotalLabel = New System.Windows.Forms.Label()
        CType(Me.StockDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.ForeColor = System.Drawing.Color.White
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'StockDetailsDataGridView
        '
        Me.StockDetailsDataGridView.AllowUserToAddRows = False
        Me.StockDetailsDataGridView.AllowUserToDeleteRows = False
        Me.StockDetailsDataGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.StockDetailsDataGridView, "StockDetailsDataGridView")
        Me.StockDetailsDataGridView.AutoGenerateColumns = False
        Me.StockDetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StockDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockId, Me.StockName, Me.ProductID, Me.UserCode, Me.ProductName, Me.Units2InStock, Me.Units3InStock, Me.Units})
        Me.StockDetailsDataGridView.DataSource = Me.StockDetailsBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'ComboBoxSqlType
        '
        Me.ComboBoxSqlType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxSqlType, "ComboBoxSqlType")
        Me.ComboBoxSqlType.FormattingEnabled = True
        Me.ComboBoxSqlType.Items.AddRange(New Object() {resources.GetString("ComboBoxSqlType.Items"), resources.GetString("ComboBoxSqlType.Items1"), resources.GetString("ComboBoxSqlType.Items2"), resources.GetString("ComboBoxSqlType.Items3")})
        Me.ComboBoxSqlType.Name = "ComboBoxSqlType"
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityTotalLabel1.ForeColor = System.Drawing.Color.White
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'ButtonMove
        '
        resources.ApplyResources(Me.ButtonMove, "ButtonMove")
        Me.ButtonMove.Name = "ButtonMove"
        Me.ButtonMove.UseVisualStyleBackColor = True
        '
        'StockDetailsTableAdapter
        '
        Me.StockDetailsTableAdapter.ClearBeforeFill = True
        '
        'StockTableAdapter
        '
        Me.StockTableAdapter.ClearBeforeFill = True
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "Stock"
        Me.StockBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.OliveDrab
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'StockId
        '
        Me.StockId.DataPropertyName = "StockId"
        Me.StockId.FillWeight = 20.0!
        resources.ApplyResources(Me.StockId, "StockId")
        Me.StockId.Name = "StockId"
        Me.StockId.ReadOnly = True
        '
        'StockName
        '
        Me.StockName.DataPropertyName = "StockName"
        resources.ApplyResources(Me.StockName, "StockName")
        Me.StockName.Name = "StockName"
        Me.StockName.ReadOnly = True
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
        Me.UserCode.FillWeight = 80.0!
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 80.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'Units2InStock
        '
        Me.Units2InStock.DataPropertyName = "Units2InStock"
        Me.Units2InStock.FillWeight = 20.0!
        resources.ApplyResources(Me.Units2InStock, "Units2InStock")
        Me.Units2InStock.Name = "Units2InStock"
        Me.Units2InStock.ReadOnly = True
        '
        'Units3InStock
        '
        Me.Units3InStock.DataPropertyName = "Units3InStock"
        Me.Units3InStock.FillWeight = 20.0!
        resources.ApplyResources(Me.Units3InStock, "Units3InStock")
        Me.Units3InStock.Name = "Units3InStock"
        Me.Units3InStock.ReadOnly = True
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        Me.Units.FillWeight = 30.0!
        resources.ApplyResources(Me.Units, "Units")
        Me.Units.Name = "Units"
        Me.Units.ReadOnly = True
        '
        'FormStockCheck
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonMove)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxSqlType)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.StockDetailsDataGridView)
        Me.Name = "FormStockCheck"
        CType(Me.StockDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents StockDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockDetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsTableAdapter
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents StockDetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSqlType As System.Windows.Forms.ComboBox
    Friend WithEvents QuantityTotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents StockTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter
    Friend WithEvents StockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonMove As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents StockId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units2InStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units3InStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
