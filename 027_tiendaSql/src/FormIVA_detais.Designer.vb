Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormIVA_detais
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
    '可以使用 Windows (窗体) 设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.OrderDetails_TaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.OrderDetails_TaxTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetails_TaxTableAdapter()
        Me.OrderDetails_TaxDataGridView = New System.Windows.Forms.DataGridView()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceBaseTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelTax = New System.Windows.Forms.Panel()
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxTax = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxBase = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TaxIncludeCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.OrderDetails_TaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetails_TaxDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTax.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(281, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 30)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "CALC"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(211, 0)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 30)
        Me.ButtonOrderMonthF.TabIndex = 62
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderIDToolStripLabel, Me.OrderIDToolStripTextBox})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(628, 25)
        Me.FillToolStrip.TabIndex = 73
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'OrderIDToolStripLabel
        '
        Me.OrderIDToolStripLabel.Name = "OrderIDToolStripLabel"
        Me.OrderIDToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.OrderIDToolStripLabel.Text = "OrderID:"
        '
        'OrderIDToolStripTextBox
        '
        Me.OrderIDToolStripTextBox.Name = "OrderIDToolStripTextBox"
        Me.OrderIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'OrderDetails_TaxBindingSource
        '
        Me.OrderDetails_TaxBindingSource.DataMember = "OrderDetails_Tax"
        Me.OrderDetails_TaxBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderDetails_TaxTableAdapter
        '
        Me.OrderDetails_TaxTableAdapter.ClearBeforeFill = True
        '
        'OrderDetails_TaxDataGridView
        '
        Me.OrderDetails_TaxDataGridView.AllowUserToAddRows = False
        Me.OrderDetails_TaxDataGridView.AllowUserToDeleteRows = False
        Me.OrderDetails_TaxDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderDetails_TaxDataGridView.AutoGenerateColumns = False
        Me.OrderDetails_TaxDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.OrderDetails_TaxDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.OrderDetails_TaxDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderDetails_TaxDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Subtotal, Me.Tax, Me.PriceBaseTotal, Me.TaxTotal})
        Me.OrderDetails_TaxDataGridView.DataSource = Me.OrderDetails_TaxBindingSource
        Me.OrderDetails_TaxDataGridView.Location = New System.Drawing.Point(12, 36)
        Me.OrderDetails_TaxDataGridView.Name = "OrderDetails_TaxDataGridView"
        Me.OrderDetails_TaxDataGridView.ReadOnly = True
        Me.OrderDetails_TaxDataGridView.RowHeadersVisible = False
        Me.OrderDetails_TaxDataGridView.RowTemplate.Height = 23
        Me.OrderDetails_TaxDataGridView.Size = New System.Drawing.Size(281, 225)
        Me.OrderDetails_TaxDataGridView.TabIndex = 166
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        Me.Subtotal.FillWeight = 18.00794!
        Me.Subtotal.HeaderText = "Subtotal"
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        Me.Subtotal.Width = 78
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 97.70992!
        Me.Tax.HeaderText = "iva%"
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        Me.Tax.Width = 54
        '
        'PriceBaseTotal
        '
        Me.PriceBaseTotal.DataPropertyName = "PriceBaseTotal"
        Me.PriceBaseTotal.FillWeight = 170.4619!
        Me.PriceBaseTotal.HeaderText = "Base"
        Me.PriceBaseTotal.Name = "PriceBaseTotal"
        Me.PriceBaseTotal.ReadOnly = True
        Me.PriceBaseTotal.Width = 54
        '
        'TaxTotal
        '
        Me.TaxTotal.DataPropertyName = "TaxTotal"
        Me.TaxTotal.FillWeight = 33.82026!
        Me.TaxTotal.HeaderText = "IVA"
        Me.TaxTotal.Name = "TaxTotal"
        Me.TaxTotal.ReadOnly = True
        Me.TaxTotal.Width = 48
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PanelTax
        '
        Me.PanelTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.Label9)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.Label6)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.Label7)
        Me.PanelTax.Location = New System.Drawing.Point(443, 155)
        Me.PanelTax.Name = "PanelTax"
        Me.PanelTax.Size = New System.Drawing.Size(173, 106)
        Me.PanelTax.TabIndex = 167
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AttachTax", True))
        Me.TextBoxAttachTax.Enabled = False
        Me.TextBoxAttachTax.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.TextBoxAttachTax.Location = New System.Drawing.Point(65, 56)
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxAttachTax.TabIndex = 152
        Me.TextBoxAttachTax.TabStop = False
        Me.TextBoxAttachTax.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(7, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "附加税"
        '
        'TextBoxTax
        '
        Me.TextBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TaxC", True))
        Me.TextBoxTax.Enabled = False
        Me.TextBoxTax.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.TextBoxTax.Location = New System.Drawing.Point(65, 6)
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxTax.TabIndex = 148
        Me.TextBoxTax.TabStop = False
        Me.TextBoxTax.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(7, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 17)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "税"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceBase", True))
        Me.TextBoxBase.Enabled = False
        Me.TextBoxBase.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.TextBoxBase.Location = New System.Drawing.Point(65, 31)
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.Size = New System.Drawing.Size(93, 25)
        Me.TextBoxBase.TabIndex = 146
        Me.TextBoxBase.TabStop = False
        Me.TextBoxBase.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(7, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 17)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "Base"
        '
        'TaxIncludeCheckBox
        '
        Me.TaxIncludeCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxIncludeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OrdersBindingSource, "TaxInclude", True))
        Me.TaxIncludeCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TaxIncludeCheckBox.Location = New System.Drawing.Point(301, 155)
        Me.TaxIncludeCheckBox.Name = "TaxIncludeCheckBox"
        Me.TaxIncludeCheckBox.Size = New System.Drawing.Size(89, 22)
        Me.TaxIncludeCheckBox.TabIndex = 168
        Me.TaxIncludeCheckBox.Text = "IVA INC."
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(299, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 12)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "16%"
        '
        'FormIVA_detais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 273)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TaxIncludeCheckBox)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(Me.OrderDetails_TaxDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Name = "FormIVA_detais"
        Me.Text = "FormIVA_detais"
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.OrderDetails_TaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetails_TaxDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Button1 As Button
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents OrderDetails_TaxBindingSource As BindingSource
    Friend WithEvents OrderDetails_TaxTableAdapter As jalvitiaDataSetTableAdapters.OrderDetails_TaxTableAdapter
    Friend WithEvents FillToolStrip As ToolStrip
    Friend WithEvents OrderIDToolStripLabel As ToolStripLabel
    Friend WithEvents OrderIDToolStripTextBox As ToolStripTextBox
    Friend WithEvents OrderDetails_TaxDataGridView As DataGridView
    Friend WithEvents Subtotal As DataGridViewTextBoxColumn
    Friend WithEvents Tax As DataGridViewTextBoxColumn
    Friend WithEvents PriceBaseTotal As DataGridViewTextBoxColumn
    Friend WithEvents TaxTotal As DataGridViewTextBoxColumn
    Friend WithEvents OrdersTableAdapter As jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents OrdersBindingSource As BindingSource
    Friend WithEvents PanelTax As Panel
    Friend WithEvents TextBoxAttachTax As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBoxTax As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxBase As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TaxIncludeCheckBox As CheckBox
    Friend WithEvents Label2 As Label
End Class
End Namespace
