Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPDAReport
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.jalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Order_Subtotals_DayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_DayTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Subtotals_DayTableAdapter()
        Me.DataGridViewMounth = New System.Windows.Forms.DataGridView()
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequiredDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMode2DatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayMode2DatesTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.CustomerPayTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomerPayTableAdapter()
        Me.CustomerPayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubTotal2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VISA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayOthers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeedPay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayBack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMounth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMode2DatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'jalvitiaDataSet
        '
        Me.jalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.jalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Subtotals_DayBindingSource
        '
        Me.Order_Subtotals_DayBindingSource.DataMember = "Order Subtotals Day"
        Me.Order_Subtotals_DayBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'Order_Subtotals_DayTableAdapter
        '
        Me.Order_Subtotals_DayTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewMounth
        '
        Me.DataGridViewMounth.AllowUserToAddRows = False
        Me.DataGridViewMounth.AllowUserToDeleteRows = False
        Me.DataGridViewMounth.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewMounth.AutoGenerateColumns = False
        Me.DataGridViewMounth.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewMounth.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMounth.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDate, Me.RequiredDate, Me.FacturaID, Me.AlbaranID, Me.PayMode, Me.SubTotal, Me.OrderIDDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn})
        Me.DataGridViewMounth.DataSource = Me.Order_Subtotals_DayBindingSource
        Me.DataGridViewMounth.Location = New System.Drawing.Point(1, 22)
        Me.DataGridViewMounth.Name = "DataGridViewMounth"
        Me.DataGridViewMounth.ReadOnly = True
        Me.DataGridViewMounth.RowHeadersVisible = False
        Me.DataGridViewMounth.RowTemplate.Height = 23
        Me.DataGridViewMounth.Size = New System.Drawing.Size(223, 190)
        Me.DataGridViewMounth.TabIndex = 38
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "OrderDate"
        Me.OrderDate.HeaderText = "日期"
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        '
        'RequiredDate
        '
        Me.RequiredDate.DataPropertyName = "RequiredDate"
        Me.RequiredDate.FillWeight = 120.0!
        Me.RequiredDate.HeaderText = "时间"
        Me.RequiredDate.Name = "RequiredDate"
        Me.RequiredDate.ReadOnly = True
        Me.RequiredDate.Visible = False
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        Me.FacturaID.HeaderText = "Factura"
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        Me.FacturaID.Visible = False
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        Me.AlbaranID.HeaderText = "Albaran"
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        Me.AlbaranID.Visible = False
        '
        'PayMode
        '
        Me.PayMode.DataPropertyName = "PayMode"
        Me.PayMode.HeaderText = "付款方式"
        Me.PayMode.Name = "PayMode"
        Me.PayMode.ReadOnly = True
        Me.PayMode.Visible = False
        '
        'SubTotal
        '
        Me.SubTotal.DataPropertyName = "SubTotal"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.SubTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.SubTotal.HeaderText = "金额"
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.ReadOnly = True
        '
        'OrderIDDataGridViewTextBoxColumn
        '
        Me.OrderIDDataGridViewTextBoxColumn.DataPropertyName = "OrderID"
        Me.OrderIDDataGridViewTextBoxColumn.HeaderText = "流水号"
        Me.OrderIDDataGridViewTextBoxColumn.Name = "OrderIDDataGridViewTextBoxColumn"
        Me.OrderIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Visible = False
        '
        'PayMode2DatesBindingSource
        '
        Me.PayMode2DatesBindingSource.DataMember = "PayMode2Dates"
        Me.PayMode2DatesBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'PayMode2DatesTableAdapter
        '
        Me.PayMode2DatesTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SubTotal2, Me.Cash, Me.VISA, Me.PayOthers, Me.NeedPay, Me.PayBack})
        Me.DataGridView1.DataSource = Me.PayMode2DatesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(1, 212)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 40
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(221, 63)
        Me.DataGridView1.TabIndex = 74
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(95, 1)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerMonthF_end.TabIndex = 77
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(184, 0)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(38, 21)
        Me.ButtonOrderMonthF.TabIndex = 76
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(4, 1)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerMonthF.TabIndex = 75
        '
        'CustomerPayTableAdapter
        '
        Me.CustomerPayTableAdapter.ClearBeforeFill = True
        '
        'CustomerPayBindingSource
        '
        Me.CustomerPayBindingSource.DataMember = "CustomerPay"
        Me.CustomerPayBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'SubTotal2
        '
        Me.SubTotal2.DataPropertyName = "SubTotal"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.SubTotal2.DefaultCellStyle = DataGridViewCellStyle2
        Me.SubTotal2.HeaderText = "销售额"
        Me.SubTotal2.Name = "SubTotal2"
        Me.SubTotal2.ReadOnly = True
        Me.SubTotal2.Width = 57
        '
        'Cash
        '
        Me.Cash.DataPropertyName = "Cash"
        DataGridViewCellStyle3.Format = "N2"
        Me.Cash.DefaultCellStyle = DataGridViewCellStyle3
        Me.Cash.HeaderText = "现金"
        Me.Cash.Name = "Cash"
        Me.Cash.ReadOnly = True
        Me.Cash.Width = 57
        '
        'VISA
        '
        Me.VISA.DataPropertyName = "VISA"
        DataGridViewCellStyle4.Format = "N2"
        Me.VISA.DefaultCellStyle = DataGridViewCellStyle4
        Me.VISA.HeaderText = "VISA"
        Me.VISA.Name = "VISA"
        Me.VISA.ReadOnly = True
        Me.VISA.Width = 57
        '
        'PayOthers
        '
        Me.PayOthers.DataPropertyName = "PayOthers"
        DataGridViewCellStyle5.Format = "N2"
        Me.PayOthers.DefaultCellStyle = DataGridViewCellStyle5
        Me.PayOthers.HeaderText = "其他"
        Me.PayOthers.Name = "PayOthers"
        Me.PayOthers.ReadOnly = True
        Me.PayOthers.Width = 57
        '
        'NeedPay
        '
        Me.NeedPay.DataPropertyName = "NeedPay"
        DataGridViewCellStyle6.Format = "N2"
        Me.NeedPay.DefaultCellStyle = DataGridViewCellStyle6
        Me.NeedPay.HeaderText = "未付款"
        Me.NeedPay.Name = "NeedPay"
        Me.NeedPay.ReadOnly = True
        Me.NeedPay.Width = 57
        '
        'PayBack
        '
        DataGridViewCellStyle7.Format = "N2"
        Me.PayBack.DefaultCellStyle = DataGridViewCellStyle7
        Me.PayBack.HeaderText = "还款"
        Me.PayBack.Name = "PayBack"
        Me.PayBack.ReadOnly = True
        Me.PayBack.Width = 57
        '
        'FormPDAReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 272)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridViewMounth)
        Me.Name = "FormPDAReport"
        Me.Text = "日报表"
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMounth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMode2DatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents jalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents Order_Subtotals_DayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_DayTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Order_Subtotals_DayTableAdapter
    Friend WithEvents DataGridViewMounth As System.Windows.Forms.DataGridView
    Friend WithEvents OrderDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequiredDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlbaranID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayMode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayMode2DatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayMode2DatesTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PayMode2DatesTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents CustomerPayTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomerPayTableAdapter
    Friend WithEvents CustomerPayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubTotal2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VISA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayOthers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NeedPay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayBack As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
