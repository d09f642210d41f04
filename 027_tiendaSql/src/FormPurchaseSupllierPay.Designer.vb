Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchaseSupllierPay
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
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPurchaseSupllierPay))
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim PrepaidLabel As System.Windows.Forms.Label
        Me.OrderDateLabel1 = New System.Windows.Forms.Label()
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumReceivd = New System.Windows.Forms.NumericUpDown()
        Me.NumSubTotal = New System.Windows.Forms.NumericUpDown()
        Me.NumPayNow = New System.Windows.Forms.NumericUpDown()
        Me.OrderIDTextBox = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PurchaseTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter()
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Me.SuppliersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter()
        Me.SuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumPrepaid = New System.Windows.Forms.NumericUpDown()
        CustomerIDLabel = New System.Windows.Forms.Label()
        ReceivdLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        OrderDateLabel = New System.Windows.Forms.Label()
        OrderIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        PrepaidLabel = New System.Windows.Forms.Label()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumReceivd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumPayNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumPrepaid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'ReceivdLabel
        '
        resources.ApplyResources(ReceivdLabel, "ReceivdLabel")
        ReceivdLabel.Name = "ReceivdLabel"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'OrderDateLabel
        '
        resources.ApplyResources(OrderDateLabel, "OrderDateLabel")
        OrderDateLabel.Name = "OrderDateLabel"
        '
        'OrderIDLabel
        '
        resources.ApplyResources(OrderIDLabel, "OrderIDLabel")
        OrderIDLabel.Name = "OrderIDLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'PrepaidLabel
        '
        resources.ApplyResources(PrepaidLabel, "PrepaidLabel")
        PrepaidLabel.Name = "PrepaidLabel"
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.OrderDateLabel1, "OrderDateLabel1")
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "SupplierID", True))
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumReceivd)
        Me.GroupBox1.Controls.Add(Me.NumSubTotal)
        Me.GroupBox1.Controls.Add(Me.NumPayNow)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(ReceivdLabel)
        Me.GroupBox1.Controls.Add(Label2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'NumReceivd
        '
        Me.NumReceivd.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseBindingSource, "Paid", True))
        Me.NumReceivd.DecimalPlaces = 2
        resources.ApplyResources(Me.NumReceivd, "NumReceivd")
        Me.NumReceivd.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumReceivd.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumReceivd.Minimum = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.NumReceivd.Name = "NumReceivd"
        Me.NumReceivd.ReadOnly = True
        '
        'NumSubTotal
        '
        Me.NumSubTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseBindingSource, "SubTotal", True))
        Me.NumSubTotal.DecimalPlaces = 2
        resources.ApplyResources(Me.NumSubTotal, "NumSubTotal")
        Me.NumSubTotal.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumSubTotal.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumSubTotal.Minimum = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.NumSubTotal.Name = "NumSubTotal"
        Me.NumSubTotal.ReadOnly = True
        '
        'NumPayNow
        '
        Me.NumPayNow.DecimalPlaces = 2
        resources.ApplyResources(Me.NumPayNow, "NumPayNow")
        Me.NumPayNow.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumPayNow.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumPayNow.Minimum = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.NumPayNow.Name = "NumPayNow"
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'TextBoxRemark
        '
        Me.TextBoxRemark.AcceptsReturn = True
        Me.TextBoxRemark.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Remark", True))
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.ForeColor = System.Drawing.Color.Black
        Me.TextBoxRemark.Name = "TextBoxRemark"
        Me.TextBoxRemark.ReadOnly = True
        '
        'SuppliersTableAdapter
        '
        Me.SuppliersTableAdapter.ClearBeforeFill = True
        '
        'SuppliersBindingSource
        '
        Me.SuppliersBindingSource.DataMember = "Suppliers"
        Me.SuppliersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'NumPrepaid
        '
        Me.NumPrepaid.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SuppliersBindingSource, "Prepaid", True))
        Me.NumPrepaid.DecimalPlaces = 2
        resources.ApplyResources(Me.NumPrepaid, "NumPrepaid")
        Me.NumPrepaid.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumPrepaid.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.NumPrepaid.Minimum = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.NumPrepaid.Name = "NumPrepaid"
        Me.NumPrepaid.ReadOnly = True
        '
        'FormPurchaseSupllierPay
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NumPrepaid)
        Me.Controls.Add(PrepaidLabel)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CompanyNameTextBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(OrderIDLabel)
        Me.Name = "FormPurchaseSupllierPay"
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumReceivd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumPayNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumPrepaid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents TextBoxRemark As System.Windows.Forms.TextBox
    Friend WithEvents SuppliersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents SuppliersBindingSource As BindingSource
    Friend WithEvents NumPayNow As NumericUpDown
    Friend WithEvents NumReceivd As NumericUpDown
    Friend WithEvents NumSubTotal As NumericUpDown
    Friend WithEvents NumPrepaid As NumericUpDown
End Class
End Namespace
