Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSettlements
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.UcOrmDgv2 = New tienda_Sql.UcOrmDgv()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UcOrmDgv3 = New tienda_Sql.UcOrmDgv()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.UcOrmDgv4 = New tienda_Sql.UcOrmDgv()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UcOrmDgvSalesRecord1 = New tienda_Sql.UcOrmDgvSalesRecord()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(996, 550)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.UcOrmDgvSalesRecord1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(988, 524)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.UcOrmDgv2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(988, 524)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'UcOrmDgv2
        '
        Me.UcOrmDgv2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOrmDgv2.Location = New System.Drawing.Point(3, 3)
        Me.UcOrmDgv2.Name = "UcOrmDgv2"
        Me.UcOrmDgv2.Size = New System.Drawing.Size(982, 518)
        Me.UcOrmDgv2.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.UcOrmDgv3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(988, 524)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'UcOrmDgv3
        '
        Me.UcOrmDgv3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOrmDgv3.Location = New System.Drawing.Point(3, 3)
        Me.UcOrmDgv3.Name = "UcOrmDgv3"
        Me.UcOrmDgv3.Size = New System.Drawing.Size(982, 518)
        Me.UcOrmDgv3.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.UcOrmDgv4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(988, 524)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'UcOrmDgv4
        '
        Me.UcOrmDgv4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOrmDgv4.Location = New System.Drawing.Point(3, 3)
        Me.UcOrmDgv4.Name = "UcOrmDgv4"
        Me.UcOrmDgv4.Size = New System.Drawing.Size(982, 518)
        Me.UcOrmDgv4.TabIndex = 0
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
        'UcOrmDgvSalesRecord1
        '
        Me.UcOrmDgvSalesRecord1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOrmDgvSalesRecord1.Location = New System.Drawing.Point(3, 3)
        Me.UcOrmDgvSalesRecord1.Name = "UcOrmDgvSalesRecord1"
        Me.UcOrmDgvSalesRecord1.Size = New System.Drawing.Size(982, 518)
        Me.UcOrmDgvSalesRecord1.TabIndex = 0
        '
        'FormSettlements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 572)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FormSettlements"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "业务员佣金结算"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelMessage As ToolStripStatusLabel
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents UcOrmDgv2 As UcOrmDgv
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents UcOrmDgv3 As UcOrmDgv
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents UcOrmDgv4 As UcOrmDgv
    Friend WithEvents UcOrmDgvSalesRecord1 As UcOrmDgvSalesRecord
End Class
End Namespace
