Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusDspConfig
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
        Me.DSP_CONFIGDataGridView = New System.Windows.Forms.DataGridView()
        Me.DSP_CONFIGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DSP_CONFIGTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.DSP_CONFIGTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.String5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.String6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.String7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DSP_CONFIGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSP_CONFIGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSP_CONFIGDataGridView
        '
        Me.DSP_CONFIGDataGridView.AllowUserToAddRows = False
        Me.DSP_CONFIGDataGridView.AllowUserToDeleteRows = False
        Me.DSP_CONFIGDataGridView.AutoGenerateColumns = False
        Me.DSP_CONFIGDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DSP_CONFIGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DSP_CONFIGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.String5, Me.String6, Me.String7})
        Me.DSP_CONFIGDataGridView.DataSource = Me.DSP_CONFIGBindingSource
        Me.DSP_CONFIGDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DSP_CONFIGDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.DSP_CONFIGDataGridView.Name = "DSP_CONFIGDataGridView"
        Me.DSP_CONFIGDataGridView.RowTemplate.Height = 23
        Me.DSP_CONFIGDataGridView.Size = New System.Drawing.Size(814, 495)
        Me.DSP_CONFIGDataGridView.TabIndex = 1
        '
        'DSP_CONFIGBindingSource
        '
        Me.DSP_CONFIGBindingSource.DataMember = "DSP_CONFIG"
        Me.DSP_CONFIGBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DSP_botelv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "57600", "115200"})
        Me.ComboBox1.Location = New System.Drawing.Point(761, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.Text = My.MySettings.Default.DSP_botelv
        '
        'DSP_CONFIGTableAdapter
        '
        Me.DSP_CONFIGTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "String1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "字段"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "String2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "西班牙语"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "String3"
        Me.DataGridViewTextBoxColumn4.HeaderText = "法语"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "String4"
        Me.DataGridViewTextBoxColumn5.HeaderText = "波兰语"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'String5
        '
        Me.String5.DataPropertyName = "String5"
        Me.String5.HeaderText = "英语"
        Me.String5.Name = "String5"
        '
        'String6
        '
        Me.String6.DataPropertyName = "String6"
        Me.String6.HeaderText = "德语"
        Me.String6.Name = "String6"
        '
        'String7
        '
        Me.String7.DataPropertyName = "String7"
        Me.String7.HeaderText = "语言7"
        Me.String7.Name = "String7"
        '
        'FormCusDspConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 495)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DSP_CONFIGDataGridView)
        Me.Name = "FormCusDspConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自定义客显字段"
        CType(Me.DSP_CONFIGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSP_CONFIGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents DSP_CONFIGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSP_CONFIGTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.DSP_CONFIGTableAdapter
    Friend WithEvents DSP_CONFIGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents String5 As DataGridViewTextBoxColumn
    Friend WithEvents String6 As DataGridViewTextBoxColumn
    Friend WithEvents String7 As DataGridViewTextBoxColumn
End Class
End Namespace
