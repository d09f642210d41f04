Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductImg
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
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PicturePictureBox
        '
        Me.PicturePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PicturePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PicturePictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicturePictureBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicturePictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.Size = New System.Drawing.Size(598, 454)
        Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicturePictureBox.TabIndex = 76
        Me.PicturePictureBox.TabStop = False
        Me.PicturePictureBox.Visible = True
        '
        'FormProductImg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 454)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Name = "FormProductImg"
        Me.Text = "Dobujo de articulo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents Products1TableAdapter As jalvitiaDataSetTableAdapters.Products1TableAdapter
    Friend WithEvents Products1BindingSource As BindingSource
    Friend WithEvents PicturePictureBox As PictureBox
End Class
End Namespace
