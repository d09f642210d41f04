Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPreBarcodeLog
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
        Dim BarcodeLabel As System.Windows.Forms.Label
        Dim PurchaseIDLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim ShelfLifeDateLabel As System.Windows.Forms.Label
        Dim SaleLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.PuechasePreBarcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuechasePreBarcodeTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PuechasePreBarcodeTableAdapter()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.PurchaseIDTextBox = New System.Windows.Forms.TextBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ShelfLifeDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaleCheckBox = New System.Windows.Forms.CheckBox()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        BarcodeLabel = New System.Windows.Forms.Label()
        PurchaseIDLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        ShelfLifeDateLabel = New System.Windows.Forms.Label()
        SaleLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        OrderIDLabel = New System.Windows.Forms.Label()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuechasePreBarcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.Location = New System.Drawing.Point(27, 33)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(34, 13)
        BarcodeLabel.TabIndex = 5
        BarcodeLabel.Text = "条码:"
        '
        'PurchaseIDLabel
        '
        PurchaseIDLabel.AutoSize = True
        PurchaseIDLabel.Location = New System.Drawing.Point(27, 59)
        PurchaseIDLabel.Name = "PurchaseIDLabel"
        PurchaseIDLabel.Size = New System.Drawing.Size(58, 13)
        PurchaseIDLabel.TabIndex = 7
        PurchaseIDLabel.Text = "进货单号:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(155, 59)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(58, 13)
        DateLabel.TabIndex = 9
        DateLabel.Text = "进货日期:"
        '
        'ShelfLifeDateLabel
        '
        ShelfLifeDateLabel.AutoSize = True
        ShelfLifeDateLabel.Location = New System.Drawing.Point(155, 85)
        ShelfLifeDateLabel.Name = "ShelfLifeDateLabel"
        ShelfLifeDateLabel.Size = New System.Drawing.Size(58, 13)
        ShelfLifeDateLabel.TabIndex = 11
        ShelfLifeDateLabel.Text = "销售日期:"
        '
        'SaleLabel
        '
        SaleLabel.AutoSize = True
        SaleLabel.Location = New System.Drawing.Point(27, 111)
        SaleLabel.Name = "SaleLabel"
        SaleLabel.Size = New System.Drawing.Size(34, 13)
        SaleLabel.TabIndex = 13
        SaleLabel.Text = "已售:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(27, 7)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 17
        IDLabel.Text = "ID:"
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.Location = New System.Drawing.Point(27, 85)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(58, 13)
        OrderIDLabel.TabIndex = 19
        OrderIDLabel.Text = "销售单号:"
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PuechasePreBarcodeBindingSource
        '
        Me.PuechasePreBarcodeBindingSource.DataMember = "PuechasePreBarcode"
        Me.PuechasePreBarcodeBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PuechasePreBarcodeTableAdapter
        '
        Me.PuechasePreBarcodeTableAdapter.ClearBeforeFill = True
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(232, 206)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.ReadOnly = True
        Me.ProductIDTextBox.Size = New System.Drawing.Size(45, 20)
        Me.ProductIDTextBox.TabIndex = 2
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(90, 30)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BarcodeTextBox.TabIndex = 6
        '
        'PurchaseIDTextBox
        '
        Me.PurchaseIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "PurchaseID", True))
        Me.PurchaseIDTextBox.Location = New System.Drawing.Point(90, 55)
        Me.PurchaseIDTextBox.Name = "PurchaseIDTextBox"
        Me.PurchaseIDTextBox.ReadOnly = True
        Me.PurchaseIDTextBox.Size = New System.Drawing.Size(43, 20)
        Me.PurchaseIDTextBox.TabIndex = 8
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuechasePreBarcodeBindingSource, "Date", True))
        Me.DateDateTimePicker.Enabled = False
        Me.DateDateTimePicker.Location = New System.Drawing.Point(243, 55)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(118, 20)
        Me.DateDateTimePicker.TabIndex = 10
        '
        'ShelfLifeDateDateTimePicker
        '
        Me.ShelfLifeDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PuechasePreBarcodeBindingSource, "ShelfLifeDate", True))
        Me.ShelfLifeDateDateTimePicker.Enabled = False
        Me.ShelfLifeDateDateTimePicker.Location = New System.Drawing.Point(243, 81)
        Me.ShelfLifeDateDateTimePicker.Name = "ShelfLifeDateDateTimePicker"
        Me.ShelfLifeDateDateTimePicker.Size = New System.Drawing.Size(118, 20)
        Me.ShelfLifeDateDateTimePicker.TabIndex = 12
        '
        'SaleCheckBox
        '
        Me.SaleCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PuechasePreBarcodeBindingSource, "Sale", True))
        Me.SaleCheckBox.Location = New System.Drawing.Point(90, 108)
        Me.SaleCheckBox.Name = "SaleCheckBox"
        Me.SaleCheckBox.Size = New System.Drawing.Size(37, 24)
        Me.SaleCheckBox.TabIndex = 14
        Me.SaleCheckBox.UseVisualStyleBackColor = True
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "Remark", True))
        Me.RemarkTextBox.Location = New System.Drawing.Point(30, 148)
        Me.RemarkTextBox.Multiline = True
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.Size = New System.Drawing.Size(331, 186)
        Me.RemarkTextBox.TabIndex = 16
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(90, 4)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(37, 20)
        Me.IDTextBox.TabIndex = 18
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuechasePreBarcodeBindingSource, "OrderID", True))
        Me.OrderIDTextBox.Location = New System.Drawing.Point(90, 81)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.ReadOnly = True
        Me.OrderIDTextBox.Size = New System.Drawing.Size(43, 20)
        Me.OrderIDTextBox.TabIndex = 20
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.Location = New System.Drawing.Point(225, 363)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(101, 33)
        Me.ButtonCancel.TabIndex = 24
        Me.ButtonCancel.Text = "取消"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(101, 363)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(101, 33)
        Me.ButtonOK.TabIndex = 23
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'FormPreBarcodeLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 421)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.RemarkTextBox)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.SaleCheckBox)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(SaleLabel)
        Me.Controls.Add(Me.ProductIDTextBox)
        Me.Controls.Add(BarcodeLabel)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.ShelfLifeDateDateTimePicker)
        Me.Controls.Add(Me.PurchaseIDTextBox)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(ShelfLifeDateLabel)
        Me.Controls.Add(PurchaseIDLabel)
        Me.KeyPreview = True
        Me.Name = "FormPreBarcodeLog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "成品条码库-单个记录"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuechasePreBarcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents PuechasePreBarcodeBindingSource As BindingSource
    Friend WithEvents PuechasePreBarcodeTableAdapter As jalvitiaDataSetTableAdapters.PuechasePreBarcodeTableAdapter
    Friend WithEvents ProductIDTextBox As TextBox
    Friend WithEvents BarcodeTextBox As TextBox
    Friend WithEvents PurchaseIDTextBox As TextBox
    Friend WithEvents DateDateTimePicker As DateTimePicker
    Friend WithEvents ShelfLifeDateDateTimePicker As DateTimePicker
    Friend WithEvents SaleCheckBox As CheckBox
    Friend WithEvents RemarkTextBox As TextBox
    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents OrderIDTextBox As TextBox
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ButtonOK As Button
End Class
End Namespace
