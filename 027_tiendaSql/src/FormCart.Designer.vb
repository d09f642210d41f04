Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCart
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCart))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button打印 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDownCartPrintFontSize = New System.Windows.Forms.NumericUpDown()
        Me.Button打印预览 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewCart = New tienda_Sql.新行DataGridView()
        Me.ColCartname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintCartCode = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDownStocknameCode128FontSize = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LabelStockName6 = New System.Windows.Forms.Label()
        Me.LabelStockName5 = New System.Windows.Forms.Label()
        Me.LabelStockName4 = New System.Windows.Forms.Label()
        Me.LabelStockName3 = New System.Windows.Forms.Label()
        Me.LabelStockName1 = New System.Windows.Forms.Label()
        Me.Button打印2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownStockNamePrintFontSize = New System.Windows.Forms.NumericUpDown()
        Me.Button打印预览2 = New System.Windows.Forms.Button()
        Me.LabelStockName2 = New System.Windows.Forms.Label()
        Me.DataGridViewStockName = New tienda_Sql.新行DataGridView()
        Me.colstock_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TagColorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewTagColor = New tienda_Sql.新行DataGridView()
        Me.ColornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorvalueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.CartTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CartTableAdapter()
        Me.TagColorTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.TagColorTableAdapter()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDownCartPrintFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewCart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDownStocknameCode128FontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownStockNamePrintFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewStockName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.TagColorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTagColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(999, 714)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button打印)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.NumericUpDownCartPrintFontSize)
        Me.TabPage1.Controls.Add(Me.Button打印预览)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.DataGridViewCart)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(991, 688)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "推车"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button打印
        '
        Me.Button打印.Location = New System.Drawing.Point(503, 41)
        Me.Button打印.Name = "Button打印"
        Me.Button打印.Size = New System.Drawing.Size(75, 23)
        Me.Button打印.TabIndex = 14
        Me.Button打印.Text = "打印"
        Me.Button打印.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(511, 645)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "字号"
        '
        'NumericUpDownCartPrintFontSize
        '
        Me.NumericUpDownCartPrintFontSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CartPrintFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownCartPrintFontSize.Location = New System.Drawing.Point(574, 643)
        Me.NumericUpDownCartPrintFontSize.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownCartPrintFontSize.Name = "NumericUpDownCartPrintFontSize"
        Me.NumericUpDownCartPrintFontSize.Size = New System.Drawing.Size(120, 21)
        Me.NumericUpDownCartPrintFontSize.TabIndex = 11
        Me.NumericUpDownCartPrintFontSize.Value = My.MySettings.Default.CartPrintFontSize
        '
        'Button打印预览
        '
        Me.Button打印预览.Location = New System.Drawing.Point(596, 41)
        Me.Button打印预览.Name = "Button打印预览"
        Me.Button打印预览.Size = New System.Drawing.Size(75, 23)
        Me.Button打印预览.TabIndex = 9
        Me.Button打印预览.Text = "打印预览"
        Me.Button打印预览.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(554, 371)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 39)
        Me.Label2.TabIndex = 8
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Image = My.Resources.Resources.qr
        Me.Label1.Location = New System.Drawing.Point(556, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(332, 249)
        Me.Label1.TabIndex = 7
        '
        'DataGridViewCart
        '
        Me.DataGridViewCart.AutoGenerateColumns = False
        Me.DataGridViewCart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColCartname, Me.PrintCartCode, Me.Column2})
        Me.DataGridViewCart.DataSource = Me.CartBindingSource
        Me.DataGridViewCart.Location = New System.Drawing.Point(8, 11)
        Me.DataGridViewCart.Name = "DataGridViewCart"
        Me.DataGridViewCart.RowTemplate.Height = 23
        Me.DataGridViewCart.Size = New System.Drawing.Size(465, 669)
        Me.DataGridViewCart.TabIndex = 0
        '
        'ColCartname
        '
        Me.ColCartname.DataPropertyName = "Cartname"
        Me.ColCartname.FillWeight = 300.0!
        Me.ColCartname.HeaderText = "推车名称"
        Me.ColCartname.Name = "ColCartname"
        Me.ColCartname.Width = 300
        '
        'PrintCartCode
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = "打印预览"
        Me.PrintCartCode.DefaultCellStyle = DataGridViewCellStyle1
        Me.PrintCartCode.HeaderText = "打印"
        Me.PrintCartCode.Name = "PrintCartCode"
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "CartID"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        '
        'CartBindingSource
        '
        Me.CartBindingSource.DataMember = "Cart"
        Me.CartBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.NumericUpDownStocknameCode128FontSize)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.LabelStockName6)
        Me.TabPage2.Controls.Add(Me.LabelStockName5)
        Me.TabPage2.Controls.Add(Me.LabelStockName4)
        Me.TabPage2.Controls.Add(Me.LabelStockName3)
        Me.TabPage2.Controls.Add(Me.LabelStockName1)
        Me.TabPage2.Controls.Add(Me.Button打印2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.NumericUpDownStockNamePrintFontSize)
        Me.TabPage2.Controls.Add(Me.Button打印预览2)
        Me.TabPage2.Controls.Add(Me.LabelStockName2)
        Me.TabPage2.Controls.Add(Me.DataGridViewStockName)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(991, 688)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "库位"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(789, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "字号"
        '
        'NumericUpDownStocknameCode128FontSize
        '
        Me.NumericUpDownStocknameCode128FontSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StocknameCode128FontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownStocknameCode128FontSize.Location = New System.Drawing.Point(852, 41)
        Me.NumericUpDownStocknameCode128FontSize.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownStocknameCode128FontSize.Name = "NumericUpDownStocknameCode128FontSize"
        Me.NumericUpDownStocknameCode128FontSize.Size = New System.Drawing.Size(120, 21)
        Me.NumericUpDownStocknameCode128FontSize.TabIndex = 28
        Me.NumericUpDownStocknameCode128FontSize.Value = My.MySettings.Default.StocknameCode128FontSize
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.PrintStocknameCode128
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintStocknameCode128", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(717, 41)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "Code128"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LabelStockName6
        '
        Me.LabelStockName6.Image = My.Resources.Resources.qr
        Me.LabelStockName6.Location = New System.Drawing.Point(754, 458)
        Me.LabelStockName6.Name = "LabelStockName6"
        Me.LabelStockName6.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName6.TabIndex = 26
        '
        'LabelStockName5
        '
        Me.LabelStockName5.Image = My.Resources.Resources.qr
        Me.LabelStockName5.Location = New System.Drawing.Point(505, 458)
        Me.LabelStockName5.Name = "LabelStockName5"
        Me.LabelStockName5.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName5.TabIndex = 25
        '
        'LabelStockName4
        '
        Me.LabelStockName4.Image = My.Resources.Resources.qr
        Me.LabelStockName4.Location = New System.Drawing.Point(742, 279)
        Me.LabelStockName4.Name = "LabelStockName4"
        Me.LabelStockName4.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName4.TabIndex = 24
        '
        'LabelStockName3
        '
        Me.LabelStockName3.Image = My.Resources.Resources.qr
        Me.LabelStockName3.Location = New System.Drawing.Point(504, 279)
        Me.LabelStockName3.Name = "LabelStockName3"
        Me.LabelStockName3.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName3.TabIndex = 23
        '
        'LabelStockName1
        '
        Me.LabelStockName1.Image = My.Resources.Resources.qr
        Me.LabelStockName1.Location = New System.Drawing.Point(515, 96)
        Me.LabelStockName1.Name = "LabelStockName1"
        Me.LabelStockName1.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName1.TabIndex = 22
        '
        'Button打印2
        '
        Me.Button打印2.Location = New System.Drawing.Point(507, 37)
        Me.Button打印2.Name = "Button打印2"
        Me.Button打印2.Size = New System.Drawing.Size(75, 23)
        Me.Button打印2.TabIndex = 21
        Me.Button打印2.Text = "打印"
        Me.Button打印2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(515, 639)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "字号"
        '
        'NumericUpDownStockNamePrintFontSize
        '
        Me.NumericUpDownStockNamePrintFontSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StockNamePrintFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownStockNamePrintFontSize.Location = New System.Drawing.Point(578, 637)
        Me.NumericUpDownStockNamePrintFontSize.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownStockNamePrintFontSize.Name = "NumericUpDownStockNamePrintFontSize"
        Me.NumericUpDownStockNamePrintFontSize.Size = New System.Drawing.Size(120, 21)
        Me.NumericUpDownStockNamePrintFontSize.TabIndex = 19
        Me.NumericUpDownStockNamePrintFontSize.Value = My.MySettings.Default.StockNamePrintFontSize
        '
        'Button打印预览2
        '
        Me.Button打印预览2.Location = New System.Drawing.Point(600, 37)
        Me.Button打印预览2.Name = "Button打印预览2"
        Me.Button打印预览2.Size = New System.Drawing.Size(75, 23)
        Me.Button打印预览2.TabIndex = 18
        Me.Button打印预览2.Text = "打印预览"
        Me.Button打印预览2.UseVisualStyleBackColor = True
        '
        'LabelStockName2
        '
        Me.LabelStockName2.Image = My.Resources.Resources.qr
        Me.LabelStockName2.Location = New System.Drawing.Point(754, 96)
        Me.LabelStockName2.Name = "LabelStockName2"
        Me.LabelStockName2.Size = New System.Drawing.Size(194, 161)
        Me.LabelStockName2.TabIndex = 16
        '
        'DataGridViewStockName
        '
        Me.DataGridViewStockName.AutoGenerateColumns = False
        Me.DataGridViewStockName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewStockName.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colstock_ID, Me.DataGridViewButtonColumn1, Me.Column1})
        Me.DataGridViewStockName.DataSource = Me.StockNameBindingSource
        Me.DataGridViewStockName.Location = New System.Drawing.Point(8, 11)
        Me.DataGridViewStockName.Name = "DataGridViewStockName"
        Me.DataGridViewStockName.RowTemplate.Height = 23
        Me.DataGridViewStockName.Size = New System.Drawing.Size(465, 669)
        Me.DataGridViewStockName.TabIndex = 15
        '
        'colstock_ID
        '
        Me.colstock_ID.DataPropertyName = "stock_ID"
        Me.colstock_ID.FillWeight = 300.0!
        Me.colstock_ID.HeaderText = "库位"
        Me.colstock_ID.Name = "colstock_ID"
        Me.colstock_ID.Width = 300
        '
        'DataGridViewButtonColumn1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = "预览"
        Me.DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewButtonColumn1.HeaderText = "打印6个库位"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "id"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.DataGridViewTagColor)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(991, 688)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "颜色管理"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TagColorBindingSource, "Colorvalue", True))
        Me.Label11.Location = New System.Drawing.Point(440, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 69)
        Me.Label11.TabIndex = 2
        '
        'TagColorBindingSource
        '
        Me.TagColorBindingSource.DataMember = "TagColor"
        Me.TagColorBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TagColorBindingSource, "Colorname", True))
        Me.TextBox1.Location = New System.Drawing.Point(440, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(162, 21)
        Me.TextBox1.TabIndex = 1
        '
        'DataGridViewTagColor
        '
        Me.DataGridViewTagColor.AutoGenerateColumns = False
        Me.DataGridViewTagColor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTagColor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColornameDataGridViewTextBoxColumn, Me.ColorvalueDataGridViewTextBoxColumn})
        Me.DataGridViewTagColor.DataSource = Me.TagColorBindingSource
        Me.DataGridViewTagColor.Location = New System.Drawing.Point(8, 11)
        Me.DataGridViewTagColor.Name = "DataGridViewTagColor"
        Me.DataGridViewTagColor.RowTemplate.Height = 23
        Me.DataGridViewTagColor.Size = New System.Drawing.Size(376, 671)
        Me.DataGridViewTagColor.TabIndex = 0
        '
        'ColornameDataGridViewTextBoxColumn
        '
        Me.ColornameDataGridViewTextBoxColumn.DataPropertyName = "Colorname"
        Me.ColornameDataGridViewTextBoxColumn.HeaderText = "颜色名称"
        Me.ColornameDataGridViewTextBoxColumn.Name = "ColornameDataGridViewTextBoxColumn"
        '
        'ColorvalueDataGridViewTextBoxColumn
        '
        Me.ColorvalueDataGridViewTextBoxColumn.DataPropertyName = "Colorvalue"
        Me.ColorvalueDataGridViewTextBoxColumn.FillWeight = 200.0!
        Me.ColorvalueDataGridViewTextBoxColumn.HeaderText = "颜色值"
        Me.ColorvalueDataGridViewTextBoxColumn.Name = "ColorvalueDataGridViewTextBoxColumn"
        Me.ColorvalueDataGridViewTextBoxColumn.Width = 200
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'CartTableAdapter
        '
        Me.CartTableAdapter.ClearBeforeFill = True
        '
        'TagColorTableAdapter
        '
        Me.TagColorTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(840, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "保存"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(921, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "刷新"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FormCart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 714)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FormCart"
        Me.Text = "库位/推车管理"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDownCartPrintFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewCart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDownStocknameCode128FontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownStockNamePrintFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewStockName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.TagColorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTagColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocument1 As Drawing.Printing.PrintDocument
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PrintDialog1 As Windows.Forms.PrintDialog
    Friend WithEvents DataGridViewCart As Windows.Forms.DataGridView
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents CartBindingSource As BindingSource
    Friend WithEvents CartTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CartTableAdapter
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents DataGridViewTagColor As DataGridView
    Friend WithEvents TagColorBindingSource As BindingSource
    Friend WithEvents TagColorTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.TagColorTableAdapter
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Button打印预览 As Windows.Forms.Button
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents NumericUpDownCartPrintFontSize As Windows.Forms.NumericUpDown
    Friend WithEvents PrintPreviewDialog1 As Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button打印 As Windows.Forms.Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Button打印2 As Windows.Forms.Button
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents NumericUpDownStockNamePrintFontSize As Windows.Forms.NumericUpDown
    Friend WithEvents Button打印预览2 As Windows.Forms.Button
    Friend WithEvents LabelStockName2 As Windows.Forms.Label
    Friend WithEvents DataGridViewStockName As Windows.Forms.DataGridView
    Friend WithEvents StockNameBindingSource As BindingSource
    Friend WithEvents StockNameTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter
    Friend WithEvents PrintDocument2 As Drawing.Printing.PrintDocument
    Friend WithEvents LabelStockName6 As Windows.Forms.Label
    Friend WithEvents LabelStockName5 As Windows.Forms.Label
    Friend WithEvents LabelStockName4 As Windows.Forms.Label
    Friend WithEvents LabelStockName3 As Windows.Forms.Label
    Friend WithEvents LabelStockName1 As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents TextBox1 As Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As Windows.Forms.ColorDialog
    Friend WithEvents ColornameDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorvalueDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colstock_ID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCartname As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintCartCode As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As Windows.Forms.Button
    Friend WithEvents Button4 As Windows.Forms.Button
    Friend WithEvents CheckBox1 As Windows.Forms.CheckBox
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents NumericUpDownStocknameCode128FontSize As Windows.Forms.NumericUpDown
End Class
End Namespace
