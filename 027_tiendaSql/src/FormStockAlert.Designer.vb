Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockAlert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockAlert))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductName4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.查看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.ButtonIMP = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSuppliers = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ProductsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.采购计划表个ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductsRemoteBindingSource
        '
        Me.ProductsRemoteBindingSource.DataMember = "ProductsRemote"
        Me.ProductsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductName4, Me.ReorderLevel, Me.UserCode, Me.ProductName, Me.UnitsInStock, Me.Column3, Me.DataGridViewTextBoxColumn1, Me.Column1, Me.Column2})
        Me.ProductsDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ProductsDataGridView.DataSource = Me.ProductsRemoteBindingSource
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'ProductName4
        '
        Me.ProductName4.DataPropertyName = "ProductName4"
        resources.ApplyResources(Me.ProductName4, "ProductName4")
        Me.ProductName4.Name = "ProductName4"
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ProductName2"
        resources.ApplyResources(Me.ReorderLevel, "ReorderLevel")
        Me.ReorderLevel.Name = "ReorderLevel"
        '
        'UserCode
        '
        Me.UserCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.UnitsInStock, "UnitsInStock")
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ProductName2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查看详细资料ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '查看详细资料ToolStripMenuItem
        '
        Me.查看详细资料ToolStripMenuItem.Name = "查看详细资料ToolStripMenuItem"
        resources.ApplyResources(Me.查看详细资料ToolStripMenuItem, "查看详细资料ToolStripMenuItem")
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'ButtonIMP
        '
        Me.ButtonIMP.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ButtonIMP, "ButtonIMP")
        Me.ButtonIMP.Name = "ButtonIMP"
        Me.ButtonIMP.UseVisualStyleBackColor = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBoxSuppliers
        '
        resources.ApplyResources(Me.CheckBoxSuppliers, "CheckBoxSuppliers")
        Me.CheckBoxSuppliers.Checked = My.MySettings.Default.StockShowSuppliers
        Me.CheckBoxSuppliers.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StockShowSuppliers", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSuppliers.Name = "CheckBoxSuppliers"
        Me.CheckBoxSuppliers.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "jalvitiaDataSet_Products"
        ReportDataSource1.Value = Me.ProductsRemoteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "tienda_Sql.ReportStockAlert.rdlc"
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        Me.ReportViewer1.Name = "ReportViewer1"
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.采购计划表个ToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '采购计划表个ToolStripMenuItem
        '
        Me.采购计划表个ToolStripMenuItem.Name = "采购计划表个ToolStripMenuItem"
        resources.ApplyResources(Me.采购计划表个ToolStripMenuItem, "采购计划表个ToolStripMenuItem")
        '
        'FormStockAlert
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBoxSuppliers)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonIMP)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormStockAlert"
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsRemoteBindingSource As BindingSource
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents ProductsDataGridView As DataGridView
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents ButtonIMP As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBoxSuppliers As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 查看详细资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ProductsRemoteTableAdapter As jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
    Friend WithEvents ProductName4 As DataGridViewTextBoxColumn
    Friend WithEvents ReorderLevel As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Private WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 采购计划表个ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
