Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdvStockReport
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.calc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.清空ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockName, Me.UserCode, Me.Quantity, Me.Quantity2, Me.calc})
        Me.ProductsDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowHeadersWidth = 65
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProductsDataGridView.Size = New System.Drawing.Size(711, 477)
        Me.ProductsDataGridView.TabIndex = 1
        '
        'StockName
        '
        Me.StockName.HeaderText = "库位"
        Me.StockName.Name = "StockName"
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "编号"
        Me.UserCode.Name = "UserCode"
        '
        'Quantity
        '
        Me.Quantity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Quantity.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle2
        Me.Quantity.FillWeight = 60.0!
        Me.Quantity.HeaderText = "粘贴库存"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Width = 60
        '
        'Quantity2
        '
        Me.Quantity2.HeaderText = "系统库存"
        Me.Quantity2.Name = "Quantity2"
        '
        'calc
        '
        Me.calc.HeaderText = "差额"
        Me.calc.Name = "calc"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.数据ToolStripMenuItem, Me.处理ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(735, 25)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '数据ToolStripMenuItem
        '
        Me.数据ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.粘贴ToolStripMenuItem, Me.清空ToolStripMenuItem})
        Me.数据ToolStripMenuItem.Name = "数据ToolStripMenuItem"
        Me.数据ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.数据ToolStripMenuItem.Text = "数据"
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        Me.粘贴ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.粘贴ToolStripMenuItem.Text = "粘贴"
        '
        '清空ToolStripMenuItem
        '
        Me.清空ToolStripMenuItem.Name = "清空ToolStripMenuItem"
        Me.清空ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.清空ToolStripMenuItem.Text = "清空"
        '
        '处理ToolStripMenuItem
        '
        Me.处理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查询库存ToolStripMenuItem})
        Me.处理ToolStripMenuItem.Name = "处理ToolStripMenuItem"
        Me.处理ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.处理ToolStripMenuItem.Text = "处理"
        '
        '查询库存ToolStripMenuItem
        '
        Me.查询库存ToolStripMenuItem.Name = "查询库存ToolStripMenuItem"
        Me.查询库存ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.查询库存ToolStripMenuItem.Text = "查询库存"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 537)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(735, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'FormAdvStockReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 559)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormAdvStockReport"
        Me.Text = "库位表查询"
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProductsDataGridView As Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As Windows.Forms.StatusStrip
    Friend WithEvents 数据ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents 处理ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查询库存ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As Windows.Forms.ToolStripProgressBar
    Friend WithEvents 清空ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockName As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents calc As Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
