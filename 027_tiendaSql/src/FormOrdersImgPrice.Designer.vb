Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersImgPrice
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrdersImgPrice))
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
    Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.LabelPRemark = New System.Windows.Forms.Label()
    Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PictureBox2
    '
    Me.PictureBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
    Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.PictureBox2.Location = New System.Drawing.Point(18, 12)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(374, 300)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PictureBox2.TabIndex = 199
    Me.PictureBox2.TabStop = False
    '
    'PicturePictureBox
    '
    Me.PicturePictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PicturePictureBox.BackColor = System.Drawing.Color.Transparent
    Me.PicturePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
    Me.PicturePictureBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.PicturePictureBox.Location = New System.Drawing.Point(18, 12)
    Me.PicturePictureBox.Name = "PicturePictureBox"
    Me.PicturePictureBox.Size = New System.Drawing.Size(374, 300)
    Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PicturePictureBox.TabIndex = 196
    Me.PicturePictureBox.TabStop = False
    '
    'Products1BindingSource
    '
    Me.Products1BindingSource.DataMember = "Products1"
    Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
    '
    'JalvitiaDataSet
    '
    Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
    Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Label1
    '
    Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label1.AutoEllipsis = True
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
    Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Label1.Location = New System.Drawing.Point(21, 336)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(30, 31)
    Me.Label1.TabIndex = 198
    Me.Label1.Text = ".."
    '
    'LabelPRemark
    '
    Me.LabelPRemark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelPRemark.AutoSize = True
    Me.LabelPRemark.BackColor = System.Drawing.Color.Transparent
    Me.LabelPRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Products1BindingSource, "Remark", True))
    Me.LabelPRemark.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelPRemark.Location = New System.Drawing.Point(21, 389)
    Me.LabelPRemark.Name = "LabelPRemark"
    Me.LabelPRemark.Size = New System.Drawing.Size(17, 12)
    Me.LabelPRemark.TabIndex = 197
    Me.LabelPRemark.Text = ".."
    '
    'Products1TableAdapter
    '
    Me.Products1TableAdapter.ClearBeforeFill = True
    '
    'FormOrdersImgPrice
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(410, 487)
    Me.Controls.Add(Me.PicturePictureBox)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.LabelPRemark)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "FormOrdersImgPrice"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Image"
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
  Friend WithEvents Products1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter
  Friend WithEvents Products1BindingSource As BindingSource
  Friend WithEvents PictureBox2 As PictureBox
  Friend WithEvents PicturePictureBox As PictureBox
  Friend WithEvents Label1 As Label
  Friend WithEvents LabelPRemark As Label
End Class
End Namespace
