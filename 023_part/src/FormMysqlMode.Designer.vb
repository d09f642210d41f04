<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMysqlMode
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BritelixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bohao商品表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bohao客户表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自定义SQLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtHost = New System.Windows.Forms.ToolStripTextBox()
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BritelixToolStripMenuItem, Me.复制数据ToolStripMenuItem, Me.txtHost})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(753, 27)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BritelixToolStripMenuItem
        '
        Me.BritelixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bohao商品表ToolStripMenuItem, Me.bohao客户表ToolStripMenuItem, Me.自定义SQLToolStripMenuItem})
        Me.BritelixToolStripMenuItem.Name = "BritelixToolStripMenuItem"
        Me.BritelixToolStripMenuItem.Size = New System.Drawing.Size(58, 23)
        Me.BritelixToolStripMenuItem.Text = "Britelix"
        '
        'bohao商品表ToolStripMenuItem
        '
        Me.bohao商品表ToolStripMenuItem.Name = "bohao商品表ToolStripMenuItem"
        Me.bohao商品表ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.bohao商品表ToolStripMenuItem.Text = "商品表"
        '
        'bohao客户表ToolStripMenuItem
        '
        Me.bohao客户表ToolStripMenuItem.Name = "bohao客户表ToolStripMenuItem"
        Me.bohao客户表ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.bohao客户表ToolStripMenuItem.Text = "客户表"
        '
        '自定义SQLToolStripMenuItem
        '
        Me.自定义SQLToolStripMenuItem.Name = "自定义SQLToolStripMenuItem"
        Me.自定义SQLToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.自定义SQLToolStripMenuItem.Text = "自定义SQL"
        '
        '复制数据ToolStripMenuItem
        '
        Me.复制数据ToolStripMenuItem.Name = "复制数据ToolStripMenuItem"
        Me.复制数据ToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.复制数据ToolStripMenuItem.Text = "复制数据"
        '
        'txtHost
        '
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(100, 23)
        Me.txtHost.Text = My.MySettings.Default.host
        '
        'Order_DetailsDataGridView
        '
        'No new-row line: Mono's grid, sizing AllCells columns, fails on binding a table while that row is there.
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.Order_DetailsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Order_DetailsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(0, 27)
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(753, 582)
        Me.Order_DetailsDataGridView.TabIndex = 3
        '
        'FormMysqlMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 609)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMysqlMode"
        Me.Text = "博浩导入助手"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BritelixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents bohao商品表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bohao客户表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自定义SQLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtHost As System.Windows.Forms.ToolStripTextBox
End Class
