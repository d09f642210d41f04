Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormSpecList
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
        Me.Menu记录 = New System.Windows.Forms.Label()
        Me.textBox_Search = New System.Windows.Forms.TextBox()
        Me.ButtonMore = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonReload = New System.Windows.Forms.Button()
        Me.CheckBoxFilterStock = New System.Windows.Forms.CheckBox()
        Me.dgv商品 = New System.Windows.Forms.DataGridView()
        Me.dgv详单 = New System.Windows.Forms.DataGridView()
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv详单, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu记录
        '
        Me.Menu记录.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Menu记录.AutoSize = True
        Me.Menu记录.Location = New System.Drawing.Point(23, 623)
        Me.Menu记录.Name = "Menu记录"
        Me.Menu记录.Size = New System.Drawing.Size(29, 12)
        Me.Menu记录.TabIndex = 16
        Me.Menu记录.Text = "页码"
        '
        'textBox_Search
        '
        Me.textBox_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textBox_Search.Location = New System.Drawing.Point(134, 661)
        Me.textBox_Search.Name = "textBox_Search"
        Me.textBox_Search.Size = New System.Drawing.Size(96, 21)
        Me.textBox_Search.TabIndex = 15
        '
        'ButtonMore
        '
        Me.ButtonMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMore.Location = New System.Drawing.Point(510, 655)
        Me.ButtonMore.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.Size = New System.Drawing.Size(91, 30)
        Me.ButtonMore.TabIndex = 14
        Me.ButtonMore.Text = "Load More >>"
        Me.ButtonMore.UseVisualStyleBackColor = True
        '
        'ButtonNext
        '
        Me.ButtonNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNext.Location = New System.Drawing.Point(431, 655)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(67, 30)
        Me.ButtonNext.TabIndex = 13
        Me.ButtonNext.Text = ">>"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'ButtonReload
        '
        Me.ButtonReload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReload.Location = New System.Drawing.Point(352, 655)
        Me.ButtonReload.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReload.Name = "ButtonReload"
        Me.ButtonReload.Size = New System.Drawing.Size(67, 30)
        Me.ButtonReload.TabIndex = 12
        Me.ButtonReload.Text = "Reload"
        Me.ButtonReload.UseVisualStyleBackColor = True
        '
        'CheckBoxFilterStock
        '
        Me.CheckBoxFilterStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFilterStock.AutoSize = True
        Me.CheckBoxFilterStock.Location = New System.Drawing.Point(25, 668)
        Me.CheckBoxFilterStock.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxFilterStock.Name = "CheckBoxFilterStock"
        Me.CheckBoxFilterStock.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxFilterStock.TabIndex = 11
        Me.CheckBoxFilterStock.Text = "库存过滤"
        Me.CheckBoxFilterStock.UseVisualStyleBackColor = True
        '
        'dgv商品
        '
        Me.dgv商品.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgv商品.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv商品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv商品.Location = New System.Drawing.Point(25, 12)
        Me.dgv商品.Name = "dgv商品"
        Me.dgv商品.RowHeadersWidth = 23
        Me.dgv商品.RowTemplate.Height = 23
        Me.dgv商品.Size = New System.Drawing.Size(576, 608)
        Me.dgv商品.TabIndex = 10
        '
        'dgv详单
        '
        Me.dgv详单.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv详单.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv详单.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv详单.Location = New System.Drawing.Point(607, 12)
        Me.dgv详单.Name = "dgv详单"
        Me.dgv详单.RowHeadersWidth = 23
        Me.dgv详单.RowTemplate.Height = 23
        Me.dgv详单.Size = New System.Drawing.Size(375, 608)
        Me.dgv详单.TabIndex = 17
        '
        'FormSpecList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 695)
        Me.Controls.Add(Me.dgv详单)
        Me.Controls.Add(Me.Menu记录)
        Me.Controls.Add(Me.textBox_Search)
        Me.Controls.Add(Me.ButtonMore)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonReload)
        Me.Controls.Add(Me.CheckBoxFilterStock)
        Me.Controls.Add(Me.dgv商品)
        Me.Name = "FormSpecList"
        Me.Text = "Form小程序网站APP"
        CType(Me.dgv商品, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv详单, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Menu记录 As Label
    Friend WithEvents textBox_Search As TextBox
    Friend WithEvents ButtonMore As Button
    Friend WithEvents ButtonNext As Button
    Friend WithEvents ButtonReload As Button
    Friend WithEvents CheckBoxFilterStock As CheckBox
    Friend WithEvents dgv商品 As DataGridView
    Friend WithEvents dgv详单 As DataGridView
End Class
End Namespace
