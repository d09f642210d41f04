Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormWidgetAdvReport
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ComboBoxMain = New System.Windows.Forms.ComboBox()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ComboBoxSQL = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'ComboBoxMain
        '
        Me.ComboBoxMain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxMain.FormattingEnabled = True
        Me.ComboBoxMain.Items.AddRange(New Object() {"无", "供应商", "顶级分类", "二级分类", "三级分类(末级)", "客户", "客户类别", "推销员", "地区"})
        Me.ComboBoxMain.Location = New System.Drawing.Point(12, 12)
        Me.ComboBoxMain.Name = "ComboBoxMain"
        Me.ComboBoxMain.Size = New System.Drawing.Size(121, 258)
        Me.ComboBoxMain.TabIndex = 0
        '
        'ButtonFind
        '
        Me.ButtonFind.Location = New System.Drawing.Point(429, 12)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFind.TabIndex = 1
        Me.ButtonFind.Text = "查询"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ComboBoxSQL
        '
        Me.ComboBoxSQL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxSQL.FormattingEnabled = True
        Me.ComboBoxSQL.Location = New System.Drawing.Point(156, 12)
        Me.ComboBoxSQL.Name = "ComboBoxSQL"
        Me.ComboBoxSQL.Size = New System.Drawing.Size(267, 258)
        Me.ComboBoxSQL.TabIndex = 2
        '
        'FormWidgetAdvReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 286)
        Me.Controls.Add(Me.ComboBoxSQL)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.ComboBoxMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormWidgetAdvReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "附加条件"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBoxMain As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSQL As System.Windows.Forms.ComboBox
End Class
End Namespace
