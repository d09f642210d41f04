Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderA4_Exp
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
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UserCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDetailsTicketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Order_Details_TicketTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Details_TicketTableAdapter()
        Me.ButtonExp = New System.Windows.Forms.Button()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox_CheckBox22_Pname = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel语言 = New System.Windows.Forms.LinkLabel()
        Me.ButtonExpNew = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        OrderIDLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsTicketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        OrderIDLabel.Location = New System.Drawing.Point(20, 17)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(47, 12)
        OrderIDLabel.TabIndex = 116
        OrderIDLabel.Text = "流水号:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("宋体", 8.0!)
        Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label10.Location = New System.Drawing.Point(182, 18)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(33, 11)
        Label10.TabIndex = 231
        Label10.Text = "发票:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(360, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 12)
        Label1.TabIndex = 233
        Label1.Text = "中西文:"
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Order_DetailsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCodeDataGridViewTextBoxColumn, Me.BarCodeDataGridViewTextBoxColumn, Me.ProductNameDataGridViewTextBoxColumn, Me.DiscountDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.QuantityTotalDataGridViewTextBoxColumn, Me.TaxDataGridViewTextBoxColumn})
        Me.Order_DetailsDataGridView.DataSource = Me.OrderDetailsTicketBindingSource
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(12, 50)
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.ReadOnly = True
        Me.Order_DetailsDataGridView.RowHeadersWidth = 23
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(721, 251)
        Me.Order_DetailsDataGridView.TabIndex = 0
        '
        'UserCodeDataGridViewTextBoxColumn
        '
        Me.UserCodeDataGridViewTextBoxColumn.DataPropertyName = "UserCode"
        Me.UserCodeDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.UserCodeDataGridViewTextBoxColumn.HeaderText = "UserCode"
        Me.UserCodeDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.UserCodeDataGridViewTextBoxColumn.Name = "UserCodeDataGridViewTextBoxColumn"
        Me.UserCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BarCodeDataGridViewTextBoxColumn
        '
        Me.BarCodeDataGridViewTextBoxColumn.DataPropertyName = "BarCode"
        Me.BarCodeDataGridViewTextBoxColumn.HeaderText = "BarCode"
        Me.BarCodeDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.BarCodeDataGridViewTextBoxColumn.Name = "BarCodeDataGridViewTextBoxColumn"
        Me.BarCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.ProductNameDataGridViewTextBoxColumn.HeaderText = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        Me.ProductNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiscountDataGridViewTextBoxColumn
        '
        Me.DiscountDataGridViewTextBoxColumn.DataPropertyName = "Discount"
        Me.DiscountDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.DiscountDataGridViewTextBoxColumn.HeaderText = "Discount"
        Me.DiscountDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.DiscountDataGridViewTextBoxColumn.Name = "DiscountDataGridViewTextBoxColumn"
        Me.DiscountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        Me.UnitPriceDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.UnitPriceDataGridViewTextBoxColumn.HeaderText = "UnitPrice"
        Me.UnitPriceDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityTotalDataGridViewTextBoxColumn
        '
        Me.QuantityTotalDataGridViewTextBoxColumn.DataPropertyName = "QuantityTotal"
        Me.QuantityTotalDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.QuantityTotalDataGridViewTextBoxColumn.HeaderText = "QuantityTotal"
        Me.QuantityTotalDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.QuantityTotalDataGridViewTextBoxColumn.Name = "QuantityTotalDataGridViewTextBoxColumn"
        Me.QuantityTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        Me.TaxDataGridViewTextBoxColumn.FillWeight = 40.0!
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.MinimumWidth = 9
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        Me.TaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderDetailsTicketBindingSource
        '
        Me.OrderDetailsTicketBindingSource.DataMember = "Order Details Ticket"
        Me.OrderDetailsTicketBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Details_TicketTableAdapter
        '
        Me.Order_Details_TicketTableAdapter.ClearBeforeFill = True
        '
        'ButtonExp
        '
        Me.ButtonExp.Image = Global.My.Resources.Resources.action_save
        Me.ButtonExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonExp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonExp.Location = New System.Drawing.Point(670, 9)
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.Size = New System.Drawing.Size(62, 23)
        Me.ButtonExp.TabIndex = 229
        Me.ButtonExp.Text = "Excel"
        Me.ButtonExp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Location = New System.Drawing.Point(231, 13)
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.Size = New System.Drawing.Size(119, 21)
        Me.FacturaIDTextBox.TabIndex = 230
        Me.FacturaIDTextBox.TabStop = False
        '
        'ComboBox_CheckBox22_Pname
        '
        Me.ComboBox_CheckBox22_Pname.DropDownWidth = 300
        Me.ComboBox_CheckBox22_Pname.FormattingEnabled = True
        Me.ComboBox_CheckBox22_Pname.Items.AddRange(New Object() {"中西文", "仅西文[显示*星号前段]", "仅中文[显示*星号后段]", "全过滤中文字符-条码排序", "全过滤中文字符-条码排序2"})
        Me.ComboBox_CheckBox22_Pname.Location = New System.Drawing.Point(413, 13)
        Me.ComboBox_CheckBox22_Pname.Name = "ComboBox_CheckBox22_Pname"
        Me.ComboBox_CheckBox22_Pname.Size = New System.Drawing.Size(97, 20)
        Me.ComboBox_CheckBox22_Pname.TabIndex = 232
        Me.ComboBox_CheckBox22_Pname.Text = "不过滤"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(530, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 23)
        Me.Button1.TabIndex = 234
        Me.Button1.Text = "刷新"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.Location = New System.Drawing.Point(73, 13)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(84, 21)
        Me.OrderIDTextBox.TabIndex = 235
        '
        'LinkLabel语言
        '
        Me.LinkLabel语言.AutoSize = True
        Me.LinkLabel语言.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel语言.Location = New System.Drawing.Point(616, 14)
        Me.LinkLabel语言.Name = "LinkLabel语言"
        Me.LinkLabel语言.Size = New System.Drawing.Size(35, 12)
        Me.LinkLabel语言.TabIndex = 236
        Me.LinkLabel语言.TabStop = True
        Me.LinkLabel语言.Text = "CH/ES"
        '
        'ButtonExpNew
        '
        Me.ButtonExpNew.Image = Global.My.Resources.Resources.action_save
        Me.ButtonExpNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonExpNew.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonExpNew.Location = New System.Drawing.Point(3, 307)
        Me.ButtonExpNew.Name = "ButtonExpNew"
        Me.ButtonExpNew.Size = New System.Drawing.Size(168, 28)
        Me.ButtonExpNew.TabIndex = 229
        Me.ButtonExpNew.Text = "使用A4打印设置导出Excel"
        Me.ButtonExpNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonExpNew.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(177, 307)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 28)
        Me.Button2.TabIndex = 237
        Me.Button2.Text = "导出Excel(名称II)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(300, 307)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 28)
        Me.Button3.TabIndex = 238
        Me.Button3.Text = "导出Excel(名称1+2)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormOrderA4_Exp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 337)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LinkLabel语言)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ComboBox_CheckBox22_Pname)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.ButtonExpNew)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Name = "FormOrderA4_Exp"
        Me.Text = "导出单据"
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsTicketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OrderDetailsTicketBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Order_Details_TicketTableAdapter As jalvitiaDataSetTableAdapters.Order_Details_TicketTableAdapter
    Friend WithEvents ButtonExp As System.Windows.Forms.Button
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_CheckBox22_Pname As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel语言 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonExpNew As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
End Namespace
