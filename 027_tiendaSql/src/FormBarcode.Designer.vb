Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBarcode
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
        Me.components = New System.ComponentModel.Container
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim CategoryIDLabel As System.Windows.Forms.Label
        Dim UnitsInStockLabel As System.Windows.Forms.Label
        Dim BarCodeLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim PricePurchaseLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
        Me.NorthwindDataSet = New tienda_Sql.jalvitiaDataSet
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxFind = New System.Windows.Forms.ComboBox
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox
        Me.QuantityTotalTextBox = New System.Windows.Forms.TextBox
        Me.CategoryIDTextBox = New System.Windows.Forms.TextBox
        Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox
        Me.PricePurchaseTextBox = New System.Windows.Forms.TextBox
        Me.RemarkTextBox = New System.Windows.Forms.TextBox
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox
        Me.DataGridViewBarcode = New System.Windows.Forms.DataGridView
        Me.Code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.RichTextBoxBarcode = New System.Windows.Forms.RichTextBox
        ProductNameLabel = New System.Windows.Forms.Label
        QuantityTotalLabel = New System.Windows.Forms.Label
        CategoryIDLabel = New System.Windows.Forms.Label
        UnitsInStockLabel = New System.Windows.Forms.Label
        BarCodeLabel = New System.Windows.Forms.Label
        DiscountLabel = New System.Windows.Forms.Label
        UnitPriceLabel = New System.Windows.Forms.Label
        PricePurchaseLabel = New System.Windows.Forms.Label
        RemarkLabel = New System.Windows.Forms.Label
        UserCodeLabel = New System.Windows.Forms.Label
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.NorthwindDataSet
        '
        'ComboBoxFind
        '
        Me.ComboBoxFind.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxFind.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxFind.DataSource = Me.ProductsBindingSource
        Me.ComboBoxFind.DisplayMember = "UserCode"
        Me.ComboBoxFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFind.FormattingEnabled = True
        Me.ComboBoxFind.Location = New System.Drawing.Point(32, 24)
        Me.ComboBoxFind.Name = "ComboBoxFind"
        Me.ComboBoxFind.Size = New System.Drawing.Size(240, 26)
        Me.ComboBoxFind.TabIndex = 1
        Me.ComboBoxFind.ValueMember = "UserCode"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.Location = New System.Drawing.Point(24, 120)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(78, 13)
        ProductNameLabel.TabIndex = 3
        ProductNameLabel.Text = "Product Name:"
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(120, 117)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ProductNameTextBox.TabIndex = 4
        '
        'QuantityTotalLabel
        '
        QuantityTotalLabel.AutoSize = True
        QuantityTotalLabel.Location = New System.Drawing.Point(24, 264)
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        QuantityTotalLabel.Size = New System.Drawing.Size(76, 13)
        QuantityTotalLabel.TabIndex = 13
        QuantityTotalLabel.Text = "Quantity Total:"
        '
        'QuantityTotalTextBox
        '
        Me.QuantityTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityTotal", True))
        Me.QuantityTotalTextBox.Location = New System.Drawing.Point(120, 261)
        Me.QuantityTotalTextBox.Name = "QuantityTotalTextBox"
        Me.QuantityTotalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QuantityTotalTextBox.TabIndex = 14
        '
        'CategoryIDLabel
        '
        CategoryIDLabel.AutoSize = True
        CategoryIDLabel.Location = New System.Drawing.Point(24, 298)
        CategoryIDLabel.Name = "CategoryIDLabel"
        CategoryIDLabel.Size = New System.Drawing.Size(66, 13)
        CategoryIDLabel.TabIndex = 19
        CategoryIDLabel.Text = "Category ID:"
        '
        'CategoryIDTextBox
        '
        Me.CategoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "CategoryID", True))
        Me.CategoryIDTextBox.Location = New System.Drawing.Point(120, 295)
        Me.CategoryIDTextBox.Name = "CategoryIDTextBox"
        Me.CategoryIDTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CategoryIDTextBox.TabIndex = 20
        '
        'UnitsInStockLabel
        '
        UnitsInStockLabel.AutoSize = True
        UnitsInStockLabel.Location = New System.Drawing.Point(24, 350)
        UnitsInStockLabel.Name = "UnitsInStockLabel"
        UnitsInStockLabel.Size = New System.Drawing.Size(77, 13)
        UnitsInStockLabel.TabIndex = 23
        UnitsInStockLabel.Text = "Units In Stock:"
        '
        'UnitsInStockTextBox
        '
        Me.UnitsInStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        Me.UnitsInStockTextBox.Location = New System.Drawing.Point(120, 347)
        Me.UnitsInStockTextBox.Name = "UnitsInStockTextBox"
        Me.UnitsInStockTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UnitsInStockTextBox.TabIndex = 24
        '
        'BarCodeLabel
        '
        BarCodeLabel.AutoSize = True
        BarCodeLabel.Location = New System.Drawing.Point(24, 91)
        BarCodeLabel.Name = "BarCodeLabel"
        BarCodeLabel.Size = New System.Drawing.Size(54, 13)
        BarCodeLabel.TabIndex = 29
        BarCodeLabel.Text = "Bar Code:"
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        Me.BarCodeTextBox.Location = New System.Drawing.Point(120, 88)
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.BarCodeTextBox.TabIndex = 30
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.Location = New System.Drawing.Point(24, 224)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(52, 13)
        DiscountLabel.TabIndex = 35
        DiscountLabel.Text = "Discount:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(120, 221)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DiscountTextBox.TabIndex = 36
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.Location = New System.Drawing.Point(24, 152)
        UnitPriceLabel.Name = "UnitPriceLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(56, 13)
        UnitPriceLabel.TabIndex = 39
        UnitPriceLabel.Text = "Unit Price:"
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        Me.UnitPriceTextBox.Location = New System.Drawing.Point(120, 149)
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UnitPriceTextBox.TabIndex = 40
        '
        'PricePurchaseLabel
        '
        PricePurchaseLabel.AutoSize = True
        PricePurchaseLabel.Location = New System.Drawing.Point(24, 184)
        PricePurchaseLabel.Name = "PricePurchaseLabel"
        PricePurchaseLabel.Size = New System.Drawing.Size(82, 13)
        PricePurchaseLabel.TabIndex = 49
        PricePurchaseLabel.Text = "Price Purchase:"
        '
        'PricePurchaseTextBox
        '
        Me.PricePurchaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        Me.PricePurchaseTextBox.Location = New System.Drawing.Point(120, 181)
        Me.PricePurchaseTextBox.Name = "PricePurchaseTextBox"
        Me.PricePurchaseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PricePurchaseTextBox.TabIndex = 50
        '
        'RemarkLabel
        '
        RemarkLabel.AutoSize = True
        RemarkLabel.Location = New System.Drawing.Point(24, 384)
        RemarkLabel.Name = "RemarkLabel"
        RemarkLabel.Size = New System.Drawing.Size(47, 13)
        RemarkLabel.TabIndex = 51
        RemarkLabel.Text = "Remark:"
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
        Me.RemarkTextBox.Location = New System.Drawing.Point(120, 381)
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.Size = New System.Drawing.Size(150, 20)
        Me.RemarkTextBox.TabIndex = 52
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        Me.UserCodeTextBox.Location = New System.Drawing.Point(120, 61)
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UserCodeTextBox.TabIndex = 32
        '
        'UserCodeLabel
        '
        UserCodeLabel.AutoSize = True
        UserCodeLabel.Location = New System.Drawing.Point(24, 64)
        UserCodeLabel.Name = "UserCodeLabel"
        UserCodeLabel.Size = New System.Drawing.Size(60, 13)
        UserCodeLabel.TabIndex = 31
        UserCodeLabel.Text = "User Code:"
        '
        'DataGridViewBarcode
        '
        Me.DataGridViewBarcode.AllowUserToAddRows = False
        Me.DataGridViewBarcode.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBarcode.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Code, Me.Name, Me.Cantidad})
        Me.DataGridViewBarcode.Location = New System.Drawing.Point(304, 72)
        Me.DataGridViewBarcode.Name = "DataGridViewBarcode"
        Me.DataGridViewBarcode.RowHeadersVisible = False
        Me.DataGridViewBarcode.Size = New System.Drawing.Size(312, 336)
        Me.DataGridViewBarcode.TabIndex = 53
        '
        'Code
        '
        Me.Code.HeaderText = "编号"
        Me.Code.Name = "Code"
        '
        'Name
        '
        Me.Name.HeaderText = "名称"
        Me.Name.Name = "Name"
        '
        'Cantidad
        '
        Me.Cantidad.HeaderText = "数量"
        Me.Cantidad.Name = "Cantidad"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 40)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "生成条码"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBoxBarcode
        '
        Me.RichTextBoxBarcode.Location = New System.Drawing.Point(632, 24)
        Me.RichTextBoxBarcode.Name = "RichTextBoxBarcode"
        Me.RichTextBoxBarcode.Size = New System.Drawing.Size(280, 376)
        Me.RichTextBoxBarcode.TabIndex = 55
        Me.RichTextBoxBarcode.Text = ""
        '
        'FormBarcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(932, 432)
        Me.Controls.Add(Me.RichTextBoxBarcode)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridViewBarcode)
        Me.Controls.Add(ProductNameLabel)
        Me.Controls.Add(Me.ProductNameTextBox)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(Me.QuantityTotalTextBox)
        Me.Controls.Add(CategoryIDLabel)
        Me.Controls.Add(Me.CategoryIDTextBox)
        Me.Controls.Add(UnitsInStockLabel)
        Me.Controls.Add(Me.UnitsInStockTextBox)
        Me.Controls.Add(BarCodeLabel)
        Me.Controls.Add(Me.BarCodeTextBox)
        Me.Controls.Add(UserCodeLabel)
        Me.Controls.Add(Me.UserCodeTextBox)
        Me.Controls.Add(DiscountLabel)
        Me.Controls.Add(Me.DiscountTextBox)
        Me.Controls.Add(UnitPriceLabel)
        Me.Controls.Add(Me.UnitPriceTextBox)
        Me.Controls.Add(PricePurchaseLabel)
        Me.Controls.Add(Me.PricePurchaseTextBox)
        Me.Controls.Add(RemarkLabel)
        Me.Controls.Add(Me.RemarkTextBox)
        Me.Controls.Add(Me.ComboBoxFind)
        Me.Text = "FormBarcode"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents NorthwindDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBoxFind As System.Windows.Forms.ComboBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitsInStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BarCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PricePurchaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewBarcode As System.Windows.Forms.DataGridView
    Friend WithEvents Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxBarcode As System.Windows.Forms.RichTextBox
End Class
End Namespace
