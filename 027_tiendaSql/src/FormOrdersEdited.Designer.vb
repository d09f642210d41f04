Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersEdited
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
        Me.dgv单据多次编辑 = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UcSelectDate1 = New DORVOLIO.uc.nf.UcSelectDate()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ComboBox多点数据 = New System.Windows.Forms.ComboBox()
        CType(Me.dgv单据多次编辑, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv单据多次编辑
        '
        Me.dgv单据多次编辑.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv单据多次编辑.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv单据多次编辑.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv单据多次编辑.Location = New System.Drawing.Point(3, 36)
        Me.dgv单据多次编辑.Name = "dgv单据多次编辑"
        Me.dgv单据多次编辑.RowHeadersWidth = 23
        Me.dgv单据多次编辑.RowTemplate.Height = 23
        Me.dgv单据多次编辑.Size = New System.Drawing.Size(982, 485)
        Me.dgv单据多次编辑.TabIndex = 19
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(996, 550)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox多点数据)
        Me.TabPage1.Controls.Add(Me.dgv单据多次编辑)
        Me.TabPage1.Controls.Add(Me.UcSelectDate1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(988, 524)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "单据多次编辑(红=>减, 绿=>加)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'UcSelectDate1
        '
        Me.UcSelectDate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSelectDate1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcSelectDate1.Location = New System.Drawing.Point(3, 3)
        Me.UcSelectDate1.Name = "UcSelectDate1"
        Me.UcSelectDate1.Size = New System.Drawing.Size(982, 33)
        Me.UcSelectDate1.TabIndex = 20
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 550)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(996, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LabelMessage
        '
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(0, 17)
        '
        'ComboBox多点数据
        '
        Me.ComboBox多点数据.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox多点数据.FormattingEnabled = True
        Me.ComboBox多点数据.Location = New System.Drawing.Point(595, 10)
        Me.ComboBox多点数据.Name = "ComboBox多点数据"
        Me.ComboBox多点数据.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox多点数据.TabIndex = 22
        Me.ComboBox多点数据.Visible = False
        '
        'FormOrdersEdited
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 572)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FormOrdersEdited"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "单据多次编辑查询"
        CType(Me.dgv单据多次编辑, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv单据多次编辑 As DataGridView
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents UcSelectDate1 As DORVOLIO.uc.nf.UcSelectDate
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelMessage As ToolStripStatusLabel
    Friend WithEvents ComboBox多点数据 As ComboBox
End Class
End Namespace
