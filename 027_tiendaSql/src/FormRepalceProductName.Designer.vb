Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRepalceProductName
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRepalceProductName))
        Me.TextBoxOrg = New System.Windows.Forms.TextBox()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.ButtonChange = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.RadioButtonProductName = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBarcode = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUsercode = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButtonPrice = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox已选择商品 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox名称添加 = New System.Windows.Forms.TextBox()
        Me.RadioButton商品名前缀 = New System.Windows.Forms.RadioButton()
        Me.RadioButton商品名后缀 = New System.Windows.Forms.RadioButton()
        Me.Button添加 = New System.Windows.Forms.Button()
        Me.RadioButton添加商品名后缀 = New System.Windows.Forms.RadioButton()
        Me.RadioButton添加商品名前缀 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxOrg
        '
        resources.ApplyResources(Me.TextBoxOrg, "TextBoxOrg")
        Me.TextBoxOrg.Name = "TextBoxOrg"
        '
        'TextBoxNew
        '
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'ButtonChange
        '
        resources.ApplyResources(Me.ButtonChange, "ButtonChange")
        Me.ButtonChange.Name = "ButtonChange"
        Me.ButtonChange.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'RadioButtonProductName
        '
        resources.ApplyResources(Me.RadioButtonProductName, "RadioButtonProductName")
        Me.RadioButtonProductName.Checked = True
        Me.RadioButtonProductName.Name = "RadioButtonProductName"
        Me.RadioButtonProductName.TabStop = True
        Me.RadioButtonProductName.UseVisualStyleBackColor = True
        '
        'RadioButtonBarcode
        '
        resources.ApplyResources(Me.RadioButtonBarcode, "RadioButtonBarcode")
        Me.RadioButtonBarcode.Name = "RadioButtonBarcode"
        Me.RadioButtonBarcode.UseVisualStyleBackColor = True
        '
        'RadioButtonUsercode
        '
        resources.ApplyResources(Me.RadioButtonUsercode, "RadioButtonUsercode")
        Me.RadioButtonUsercode.Name = "RadioButtonUsercode"
        Me.RadioButtonUsercode.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'RadioButtonPrice
        '
        resources.ApplyResources(Me.RadioButtonPrice, "RadioButtonPrice")
        Me.RadioButtonPrice.Name = "RadioButtonPrice"
        Me.RadioButtonPrice.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'CheckBox已选择商品
        '
        resources.ApplyResources(Me.CheckBox已选择商品, "CheckBox已选择商品")
        Me.CheckBox已选择商品.Checked = True
        Me.CheckBox已选择商品.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox已选择商品.Name = "CheckBox已选择商品"
        Me.CheckBox已选择商品.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TextBox名称添加
        '
        resources.ApplyResources(Me.TextBox名称添加, "TextBox名称添加")
        Me.TextBox名称添加.Name = "TextBox名称添加"
        '
        'RadioButton商品名前缀
        '
        resources.ApplyResources(Me.RadioButton商品名前缀, "RadioButton商品名前缀")
        Me.RadioButton商品名前缀.Name = "RadioButton商品名前缀"
        Me.RadioButton商品名前缀.UseVisualStyleBackColor = True
        '
        'RadioButton商品名后缀
        '
        resources.ApplyResources(Me.RadioButton商品名后缀, "RadioButton商品名后缀")
        Me.RadioButton商品名后缀.Name = "RadioButton商品名后缀"
        Me.RadioButton商品名后缀.UseVisualStyleBackColor = True
        '
        'Button添加
        '
        resources.ApplyResources(Me.Button添加, "Button添加")
        Me.Button添加.Name = "Button添加"
        Me.Button添加.UseVisualStyleBackColor = True
        '
        'RadioButton添加商品名后缀
        '
        resources.ApplyResources(Me.RadioButton添加商品名后缀, "RadioButton添加商品名后缀")
        Me.RadioButton添加商品名后缀.Name = "RadioButton添加商品名后缀"
        Me.RadioButton添加商品名后缀.UseVisualStyleBackColor = True
        '
        'RadioButton添加商品名前缀
        '
        resources.ApplyResources(Me.RadioButton添加商品名前缀, "RadioButton添加商品名前缀")
        Me.RadioButton添加商品名前缀.Checked = True
        Me.RadioButton添加商品名前缀.Name = "RadioButton添加商品名前缀"
        Me.RadioButton添加商品名前缀.TabStop = True
        Me.RadioButton添加商品名前缀.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox名称添加)
        Me.Panel1.Controls.Add(Me.RadioButton添加商品名后缀)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.RadioButton添加商品名前缀)
        Me.Panel1.Controls.Add(Me.Button添加)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'FormRepalceProductName
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBox已选择商品)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RadioButton商品名后缀)
        Me.Controls.Add(Me.RadioButton商品名前缀)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RadioButtonPrice)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RadioButtonUsercode)
        Me.Controls.Add(Me.RadioButtonBarcode)
        Me.Controls.Add(Me.RadioButtonProductName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonChange)
        Me.Controls.Add(Me.TextBoxNew)
        Me.Controls.Add(Me.TextBoxOrg)
        Me.Name = "FormRepalceProductName"
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents TextBoxOrg As TextBox
    Friend WithEvents TextBoxNew As TextBox
    Friend WithEvents ButtonChange As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RadioButtonProductName As RadioButton
    Friend WithEvents RadioButtonBarcode As RadioButton
    Friend WithEvents RadioButtonUsercode As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents RadioButtonPrice As RadioButton
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CheckBox已选择商品 As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox名称添加 As TextBox
    Friend WithEvents RadioButton商品名前缀 As RadioButton
    Friend WithEvents RadioButton商品名后缀 As RadioButton
    Friend WithEvents Button添加 As Button
    Friend WithEvents RadioButton添加商品名后缀 As RadioButton
    Friend WithEvents RadioButton添加商品名前缀 As RadioButton
    Friend WithEvents Panel1 As Panel
End Class
End Namespace
