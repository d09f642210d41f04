Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcOrmDgvSalesRecord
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
        Me.dgv单据 = New System.Windows.Forms.DataGridView()
        Me.UcSelectDate1 = New DORVOLIO.uc.nf.UcSelectDate()
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv单据
        '
        Me.dgv单据.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv单据.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv单据.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv单据.Location = New System.Drawing.Point(0, 33)
        Me.dgv单据.Name = "dgv单据"
        Me.dgv单据.RowHeadersWidth = 23
        Me.dgv单据.RowTemplate.Height = 23
        Me.dgv单据.Size = New System.Drawing.Size(771, 460)
        Me.dgv单据.TabIndex = 21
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
        'UcOrmDgvSalesRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgv单据)
        Me.Controls.Add(Me.UcSelectDate1)
        Me.Name = "UcOrmDgvSalesRecord"
        Me.Size = New System.Drawing.Size(771, 493)
        CType(Me.dgv单据, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv单据 As DataGridView
    Friend WithEvents UcSelectDate1 As DORVOLIO.uc.nf.UcSelectDate

End Class
End Namespace
