Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTaxTotal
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button税率统计刷新 = New System.Windows.Forms.Button()
        Me.DataGridView税率统计 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView税率统计, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button税率统计刷新
        '
        Me.Button税率统计刷新.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button税率统计刷新.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button税率统计刷新.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button税率统计刷新.Location = New System.Drawing.Point(12, 162)
        Me.Button税率统计刷新.Name = "Button税率统计刷新"
        Me.Button税率统计刷新.Size = New System.Drawing.Size(75, 23)
        Me.Button税率统计刷新.TabIndex = 1
        Me.Button税率统计刷新.Text = "刷新"
        Me.Button税率统计刷新.UseVisualStyleBackColor = True
        '
        'DataGridView税率统计
        '
        Me.DataGridView税率统计.AllowUserToAddRows = False
        Me.DataGridView税率统计.AllowUserToDeleteRows = False
        Me.DataGridView税率统计.AllowUserToOrderColumns = True
        Me.DataGridView税率统计.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView税率统计.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView税率统计.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView税率统计.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView税率统计.Location = New System.Drawing.Point(12, 13)
        Me.DataGridView税率统计.Name = "DataGridView税率统计"
        Me.DataGridView税率统计.ReadOnly = True
        Me.DataGridView税率统计.RowTemplate.Height = 23
        Me.DataGridView税率统计.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView税率统计.Size = New System.Drawing.Size(732, 159)
        Me.DataGridView税率统计.TabIndex = 0
        '
        'FormTaxTotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 184)
        Me.Controls.Add(Me.Button税率统计刷新)
        Me.Controls.Add(Me.DataGridView税率统计)
        Me.Name = "FormTaxTotal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "税率统计"
        CType(Me.DataGridView税率统计, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button税率统计刷新 As Button
    Friend WithEvents DataGridView税率统计 As DataGridView
End Class
End Namespace
