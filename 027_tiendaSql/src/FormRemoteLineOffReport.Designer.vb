Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRemoteLineOffReport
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
        Dim RemoteShopNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRemoteLineOffReport))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OrderDetailsRemoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDetailsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.RemoteShopNumberComboBox = New System.Windows.Forms.ComboBox()
        Me.OrderDetailsRemote1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonPrn = New System.Windows.Forms.Button()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonDelAll = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.OrderDetailsRemoteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetailsRemoteTableAdapter()
        Me.OrderDetailsRemote1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetailsRemote1TableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRemoteSQLnoOrderByDate = New System.Windows.Forms.CheckBox()
        Me.ButtonSup2Excel = New System.Windows.Forms.Button()
        Me.UcTwoDates1 = New DORVOLIO.uc.nf.UcTwoDates()
        RemoteShopNumberLabel = New System.Windows.Forms.Label()
        CType(Me.OrderDetailsRemoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsRemote1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RemoteShopNumberLabel
        '
        resources.ApplyResources(RemoteShopNumberLabel, "RemoteShopNumberLabel")
        RemoteShopNumberLabel.Name = "RemoteShopNumberLabel"
        '
        'OrderDetailsRemoteDataGridView
        '
        Me.OrderDetailsRemoteDataGridView.AllowUserToAddRows = False
        Me.OrderDetailsRemoteDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.OrderDetailsRemoteDataGridView, "OrderDetailsRemoteDataGridView")
        Me.OrderDetailsRemoteDataGridView.AutoGenerateColumns = False
        Me.OrderDetailsRemoteDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OrderDetailsRemoteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.OrderDetailsRemoteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderDetailsRemoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.OrderDetailsRemoteDataGridView.DataSource = Me.OrderDetailsRemoteBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OrderDetailsRemoteDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.OrderDetailsRemoteDataGridView.Name = "OrderDetailsRemoteDataGridView"
        Me.OrderDetailsRemoteDataGridView.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OrderDetailsRemoteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.OrderDetailsRemoteDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RemoteShopNumber"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Quantity"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PeofitsTotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'OrderDetailsRemoteBindingSource
        '
        Me.OrderDetailsRemoteBindingSource.DataMember = "OrderDetailsRemote"
        Me.OrderDetailsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RemoteShopNumberComboBox
        '
        Me.RemoteShopNumberComboBox.DataSource = Me.OrderDetailsRemote1BindingSource
        Me.RemoteShopNumberComboBox.DisplayMember = "RemoteShopNumber"
        Me.RemoteShopNumberComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.RemoteShopNumberComboBox, "RemoteShopNumberComboBox")
        Me.RemoteShopNumberComboBox.Name = "RemoteShopNumberComboBox"
        Me.RemoteShopNumberComboBox.ValueMember = "RemoteShopNumber"
        '
        'OrderDetailsRemote1BindingSource
        '
        Me.OrderDetailsRemote1BindingSource.DataMember = "OrderDetailsRemote1"
        Me.OrderDetailsRemote1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ButtonPrn
        '
        resources.ApplyResources(Me.ButtonPrn, "ButtonPrn")
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'ButtonOrderMonthF
        '
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonDelAll
        '
        resources.ApplyResources(Me.ButtonDelAll, "ButtonDelAll")
        Me.ButtonDelAll.Name = "ButtonDelAll"
        Me.ButtonDelAll.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'OrderDetailsRemoteTableAdapter
        '
        Me.OrderDetailsRemoteTableAdapter.ClearBeforeFill = True
        '
        'OrderDetailsRemote1TableAdapter
        '
        Me.OrderDetailsRemote1TableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxRemoteSQLnoOrderByDate
        '
        resources.ApplyResources(Me.CheckBoxRemoteSQLnoOrderByDate, "CheckBoxRemoteSQLnoOrderByDate")
        Me.CheckBoxRemoteSQLnoOrderByDate.Checked = Global.My.MySettings.Default.RemoteSQLnoOrderByDate
        Me.CheckBoxRemoteSQLnoOrderByDate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "RemoteSQLnoOrderByDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxRemoteSQLnoOrderByDate.Name = "CheckBoxRemoteSQLnoOrderByDate"
        Me.CheckBoxRemoteSQLnoOrderByDate.UseVisualStyleBackColor = True
        '
        'ButtonSup2Excel
        '
        resources.ApplyResources(Me.ButtonSup2Excel, "ButtonSup2Excel")
        Me.ButtonSup2Excel.Name = "ButtonSup2Excel"
        Me.ButtonSup2Excel.UseVisualStyleBackColor = True
        '
        'UcTwoDates1
        '
        resources.ApplyResources(Me.UcTwoDates1, "UcTwoDates1")
        Me.UcTwoDates1.Name = "UcTwoDates1"
        '
        'FormRemoteLineOffReport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcTwoDates1)
        Me.Controls.Add(Me.ButtonSup2Excel)
        Me.Controls.Add(Me.CheckBoxRemoteSQLnoOrderByDate)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ButtonDelAll)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonPrn)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(RemoteShopNumberLabel)
        Me.Controls.Add(Me.RemoteShopNumberComboBox)
        Me.Controls.Add(Me.OrderDetailsRemoteDataGridView)
        Me.Name = "FormRemoteLineOffReport"
        CType(Me.OrderDetailsRemoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsRemote1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents OrderDetailsRemoteBindingSource As BindingSource
    Friend WithEvents OrderDetailsRemoteTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetailsRemoteTableAdapter
    Friend WithEvents OrderDetailsRemoteDataGridView As DataGridView
    Friend WithEvents RemoteShopNumberComboBox As ComboBox
    Friend WithEvents ButtonPrn As Button
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ButtonDelAll As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents OrderDetailsRemote1BindingSource As BindingSource
    Friend WithEvents OrderDetailsRemote1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetailsRemote1TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBoxRemoteSQLnoOrderByDate As CheckBox
    Friend WithEvents ButtonSup2Excel As Button
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
End Class
End Namespace
