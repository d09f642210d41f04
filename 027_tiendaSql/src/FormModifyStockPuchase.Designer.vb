Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormModifyStockPuchase
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UnitsOnPurchaseLabel As System.Windows.Forms.Label
        Dim UnitsInStockLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormModifyStockPuchase))
        Me.UnitsOnPurchaseTextBox = New System.Windows.Forms.TextBox()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox()
        Me.Order_Qry_TotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID_orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purchase_Qry_TotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Purchase_Qry_TotalTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Purchase_Qry_TotalTableAdapter()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter()
        UnitsOnPurchaseLabel = New System.Windows.Forms.Label()
        UnitsInStockLabel = New System.Windows.Forms.Label()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnitsOnPurchaseLabel
        '
        UnitsOnPurchaseLabel.AutoSize = True
        UnitsOnPurchaseLabel.Location = New System.Drawing.Point(300, 222)
        UnitsOnPurchaseLabel.Name = "UnitsOnOrderLabel"
        UnitsOnPurchaseLabel.Size = New System.Drawing.Size(101, 12)
        UnitsOnPurchaseLabel.TabIndex = 8
        UnitsOnPurchaseLabel.Text = "UnitsOnPurchase:"
        '
        'UnitsInStockLabel
        '
        UnitsInStockLabel.AutoSize = True
        UnitsInStockLabel.Location = New System.Drawing.Point(31, 215)
        UnitsInStockLabel.Name = "UnitsInStockLabel"
        UnitsInStockLabel.Size = New System.Drawing.Size(95, 12)
        UnitsInStockLabel.TabIndex = 5
        UnitsInStockLabel.Text = "Units In Stock:"
        '
        'UnitsOnPurchaseTextBox
        '
        Me.UnitsOnPurchaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsOnPurchase", True))
        Me.UnitsOnPurchaseTextBox.Location = New System.Drawing.Point(399, 222)
        Me.UnitsOnPurchaseTextBox.Name = "UnitsOnPurchaseTextBox"
        Me.UnitsOnPurchaseTextBox.Size = New System.Drawing.Size(100, 21)
        Me.UnitsOnPurchaseTextBox.TabIndex = 9
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitsInStockTextBox
        '
        Me.UnitsInStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        Me.UnitsInStockTextBox.Location = New System.Drawing.Point(119, 212)
        Me.UnitsInStockTextBox.Name = "UnitsInStockTextBox"
        Me.UnitsInStockTextBox.Size = New System.Drawing.Size(100, 21)
        Me.UnitsInStockTextBox.TabIndex = 7
        '
        'Order_Qry_TotalDataGridView
        '
        Me.Order_Qry_TotalDataGridView.AllowUserToAddRows = False
        Me.Order_Qry_TotalDataGridView.AllowUserToDeleteRows = False
        Me.Order_Qry_TotalDataGridView.AutoGenerateColumns = False
        Me.Order_Qry_TotalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.QuantityTotal, Me.DataGridViewTextBoxColumn3, Me.ProductID_orders, Me.DataGridViewTextBoxColumn5})
        Me.Order_Qry_TotalDataGridView.DataSource = Me.Purchase_Qry_TotalBindingSource
        Me.Order_Qry_TotalDataGridView.Location = New System.Drawing.Point(15, 16)
        Me.Order_Qry_TotalDataGridView.Name = "Order_Qry_TotalDataGridView"
        Me.Order_Qry_TotalDataGridView.ReadOnly = True
        Me.Order_Qry_TotalDataGridView.RowHeadersVisible = False
        Me.Order_Qry_TotalDataGridView.RowTemplate.Height = 23
        Me.Order_Qry_TotalDataGridView.Size = New System.Drawing.Size(520, 185)
        Me.Order_Qry_TotalDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OrderID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        Me.QuantityTotal.HeaderText = "QuantityTotal"
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Subtotal"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Subtotal"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'ProductID_orders
        '
        Me.ProductID_orders.DataPropertyName = "ProductID"
        Me.ProductID_orders.HeaderText = "ProductID"
        Me.ProductID_orders.Name = "ProductID_orders"
        Me.ProductID_orders.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Purchase_Qry_TotalBindingSource
        '
        Me.Purchase_Qry_TotalBindingSource.DataMember = "Purchase Qry Total"
        Me.Purchase_Qry_TotalBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Purchase_Qry_TotalTableAdapter
        '
        Me.Purchase_Qry_TotalTableAdapter.ClearBeforeFill = True
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "Stock"
        Me.StockBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'StockTableAdapter
        '
        Me.StockTableAdapter.ClearBeforeFill = True
        '
        'FormModifyStockPuchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 256)
        Me.Controls.Add(Me.UnitsOnPurchaseTextBox)
        Me.Controls.Add(Me.UnitsInStockTextBox)
        Me.Controls.Add(UnitsOnPurchaseLabel)
        Me.Controls.Add(UnitsInStockLabel)
        Me.Controls.Add(Me.Order_Qry_TotalDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormModifyStockPuchase"
        Me.Text = "保存数据中......"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents UnitsOnPurchaseTextBox As TextBox
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents UnitsInStockTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Order_Qry_TotalDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ProductID_orders As DataGridViewTextBoxColumn
    Friend WithEvents Purchase_Qry_TotalBindingSource As BindingSource
    Friend WithEvents Purchase_Qry_TotalTableAdapter As jalvitiaDataSetTableAdapters.Purchase_Qry_TotalTableAdapter
    Friend WithEvents StockBindingSource As BindingSource
    Friend WithEvents StockTableAdapter As jalvitiaDataSetTableAdapters.StockTableAdapter
End Class
End Namespace
