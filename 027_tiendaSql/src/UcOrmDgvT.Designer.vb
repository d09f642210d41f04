Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcOrmDgvT
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.dgv单据 = New DORVOLIO.RoundDataGridView()
        Me.dgvBottom = New DORVOLIO.RoundDataGridView()
        Me.UcSelectDate1 = New DORVOLIO.uc.nf.UcSelectDate()
        Me.UcSearchBar1 = New DORVOLIO.uc.nf.UcSearchBar()
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.dgv单据.Size = New System.Drawing.Size(771, 384)
        Me.dgv单据.TabIndex = 21
        '
        'dgvBottom
        '
        Me.dgvBottom.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvBottom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvBottom.Location = New System.Drawing.Point(0, 447)
        Me.dgvBottom.Name = "dgvBottom"
        Me.dgvBottom.RowHeadersWidth = 23
        Me.dgvBottom.RowTemplate.Height = 23
        Me.dgvBottom.Size = New System.Drawing.Size(771, 46)
        Me.dgvBottom.TabIndex = 23
        Me.dgvBottom.Visible = False
        '
        'UcSelectDate1
        '
        Me.UcSelectDate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSelectDate1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcSelectDate1.Location = New System.Drawing.Point(0, 0)
        Me.UcSelectDate1.Name = "UcSelectDate1"
        Me.UcSelectDate1.Size = New System.Drawing.Size(771, 33)
        Me.UcSelectDate1.TabIndex = 22
        '
        'UcSearchBar1
        '
        Me.UcSearchBar1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcSearchBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcSearchBar1.Location = New System.Drawing.Point(0, 33)
        Me.UcSearchBar1.Name = "UcSearchBar1"
        Me.UcSearchBar1.Size = New System.Drawing.Size(771, 30)
        Me.UcSearchBar1.TabIndex = 24
        Me.UcSearchBar1.Visible = False
        '
        'UcOrmDgvT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgv单据)
        Me.Controls.Add(Me.UcSearchBar1)
        Me.Controls.Add(Me.dgvBottom)
        Me.Controls.Add(Me.UcSelectDate1)
        Me.Name = "UcOrmDgvT"
        Me.Size = New System.Drawing.Size(771, 493)
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents dgv单据 As DORVOLIO.RoundDataGridView
    Public WithEvents UcSelectDate1 As DORVOLIO.uc.nf.UcSelectDate
    Public WithEvents dgvBottom As DORVOLIO.RoundDataGridView
    Friend WithEvents UcSearchBar1 As DORVOLIO.uc.nf.UcSearchBar
End Class
End Namespace
