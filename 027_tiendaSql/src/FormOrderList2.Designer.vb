Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderList2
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderList2))
        Me.PayMode2DatesDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet
        Me.打开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayMode2DatesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesTableAdapter
        Me.客户资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStripR = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.PayMode2DatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayMode2DatesDetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesDetailsTableAdapter
        Me.Order_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
        Me.ButtonCus = New System.Windows.Forms.Button
        Me.ButtonOpenOrders = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBoxFind = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButtonFind = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButtonDel = New System.Windows.Forms.ToolStripSplitButton
        Me.去除未开单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.去除已注销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.去除服务中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButtonFillBy = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.被注销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.未开单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PayMode2DatesDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripR.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMode2DatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PayMode2DatesDetailsBindingSource
        '
        Me.PayMode2DatesDetailsBindingSource.DataMember = "PayMode2DatesDetails"
        Me.PayMode2DatesDetailsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '打开单据ToolStripMenuItem
        '
        Me.打开单据ToolStripMenuItem.Name = "打开单据ToolStripMenuItem"
        Me.打开单据ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.打开单据ToolStripMenuItem.Text = "打开单据"
        '
        'PayMode2DatesTableAdapter
        '
        Me.PayMode2DatesTableAdapter.ClearBeforeFill = True
        '
        '客户资料ToolStripMenuItem
        '
        Me.客户资料ToolStripMenuItem.Name = "客户资料ToolStripMenuItem"
        Me.客户资料ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.客户资料ToolStripMenuItem.Text = "客户资料"
        '
        'ContextMenuStripR
        '
        Me.ContextMenuStripR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.客户资料ToolStripMenuItem, Me.打开单据ToolStripMenuItem})
        Me.ContextMenuStripR.Name = "ContextMenuStripR"
        Me.ContextMenuStripR.Size = New System.Drawing.Size(125, 48)
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Order_DetailsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn34})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(528, 88)
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.ReadOnly = True
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(297, 496)
        Me.Order_DetailsDataGridView.TabIndex = 67
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn21.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn28.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn28.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 60
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Subtotal"
        Me.DataGridViewTextBoxColumn34.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn34.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 60
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders1"
        Me.Order_DetailsBindingSource.DataSource = Me.PayMode2DatesDetailsBindingSource
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Items.AddRange(New Object() {"一月", "二月", "三月", "四月", "五月", "六月", "七月", "八月", "九月", "十月", "十一月", "十二月"})
        Me.ComboBoxMes.Location = New System.Drawing.Point(33, 38)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxMes.TabIndex = 68
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(418, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 33)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "按客户查询"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PayMode2DatesBindingSource
        '
        Me.PayMode2DatesBindingSource.DataMember = "PayMode2Dates"
        Me.PayMode2DatesBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(113, 38)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(98, 20)
        Me.DateTimePickerMonthF.TabIndex = 58
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(227, 38)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(95, 20)
        Me.DateTimePickerMonthF_end.TabIndex = 60
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(338, 32)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 33)
        Me.ButtonOrderMonthF.TabIndex = 59
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDate, Me.OrderID, Me.CompanyName, Me.CustomerID, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView2.ContextMenuStrip = Me.ContextMenuStripR
        Me.DataGridView2.DataSource = Me.PayMode2DatesDetailsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(33, 80)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(479, 504)
        Me.DataGridView2.TabIndex = 63
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "OrderDate"
        Me.OrderDate.HeaderText = "日期"
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.HeaderText = "流水号"
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.FillWeight = 145.0!
        Me.CompanyName.HeaderText = "客户名"
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        Me.CustomerID.HeaderText = "CustomerID"
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        Me.CustomerID.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "流水号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SubTotal"
        Me.DataGridViewTextBoxColumn2.HeaderText = "销售额"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NeedPay"
        Me.DataGridViewTextBoxColumn4.HeaderText = "未付款"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'PayMode2DatesDetailsTableAdapter
        '
        Me.PayMode2DatesDetailsTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'ButtonCus
        '
        Me.ButtonCus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCus.Location = New System.Drawing.Point(526, 32)
        Me.ButtonCus.Name = "ButtonCus"
        Me.ButtonCus.Size = New System.Drawing.Size(74, 33)
        Me.ButtonCus.TabIndex = 61
        Me.ButtonCus.Text = "客户资料"
        Me.ButtonCus.UseVisualStyleBackColor = True
        '
        'ButtonOpenOrders
        '
        Me.ButtonOpenOrders.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOpenOrders.Location = New System.Drawing.Point(616, 32)
        Me.ButtonOpenOrders.Name = "ButtonOpenOrders"
        Me.ButtonOpenOrders.Size = New System.Drawing.Size(74, 33)
        Me.ButtonOpenOrders.TabIndex = 69
        Me.ButtonOpenOrders.Text = "打开单据"
        Me.ButtonOpenOrders.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripTextBoxFind, Me.ToolStripButtonFind, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1, Me.ToolStripSplitButtonFillBy, Me.ToolStripButtonDel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(875, 25)
        Me.ToolStrip1.TabIndex = 126
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "号码:"
        '
        'ToolStripTextBoxFind
        '
        Me.ToolStripTextBoxFind.Name = "ToolStripTextBoxFind"
        Me.ToolStripTextBoxFind.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripButtonFind
        '
        Me.ToolStripButtonFind.Image = My.Resources.Resources.b_search
        Me.ToolStripButtonFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFind.Name = "ToolStripButtonFind"
        Me.ToolStripButtonFind.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButtonFind.Text = "查找"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripDropDownButton1.Text = "筛选"
        '
        'ToolStripButtonDel
        '
        Me.ToolStripButtonDel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.去除未开单ToolStripMenuItem, Me.去除已注销ToolStripMenuItem, Me.去除服务中ToolStripMenuItem})
        Me.ToolStripButtonDel.Image = My.Resources.Resources.T_Delete_Lg_N
        Me.ToolStripButtonDel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDel.Name = "ToolStripButtonDel"
        Me.ToolStripButtonDel.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripButtonDel.Text = "整理数据"
        '
        '去除未开单ToolStripMenuItem
        '
        Me.去除未开单ToolStripMenuItem.Name = "去除未开单ToolStripMenuItem"
        Me.去除未开单ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.去除未开单ToolStripMenuItem.Text = "去除未开单"
        '
        '去除已注销ToolStripMenuItem
        '
        Me.去除已注销ToolStripMenuItem.Name = "去除已注销ToolStripMenuItem"
        Me.去除已注销ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.去除已注销ToolStripMenuItem.Text = "去除已注销"
        '
        '去除服务中ToolStripMenuItem
        '
        Me.去除服务中ToolStripMenuItem.Name = "去除服务中ToolStripMenuItem"
        Me.去除服务中ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.去除服务中ToolStripMenuItem.Text = "去除服务中"
        '
        'ToolStripSplitButtonFillBy
        '
        Me.ToolStripSplitButtonFillBy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.被注销ToolStripMenuItem, Me.未开单ToolStripMenuItem})
        Me.ToolStripSplitButtonFillBy.Image = My.Resources.Resources.b_tblimport
        Me.ToolStripSplitButtonFillBy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButtonFillBy.Name = "ToolStripSplitButtonFillBy"
        Me.ToolStripSplitButtonFillBy.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripSplitButtonFillBy.Text = "筛选"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "全部"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "服务中"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "已结账"
        '
        '被注销ToolStripMenuItem
        '
        Me.被注销ToolStripMenuItem.Name = "被注销ToolStripMenuItem"
        Me.被注销ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.被注销ToolStripMenuItem.Text = "被注销"
        '
        '未开单ToolStripMenuItem
        '
        Me.未开单ToolStripMenuItem.Name = "未开单ToolStripMenuItem"
        Me.未开单ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.未开单ToolStripMenuItem.Text = "未开单"
        '
        'FormOrderList2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 608)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ButtonOpenOrders)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.ButtonCus)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.DataGridView2)
        Me.Name = "FormOrderList2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "单据列表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PayMode2DatesDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripR.ResumeLayout(False)
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMode2DatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PayMode2DatesDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents 打开单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayMode2DatesTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesTableAdapter
    Friend WithEvents 客户资料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripR As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Order_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PayMode2DatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents PayMode2DatesDetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesDetailsTableAdapter
    Friend WithEvents Order_DetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents OrderDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonCus As System.Windows.Forms.Button
    Friend WithEvents ButtonOpenOrders As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBoxFind As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButtonFillBy As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 被注销ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 未开单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonDel As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 去除未开单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 去除已注销ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 去除服务中ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
