Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStockMoveOrders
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
        Dim QuantityPerUnit2ndLabel As System.Windows.Forms.Label
        Dim QuantityPerUnitLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockMoveOrders))
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.StockDetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockDetailsTableAdapter()
        Me.StockDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SourceGridView = New System.Windows.Forms.DataGridView()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units3InStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2ndTextBox = New System.Windows.Forms.TextBox()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuantityPerUnitTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBoxTarget = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelMove = New System.Windows.Forms.Label()
        Me.NumericUpDownMove1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelDestAlmacenID = New System.Windows.Forms.Label()
        Me.NumericUpDownTargetStock1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelTargetStock = New System.Windows.Forms.Label()
        Me.LabelDestAlmacen = New System.Windows.Forms.Label()
        Me.LabelTargetStockCur1 = New System.Windows.Forms.Label()
        Me.LabelTargetStockCur = New System.Windows.Forms.Label()
        Me.LabelTargetStockNeed1 = New System.Windows.Forms.Label()
        Me.LabelTargetStockNeed = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.LabelPname = New System.Windows.Forms.Label()
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.LabelStock = New System.Windows.Forms.Label()
        Me.LabelStockTotal = New System.Windows.Forms.Label()
        Me.StockTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockTableAdapter()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelPname1 = New System.Windows.Forms.Label()
        Me.LabelPCode = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelEMPN = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelEMPNAME = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBoxSource = New System.Windows.Forms.GroupBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        QuantityPerUnit2ndLabel = New System.Windows.Forms.Label()
        QuantityPerUnitLabel = New System.Windows.Forms.Label()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTarget.SuspendLayout()
        CType(Me.NumericUpDownMove1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTargetStock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBoxSource.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuantityPerUnit2ndLabel
        '
        resources.ApplyResources(QuantityPerUnit2ndLabel, "QuantityPerUnit2ndLabel")
        QuantityPerUnit2ndLabel.Name = "QuantityPerUnit2ndLabel"
        '
        'QuantityPerUnitLabel
        '
        resources.ApplyResources(QuantityPerUnitLabel, "QuantityPerUnitLabel")
        QuantityPerUnitLabel.Name = "QuantityPerUnitLabel"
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
        'StockDetailsBindingSource
        '
        Me.StockDetailsBindingSource.DataMember = "StockDetails"
        Me.StockDetailsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'SourceGridView
        '
        Me.SourceGridView.AllowUserToAddRows = False
        Me.SourceGridView.AllowUserToDeleteRows = False
        Me.SourceGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.SourceGridView, "SourceGridView")
        Me.SourceGridView.AutoGenerateColumns = False
        Me.SourceGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SourceGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockName, Me.StockId, Me.ProductID, Me.UserCode, Me.Units2InStock, Me.Units3InStock, Me.Units})
        Me.SourceGridView.DataSource = Me.StockDetailsBindingSource
        Me.SourceGridView.Name = "SourceGridView"
        Me.SourceGridView.ReadOnly = True
        Me.SourceGridView.RowTemplate.Height = 23
        Me.SourceGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'QuantityPerUnit2ndTextBox
        '
        Me.QuantityPerUnit2ndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        resources.ApplyResources(Me.QuantityPerUnit2ndTextBox, "QuantityPerUnit2ndTextBox")
        Me.QuantityPerUnit2ndTextBox.Name = "QuantityPerUnit2ndTextBox"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'QuantityPerUnitTextBox
        '
        Me.QuantityPerUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        resources.ApplyResources(Me.QuantityPerUnitTextBox, "QuantityPerUnitTextBox")
        Me.QuantityPerUnitTextBox.Name = "QuantityPerUnitTextBox"
        '
        'GroupBoxTarget
        '
        Me.GroupBoxTarget.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTarget.Controls.Add(Me.Button1)
        Me.GroupBoxTarget.Controls.Add(Me.LabelMove)
        Me.GroupBoxTarget.Controls.Add(Me.NumericUpDownMove1)
        Me.GroupBoxTarget.Controls.Add(Me.LabelDestAlmacenID)
        Me.GroupBoxTarget.Controls.Add(Me.NumericUpDownTargetStock1)
        Me.GroupBoxTarget.Controls.Add(Me.LabelTargetStock)
        Me.GroupBoxTarget.Controls.Add(Me.LabelDestAlmacen)
        Me.GroupBoxTarget.Controls.Add(Me.LabelTargetStockCur1)
        Me.GroupBoxTarget.Controls.Add(Me.LabelTargetStockCur)
        Me.GroupBoxTarget.Controls.Add(Me.LabelTargetStockNeed1)
        Me.GroupBoxTarget.Controls.Add(Me.LabelTargetStockNeed)
        resources.ApplyResources(Me.GroupBoxTarget, "GroupBoxTarget")
        Me.GroupBoxTarget.Name = "GroupBoxTarget"
        Me.GroupBoxTarget.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelMove
        '
        resources.ApplyResources(Me.LabelMove, "LabelMove")
        Me.LabelMove.Name = "LabelMove"
        '
        'NumericUpDownMove1
        '
        resources.ApplyResources(Me.NumericUpDownMove1, "NumericUpDownMove1")
        Me.NumericUpDownMove1.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumericUpDownMove1.Name = "NumericUpDownMove1"
        '
        'LabelDestAlmacenID
        '
        resources.ApplyResources(Me.LabelDestAlmacenID, "LabelDestAlmacenID")
        Me.LabelDestAlmacenID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDestAlmacenID.ForeColor = System.Drawing.Color.DimGray
        Me.LabelDestAlmacenID.Name = "LabelDestAlmacenID"
        '
        'NumericUpDownTargetStock1
        '
        Me.NumericUpDownTargetStock1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownTargetStock1, "NumericUpDownTargetStock1")
        Me.NumericUpDownTargetStock1.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDownTargetStock1.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumericUpDownTargetStock1.Minimum = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.NumericUpDownTargetStock1.Name = "NumericUpDownTargetStock1"
        Me.NumericUpDownTargetStock1.ReadOnly = True
        '
        'LabelTargetStock
        '
        resources.ApplyResources(Me.LabelTargetStock, "LabelTargetStock")
        Me.LabelTargetStock.ForeColor = System.Drawing.Color.Red
        Me.LabelTargetStock.Name = "LabelTargetStock"
        '
        'LabelDestAlmacen
        '
        resources.ApplyResources(Me.LabelDestAlmacen, "LabelDestAlmacen")
        Me.LabelDestAlmacen.ForeColor = System.Drawing.Color.DimGray
        Me.LabelDestAlmacen.Name = "LabelDestAlmacen"
        '
        'LabelTargetStockCur1
        '
        resources.ApplyResources(Me.LabelTargetStockCur1, "LabelTargetStockCur1")
        Me.LabelTargetStockCur1.BackColor = System.Drawing.SystemColors.Window
        Me.LabelTargetStockCur1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTargetStockCur1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelTargetStockCur1.Name = "LabelTargetStockCur1"
        '
        'LabelTargetStockCur
        '
        resources.ApplyResources(Me.LabelTargetStockCur, "LabelTargetStockCur")
        Me.LabelTargetStockCur.Name = "LabelTargetStockCur"
        '
        'LabelTargetStockNeed1
        '
        Me.LabelTargetStockNeed1.BackColor = System.Drawing.SystemColors.Window
        Me.LabelTargetStockNeed1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LabelTargetStockNeed1, "LabelTargetStockNeed1")
        Me.LabelTargetStockNeed1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelTargetStockNeed1.Name = "LabelTargetStockNeed1"
        '
        'LabelTargetStockNeed
        '
        resources.ApplyResources(Me.LabelTargetStockNeed, "LabelTargetStockNeed")
        Me.LabelTargetStockNeed.Name = "LabelTargetStockNeed"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'ButtonReset
        '
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        resources.ApplyResources(Me.ButtonAdd, "ButtonAdd")
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'LabelPname
        '
        resources.ApplyResources(Me.LabelPname, "LabelPname")
        Me.LabelPname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.LabelPname.ForeColor = System.Drawing.Color.DimGray
        Me.LabelPname.Name = "LabelPname"
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'LabelStock
        '
        resources.ApplyResources(Me.LabelStock, "LabelStock")
        Me.LabelStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        Me.LabelStock.ForeColor = System.Drawing.Color.DimGray
        Me.LabelStock.Name = "LabelStock"
        '
        'LabelStockTotal
        '
        Me.LabelStockTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LabelStockTotal, "LabelStockTotal")
        Me.LabelStockTotal.Name = "LabelStockTotal"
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
        'LabelPname1
        '
        Me.LabelPname1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LabelPname1, "LabelPname1")
        Me.LabelPname1.Name = "LabelPname1"
        '
        'LabelPCode
        '
        resources.ApplyResources(Me.LabelPCode, "LabelPCode")
        Me.LabelPCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        Me.LabelPCode.ForeColor = System.Drawing.Color.DimGray
        Me.LabelPCode.Name = "LabelPCode"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelEMPN, Me.ToolStripStatusLabelEMPNAME})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabelEMPN
        '
        Me.ToolStripStatusLabelEMPN.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelEMPN.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabelEMPN.Name = "ToolStripStatusLabelEMPN"
        resources.ApplyResources(Me.ToolStripStatusLabelEMPN, "ToolStripStatusLabelEMPN")
        '
        'ToolStripStatusLabelEMPNAME
        '
        Me.ToolStripStatusLabelEMPNAME.Name = "ToolStripStatusLabelEMPNAME"
        resources.ApplyResources(Me.ToolStripStatusLabelEMPNAME, "ToolStripStatusLabelEMPNAME")
        '
        'GroupBoxSource
        '
        Me.GroupBoxSource.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSource.Controls.Add(Me.SourceGridView)
        Me.GroupBoxSource.Controls.Add(QuantityPerUnit2ndLabel)
        Me.GroupBoxSource.Controls.Add(Me.QuantityPerUnit2ndTextBox)
        Me.GroupBoxSource.Controls.Add(Me.QuantityPerUnitTextBox)
        Me.GroupBoxSource.Controls.Add(QuantityPerUnitLabel)
        resources.ApplyResources(Me.GroupBoxSource, "GroupBoxSource")
        Me.GroupBoxSource.Name = "GroupBoxSource"
        Me.GroupBoxSource.TabStop = False
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FormStockMoveOrders
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.LabelPCode)
        Me.Controls.Add(Me.LabelPname1)
        Me.Controls.Add(Me.LabelStockTotal)
        Me.Controls.Add(Me.GroupBoxTarget)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.LabelStock)
        Me.Controls.Add(Me.LabelPname)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.GroupBoxSource)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormStockMoveOrders"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTarget.ResumeLayout(False)
        Me.GroupBoxTarget.PerformLayout()
        CType(Me.NumericUpDownMove1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTargetStock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBoxSource.ResumeLayout(False)
        Me.GroupBoxSource.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents StockDetailsTableAdapter As jalvitiaDataSetTableAdapters.StockDetailsTableAdapter
    Friend WithEvents StockDetailsBindingSource As BindingSource
    Friend WithEvents SourceGridView As DataGridView
    Friend WithEvents GroupBoxTarget As GroupBox
    Friend WithEvents LabelDestAlmacenID As Label
    Friend WithEvents NumericUpDownTargetStock1 As NumericUpDown
    Friend WithEvents LabelTargetStock As Label
    Friend WithEvents LabelDestAlmacen As Label
    Friend WithEvents LabelPname As Label
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents QuantityPerUnit2ndTextBox As TextBox
    Friend WithEvents QuantityPerUnitTextBox As TextBox
    Friend WithEvents LabelMove As Label
    Friend WithEvents NumericUpDownMove1 As NumericUpDown
    Friend WithEvents LabelStock As Label
    Friend WithEvents LabelStockTotal As Label
    Friend WithEvents ButtonAdd As Button
    Friend WithEvents ButtonReset As Button
    Friend WithEvents StockTableAdapter As jalvitiaDataSetTableAdapters.StockTableAdapter
    Friend WithEvents StockBindingSource As BindingSource
    Friend WithEvents LabelPname1 As Label
    Friend WithEvents LabelPCode As Label
    Friend WithEvents LabelTargetStockCur1 As Label
    Friend WithEvents LabelTargetStockCur As Label
    Friend WithEvents LabelTargetStockNeed1 As Label
    Friend WithEvents LabelTargetStockNeed As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabelEMPN As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelEMPNAME As ToolStripStatusLabel
    Friend WithEvents GroupBoxSource As GroupBox
    Friend WithEvents ButtonClose As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents StockName As DataGridViewTextBoxColumn
    Friend WithEvents StockId As DataGridViewTextBoxColumn
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents Units2InStock As DataGridViewTextBoxColumn
    Friend WithEvents Units3InStock As DataGridViewTextBoxColumn
    Friend WithEvents Units As DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As Timer
End Class
End Namespace
