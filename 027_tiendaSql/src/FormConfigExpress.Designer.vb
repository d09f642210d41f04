Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigExpress
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox8.Checked = My.MySettings.Default.A4_format2011
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4_format2011", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(55, 40)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(456, 28)
        Me.CheckBox8.TabIndex = 191
        Me.CheckBox8.Text = "使用新报表路径" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    新报表修复老的bug,但是老版本的自定义报表需要联系本公司" & _
            "客服手动升级。"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox13.Checked = My.MySettings.Default.FacturaIvaDetails
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FacturaIvaDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox13.Location = New System.Drawing.Point(55, 85)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(456, 28)
        Me.CheckBox13.TabIndex = 192
        Me.CheckBox13.Text = "发票IVA分开统计:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "分开打印每类别IVA合计，比如18%,8%,4%各多少。(启用后'附加税包含'无效)"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.Checked = My.MySettings.Default.BarCode2012
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BarCode2012", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(55, 144)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(510, 28)
        Me.CheckBox4.TabIndex = 193
        Me.CheckBox4.Text = "使用新版条码界面" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    新版条码功能生成速度提高6倍，但是老版本自定义条码需要" & _
            "联系本公司客服手动升级。"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'FormConfigExpress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 237)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox8)
        Me.Name = "FormConfigExpress"
        Me.Text = "快速设置中心"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
End Class
End Namespace
