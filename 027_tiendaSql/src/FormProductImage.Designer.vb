Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductImage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductImage))
        Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.RemarkRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelSupplierID = New System.Windows.Forms.Label()
        Me.LabelBarCode = New System.Windows.Forms.Label()
        Me.btn定位 = New System.Windows.Forms.Button()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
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
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ProductsBindingSource, "Image", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'RemarkRichTextBox
        '
        resources.ApplyResources(Me.RemarkRichTextBox, "RemarkRichTextBox")
        Me.RemarkRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
        Me.RemarkRichTextBox.Name = "RemarkRichTextBox"
        Me.RemarkRichTextBox.ReadOnly = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'LabelSupplierID
        '
        resources.ApplyResources(Me.LabelSupplierID, "LabelSupplierID")
        Me.LabelSupplierID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SupplierID", True))
        Me.LabelSupplierID.Name = "LabelSupplierID"
        '
        'LabelBarCode
        '
        resources.ApplyResources(Me.LabelBarCode, "LabelBarCode")
        Me.LabelBarCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        Me.LabelBarCode.Name = "LabelBarCode"
        '
        'btn定位
        '
        resources.ApplyResources(Me.btn定位, "btn定位")
        Me.btn定位.Name = "btn定位"
        Me.btn定位.UseVisualStyleBackColor = True
        '
        'FormProductImage
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btn定位)
        Me.Controls.Add(Me.RemarkRichTextBox)
        Me.Controls.Add(Me.LabelSupplierID)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.LabelBarCode)
        Me.Name = "FormProductImage"
        Me.TopMost = True
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProductsTableAdapter As jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents ProductsBindingSource As BindingSource
    Friend WithEvents PicturePictureBox As PictureBox
    Friend WithEvents RemarkRichTextBox As RichTextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelSupplierID As Label
    Friend WithEvents LabelBarCode As Label
    Friend WithEvents btn定位 As Button
End Class
End Namespace
