Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcSerch
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.btnClean = New System.Windows.Forms.Button()
        Me.ProductName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnClean
        '
        Me.btnClean.BackColor = System.Drawing.Color.DarkGray
        Me.btnClean.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClean.ForeColor = System.Drawing.Color.White
        Me.btnClean.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClean.Location = New System.Drawing.Point(247, 6)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(55, 32)
        Me.btnClean.TabIndex = 0
        Me.btnClean.Text = "清空"
        Me.btnClean.UseVisualStyleBackColor = False
        '
        'ProductName
        '
        Me.ProductName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductName.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ProductName.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ProductName.Location = New System.Drawing.Point(18, 7)
        Me.ProductName.Name = "ProductName"
        Me.ProductName.Size = New System.Drawing.Size(209, 29)
        Me.ProductName.TabIndex = 1
        Me.ProductName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UcSerch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnClean)
        Me.Controls.Add(Me.ProductName)
        Me.Name = "UcSerch"
        Me.Size = New System.Drawing.Size(321, 43)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClean As Button
    Private WithEvents ProductName As TextBox
End Class
End Namespace
