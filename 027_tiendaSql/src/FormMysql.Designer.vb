Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMysql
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
            Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
            Me.Button1 = New System.Windows.Forms.Button()
            CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'Order_DetailsDataGridView
            '
            Me.Order_DetailsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
            Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(12, 31)
            Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
            Me.Order_DetailsDataGridView.RowTemplate.Height = 23
            Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(609, 365)
            Me.Order_DetailsDataGridView.TabIndex = 0
            '
            'Button1
            '
            Me.Button1.Location = New System.Drawing.Point(369, 454)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(75, 23)
            Me.Button1.TabIndex = 1
            Me.Button1.Text = "Button1"
            Me.Button1.UseVisualStyleBackColor = True
            '
            'FormMysql
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(633, 486)
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.Order_DetailsDataGridView)
            Me.Name = "FormMysql"
            Me.Text = "FormMysql"
            CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents Order_DetailsDataGridView As DataGridView
    Friend WithEvents Button1 As Button
End Class
End Namespace
