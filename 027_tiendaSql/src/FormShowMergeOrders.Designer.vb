Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormShowMergeOrders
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn合并为一张 = New System.Windows.Forms.Button()
        Me.btnWMS = New System.Windows.Forms.Button()
        Me.btn全选 = New System.Windows.Forms.Button()
        Me.btn反选 = New System.Windows.Forms.Button()
        Me.btn取消 = New System.Windows.Forms.Button()
        Me.dgv单据 = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn合并为一张)
        Me.Panel1.Controls.Add(Me.btnWMS)
        Me.Panel1.Controls.Add(Me.btn全选)
        Me.Panel1.Controls.Add(Me.btn反选)
        Me.Panel1.Controls.Add(Me.btn取消)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 36)
        Me.Panel1.TabIndex = 28
        '
        'btn合并为一张
        '
        Me.btn合并为一张.Location = New System.Drawing.Point(2, 3)
        Me.btn合并为一张.Margin = New System.Windows.Forms.Padding(2)
        Me.btn合并为一张.Name = "btn合并为一张"
        Me.btn合并为一张.Size = New System.Drawing.Size(88, 30)
        Me.btn合并为一张.TabIndex = 12
        Me.btn合并为一张.Text = "合并为一张"
        Me.btn合并为一张.UseVisualStyleBackColor = True
        '
        'btnWMS
        '
        Me.btnWMS.Location = New System.Drawing.Point(273, 4)
        Me.btnWMS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnWMS.Name = "btnWMS"
        Me.btnWMS.Size = New System.Drawing.Size(61, 30)
        Me.btnWMS.TabIndex = 19
        Me.btnWMS.Text = "WMS"
        Me.btnWMS.UseVisualStyleBackColor = True
        '
        'btn全选
        '
        Me.btn全选.Location = New System.Drawing.Point(90, 4)
        Me.btn全选.Margin = New System.Windows.Forms.Padding(2)
        Me.btn全选.Name = "btn全选"
        Me.btn全选.Size = New System.Drawing.Size(61, 30)
        Me.btn全选.TabIndex = 13
        Me.btn全选.Text = "全选"
        Me.btn全选.UseVisualStyleBackColor = True
        '
        'btn反选
        '
        Me.btn反选.Location = New System.Drawing.Point(212, 4)
        Me.btn反选.Margin = New System.Windows.Forms.Padding(2)
        Me.btn反选.Name = "btn反选"
        Me.btn反选.Size = New System.Drawing.Size(61, 30)
        Me.btn反选.TabIndex = 18
        Me.btn反选.Text = "反选"
        Me.btn反选.UseVisualStyleBackColor = True
        '
        'btn取消
        '
        Me.btn取消.Location = New System.Drawing.Point(151, 4)
        Me.btn取消.Margin = New System.Windows.Forms.Padding(2)
        Me.btn取消.Name = "btn取消"
        Me.btn取消.Size = New System.Drawing.Size(61, 30)
        Me.btn取消.TabIndex = 14
        Me.btn取消.Text = "取消"
        Me.btn取消.UseVisualStyleBackColor = True
        '
        'dgv单据
        '
        Me.dgv单据.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv单据.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv单据.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv单据.Location = New System.Drawing.Point(0, 36)
        Me.dgv单据.Name = "dgv单据"
        Me.dgv单据.RowHeadersWidth = 23
        Me.dgv单据.RowTemplate.Height = 23
        Me.dgv单据.Size = New System.Drawing.Size(800, 414)
        Me.dgv单据.TabIndex = 29
        '
        'FormShowMergeOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgv单据)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FormShowMergeOrders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "合并对话框"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btn合并为一张 As Button
    Friend WithEvents btnWMS As Button
    Friend WithEvents btn全选 As Button
    Friend WithEvents btn反选 As Button
    Friend WithEvents btn取消 As Button
    Friend WithEvents dgv单据 As DataGridView
End Class
End Namespace
