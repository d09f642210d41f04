Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormVDSP
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelMSG = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelMSG
        '
        Me.LabelMSG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMSG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!)
        Me.LabelMSG.ForeColor = System.Drawing.Color.Black
        Me.LabelMSG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMSG.Location = New System.Drawing.Point(0, 0)
        Me.LabelMSG.Name = "LabelMSG"
        Me.LabelMSG.Size = New System.Drawing.Size(456, 227)
        Me.LabelMSG.TabIndex = 187
        Me.LabelMSG.Tag = "noTrans"
        Me.LabelMSG.Text = "LabelMSG"
        Me.LabelMSG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormVDSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 227)
        Me.Controls.Add(Me.LabelMSG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormVDSP"
        Me.Opacity = 0.98R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "虚拟客显"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelMSG As Label
End Class
End Namespace
