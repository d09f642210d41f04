Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPucharseTotal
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPucharseTotal))
        Me.Puchase_Top_Products2DataGridView = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsOnOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Puchase_Top_Products2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.Purchase_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purchase_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Puchase_Top_Products2TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Puchase_Top_Products2TableAdapter()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.Purchase_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Purchase_DetailsTableAdapter()
        CType(Me.Puchase_Top_Products2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puchase_Top_Products2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Puchase_Top_Products2DataGridView
        '
        Me.Puchase_Top_Products2DataGridView.AllowUserToAddRows = False
        Me.Puchase_Top_Products2DataGridView.AllowUserToDeleteRows = False
        Me.Puchase_Top_Products2DataGridView.AllowUserToOrderColumns = True
        Me.Puchase_Top_Products2DataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Puchase_Top_Products2DataGridView.AutoGenerateColumns = False
        Me.Puchase_Top_Products2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.ProductName, Me.Subtotal, Me.UnitsOnOrder, Me.UnitsInStock, Me.ProductID, Me.QuantityTotal})
        Me.Puchase_Top_Products2DataGridView.DataSource = Me.Puchase_Top_Products2BindingSource
        Me.Puchase_Top_Products2DataGridView.Location = New System.Drawing.Point(37, 59)
        Me.Puchase_Top_Products2DataGridView.Name = "Puchase_Top_Products2DataGridView"
        Me.Puchase_Top_Products2DataGridView.ReadOnly = True
        Me.Puchase_Top_Products2DataGridView.RowHeadersWidth = 20
        Me.Puchase_Top_Products2DataGridView.RowTemplate.Height = 23
        Me.Puchase_Top_Products2DataGridView.Size = New System.Drawing.Size(596, 414)
        Me.Puchase_Top_Products2DataGridView.TabIndex = 3
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.FillWeight = 80.0!
        Me.UserCode.HeaderText = "编号"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        Me.UserCode.Width = 80
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "商品名"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        DataGridViewCellStyle1.Format = "N2"
        Me.Subtotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.Subtotal.HeaderText = "进货总额"
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'UnitsOnOrder
        '
        Me.UnitsOnOrder.DataPropertyName = "UnitsOnOrder"
        Me.UnitsOnOrder.HeaderText = "销售量"
        Me.UnitsOnOrder.Name = "UnitsOnOrder"
        Me.UnitsOnOrder.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock.HeaderText = "库存"
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.FillWeight = 60.0!
        Me.ProductID.HeaderText = "ProductID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Visible = False
        Me.ProductID.Width = 60
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        Me.QuantityTotal.FillWeight = 80.0!
        Me.QuantityTotal.HeaderText = "进货数量"
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        Me.QuantityTotal.Width = 80
        '
        'Puchase_Top_Products2BindingSource
        '
        Me.Puchase_Top_Products2BindingSource.DataMember = "Puchase Top Products2"
        Me.Puchase_Top_Products2BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(47, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "显示冲突"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(145, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "整理"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.action_search
        Me.Button3.Location = New System.Drawing.Point(393, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(37, 25)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBoxID
        '
        Me.TextBoxID.Location = New System.Drawing.Point(258, 20)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(122, 21)
        Me.TextBoxID.TabIndex = 6
        '
        'Purchase_DetailsDataGridView
        '
        Me.Purchase_DetailsDataGridView.AllowUserToAddRows = False
        Me.Purchase_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Purchase_DetailsDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Purchase_DetailsDataGridView.AutoGenerateColumns = False
        Me.Purchase_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7})
        Me.Purchase_DetailsDataGridView.DataSource = Me.Purchase_DetailsBindingSource
        Me.Purchase_DetailsDataGridView.Location = New System.Drawing.Point(107, 174)
        Me.Purchase_DetailsDataGridView.Name = "Purchase_DetailsDataGridView"
        Me.Purchase_DetailsDataGridView.RowHeadersVisible = False
        Me.Purchase_DetailsDataGridView.RowTemplate.Height = 23
        Me.Purchase_DetailsDataGridView.Size = New System.Drawing.Size(409, 220)
        Me.Purchase_DetailsDataGridView.TabIndex = 7
        Me.Purchase_DetailsDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "进货流水号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "UserCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "用户号"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn7.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Purchase_DetailsBindingSource
        '
        Me.Purchase_DetailsBindingSource.DataMember = "Purchase Details"
        Me.Purchase_DetailsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Puchase_Top_Products2TableAdapter
        '
        Me.Puchase_Top_Products2TableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Purchase_DetailsTableAdapter
        '
        Me.Purchase_DetailsTableAdapter.ClearBeforeFill = True
        '
        'FormPucharseTotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(659, 508)
        Me.Controls.Add(Me.Purchase_DetailsDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Puchase_Top_Products2DataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPucharseTotal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "进货数量整理"
        CType(Me.Puchase_Top_Products2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puchase_Top_Products2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents Puchase_Top_Products2TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Puchase_Top_Products2TableAdapter
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents Puchase_Top_Products2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Puchase_Top_Products2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Purchase_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_DetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Purchase_DetailsTableAdapter
    Friend WithEvents Purchase_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsOnOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
