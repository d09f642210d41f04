Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCategoriesEdit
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
        Me.textBox_Search = New System.Windows.Forms.TextBox()
        Me.ButtonReload = New System.Windows.Forms.Button()
        Me.dgv类别 = New tienda_Sql.新行DataGridView()
        Me.dgv父类 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        CType(Me.dgv类别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv父类, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'textBox_Search
        '
        Me.textBox_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textBox_Search.Location = New System.Drawing.Point(472, 8)
        Me.textBox_Search.Name = "textBox_Search"
        Me.textBox_Search.Size = New System.Drawing.Size(286, 21)
        Me.textBox_Search.TabIndex = 15
        '
        'ButtonReload
        '
        Me.ButtonReload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReload.Location = New System.Drawing.Point(768, 6)
        Me.ButtonReload.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReload.Name = "ButtonReload"
        Me.ButtonReload.Size = New System.Drawing.Size(97, 25)
        Me.ButtonReload.TabIndex = 12
        Me.ButtonReload.Text = "刷新"
        Me.ButtonReload.UseVisualStyleBackColor = True
        '
        'dgv类别
        '
        Me.dgv类别.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv类别.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv类别.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv类别.Location = New System.Drawing.Point(328, 37)
        Me.dgv类别.Name = "dgv类别"
        Me.dgv类别.RowHeadersWidth = 23
        Me.dgv类别.RowTemplate.Height = 23
        Me.dgv类别.Size = New System.Drawing.Size(646, 646)
        Me.dgv类别.TabIndex = 10
        '
        'dgv父类
        '
        Me.dgv父类.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgv父类.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv父类.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv父类.Location = New System.Drawing.Point(12, 37)
        Me.dgv父类.Name = "dgv父类"
        Me.dgv父类.RowHeadersWidth = 23
        Me.dgv父类.RowTemplate.Height = 23
        Me.dgv父类.Size = New System.Drawing.Size(305, 646)
        Me.dgv父类.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(430, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "搜索"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDelete.Location = New System.Drawing.Point(875, 6)
        Me.ButtonDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(97, 25)
        Me.ButtonDelete.TabIndex = 19
        Me.ButtonDelete.Text = "删除"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'FormCategoriesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 695)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgv父类)
        Me.Controls.Add(Me.textBox_Search)
        Me.Controls.Add(Me.ButtonReload)
        Me.Controls.Add(Me.dgv类别)
        Me.Name = "FormCategoriesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "类别编辑"
        CType(Me.dgv类别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv父类, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents textBox_Search As TextBox
    Friend WithEvents ButtonReload As Button
    Friend WithEvents dgv类别 As DataGridView
    Friend WithEvents dgv父类 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonDelete As Button
End Class
End Namespace
