Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMiniWebAPP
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
        Me.Menu记录 = New System.Windows.Forms.Label()
        Me.textBox_Search = New System.Windows.Forms.TextBox()
        Me.ButtonMore = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonReload = New System.Windows.Forms.Button()
        Me.dgv单据 = New System.Windows.Forms.DataGridView()
        Me.dgv详单 = New System.Windows.Forms.DataGridView()
        Me.Button转发 = New System.Windows.Forms.Button()
        Me.ButtonWMS = New System.Windows.Forms.Button()
        Me.Button导出 = New System.Windows.Forms.Button()
        Me.UcSearchBar1 = New DORVOLIO.uc.nf.UcSearchBar()
        Me.UcSelectDate1 = New DORVOLIO.uc.nf.UcSelectDate()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button编辑 = New System.Windows.Forms.Button()
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv详单, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu记录
        '
        Me.Menu记录.AutoSize = True
        Me.Menu记录.Location = New System.Drawing.Point(10, 11)
        Me.Menu记录.Name = "Menu记录"
        Me.Menu记录.Size = New System.Drawing.Size(29, 12)
        Me.Menu记录.TabIndex = 16
        Me.Menu记录.Text = "页码"
        '
        'textBox_Search
        '
        Me.textBox_Search.Location = New System.Drawing.Point(531, 7)
        Me.textBox_Search.Name = "textBox_Search"
        Me.textBox_Search.Size = New System.Drawing.Size(187, 21)
        Me.textBox_Search.TabIndex = 15
        '
        'ButtonMore
        '
        Me.ButtonMore.Location = New System.Drawing.Point(220, 2)
        Me.ButtonMore.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.Size = New System.Drawing.Size(61, 30)
        Me.ButtonMore.TabIndex = 14
        Me.ButtonMore.Text = "更多 >>"
        Me.ButtonMore.UseVisualStyleBackColor = True
        '
        'ButtonNext
        '
        Me.ButtonNext.Location = New System.Drawing.Point(159, 2)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(61, 30)
        Me.ButtonNext.TabIndex = 13
        Me.ButtonNext.Text = "下一页"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'ButtonReload
        '
        Me.ButtonReload.Location = New System.Drawing.Point(98, 2)
        Me.ButtonReload.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReload.Name = "ButtonReload"
        Me.ButtonReload.Size = New System.Drawing.Size(61, 30)
        Me.ButtonReload.TabIndex = 12
        Me.ButtonReload.Text = "刷新"
        Me.ButtonReload.UseVisualStyleBackColor = True
        '
        'dgv单据
        '
        Me.dgv单据.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv单据.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv单据.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv单据.Location = New System.Drawing.Point(0, 63)
        Me.dgv单据.Name = "dgv单据"
        Me.dgv单据.RowHeadersWidth = 23
        Me.dgv单据.RowTemplate.Height = 23
        Me.dgv单据.Size = New System.Drawing.Size(652, 596)
        Me.dgv单据.TabIndex = 10
        '
        'dgv详单
        '
        Me.dgv详单.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv详单.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv详单.Dock = System.Windows.Forms.DockStyle.Right
        Me.dgv详单.Location = New System.Drawing.Point(652, 63)
        Me.dgv详单.Name = "dgv详单"
        Me.dgv详单.RowHeadersWidth = 23
        Me.dgv详单.RowTemplate.Height = 23
        Me.dgv详单.Size = New System.Drawing.Size(409, 596)
        Me.dgv详单.TabIndex = 17
        '
        'Button转发
        '
        Me.Button转发.Location = New System.Drawing.Point(281, 2)
        Me.Button转发.Margin = New System.Windows.Forms.Padding(2)
        Me.Button转发.Name = "Button转发"
        Me.Button转发.Size = New System.Drawing.Size(61, 30)
        Me.Button转发.TabIndex = 18
        Me.Button转发.Text = "转发"
        Me.Button转发.UseVisualStyleBackColor = True
        '
        'ButtonWMS
        '
        Me.ButtonWMS.Location = New System.Drawing.Point(342, 2)
        Me.ButtonWMS.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonWMS.Name = "ButtonWMS"
        Me.ButtonWMS.Size = New System.Drawing.Size(61, 30)
        Me.ButtonWMS.TabIndex = 19
        Me.ButtonWMS.Text = "WMS"
        Me.ButtonWMS.UseVisualStyleBackColor = True
        '
        'Button导出
        '
        Me.Button导出.Location = New System.Drawing.Point(403, 2)
        Me.Button导出.Margin = New System.Windows.Forms.Padding(2)
        Me.Button导出.Name = "Button导出"
        Me.Button导出.Size = New System.Drawing.Size(61, 30)
        Me.Button导出.TabIndex = 20
        Me.Button导出.Text = "导出"
        Me.Button导出.UseVisualStyleBackColor = True
        '
        'UcSearchBar1
        '
        Me.UcSearchBar1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSearchBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcSearchBar1.Location = New System.Drawing.Point(0, 33)
        Me.UcSearchBar1.Name = "UcSearchBar1"
        Me.UcSearchBar1.Size = New System.Drawing.Size(1061, 30)
        Me.UcSearchBar1.TabIndex = 26
        Me.UcSearchBar1.Visible = False
        '
        'UcSelectDate1
        '
        Me.UcSelectDate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSelectDate1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcSelectDate1.Location = New System.Drawing.Point(0, 0)
        Me.UcSelectDate1.Name = "UcSelectDate1"
        Me.UcSelectDate1.Size = New System.Drawing.Size(1061, 33)
        Me.UcSelectDate1.TabIndex = 25
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Menu记录)
        Me.Panel1.Controls.Add(Me.textBox_Search)
        Me.Panel1.Controls.Add(Me.Button编辑)
        Me.Panel1.Controls.Add(Me.Button导出)
        Me.Panel1.Controls.Add(Me.ButtonReload)
        Me.Panel1.Controls.Add(Me.ButtonWMS)
        Me.Panel1.Controls.Add(Me.ButtonNext)
        Me.Panel1.Controls.Add(Me.Button转发)
        Me.Panel1.Controls.Add(Me.ButtonMore)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 659)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1061, 36)
        Me.Panel1.TabIndex = 27
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(878, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox2.TabIndex = 23
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(971, 10)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox1.TabIndex = 22
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button编辑
        '
        Me.Button编辑.Location = New System.Drawing.Point(464, 2)
        Me.Button编辑.Margin = New System.Windows.Forms.Padding(2)
        Me.Button编辑.Name = "Button编辑"
        Me.Button编辑.Size = New System.Drawing.Size(61, 30)
        Me.Button编辑.TabIndex = 21
        Me.Button编辑.Text = "编辑"
        Me.Button编辑.UseVisualStyleBackColor = True
        '
        'FormMiniWebAPP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 695)
        Me.Controls.Add(Me.dgv单据)
        Me.Controls.Add(Me.dgv详单)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UcSearchBar1)
        Me.Controls.Add(Me.UcSelectDate1)
        Me.Name = "FormMiniWebAPP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "小程序单据"
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv详单, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Menu记录 As Label
    Friend WithEvents textBox_Search As TextBox
    Friend WithEvents ButtonMore As Button
    Friend WithEvents ButtonNext As Button
    Friend WithEvents ButtonReload As Button
    Friend WithEvents dgv单据 As DataGridView
    Friend WithEvents dgv详单 As DataGridView
    Friend WithEvents Button转发 As Button
    Friend WithEvents ButtonWMS As Button
    Friend WithEvents Button导出 As Button
    Friend WithEvents UcSearchBar1 As DORVOLIO.uc.nf.UcSearchBar
    Public WithEvents UcSelectDate1 As DORVOLIO.uc.nf.UcSelectDate
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button编辑 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
End Class
End Namespace
