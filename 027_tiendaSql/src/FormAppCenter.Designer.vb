Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAppCenter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridViewFinshOrder = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.分发ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分发中的单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.部分确认单局ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全部入恶人单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.所有单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DataGridViewFinshOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewFinshOrder
        '
        Me.DataGridViewFinshOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFinshOrder.Location = New System.Drawing.Point(190, 221)
        Me.DataGridViewFinshOrder.Name = "DataGridViewFinshOrder"
        Me.DataGridViewFinshOrder.RowTemplate.Height = 23
        Me.DataGridViewFinshOrder.Size = New System.Drawing.Size(523, 263)
        Me.DataGridViewFinshOrder.TabIndex = 19
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(190, 46)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(523, 169)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Text = "json= {""UID"": ""1"",""OID"": ""1255""}"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(584, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 37)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "发送并定时检查"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(12, 48)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(147, 420)
        Me.CheckedListBox1.TabIndex = 21
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分发ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(725, 25)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '分发ToolStripMenuItem
        '
        Me.分发ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分发中的单据ToolStripMenuItem, Me.部分确认单局ToolStripMenuItem, Me.全部入恶人单据ToolStripMenuItem, Me.所有单据ToolStripMenuItem})
        Me.分发ToolStripMenuItem.Name = "分发ToolStripMenuItem"
        Me.分发ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.分发ToolStripMenuItem.Text = "分发"
        '
        '分发中的单据ToolStripMenuItem
        '
        Me.分发中的单据ToolStripMenuItem.Name = "分发中的单据ToolStripMenuItem"
        Me.分发中的单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.分发中的单据ToolStripMenuItem.Text = "分发中的单据"
        '
        '部分确认单局ToolStripMenuItem
        '
        Me.部分确认单局ToolStripMenuItem.Name = "部分确认单局ToolStripMenuItem"
        Me.部分确认单局ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.部分确认单局ToolStripMenuItem.Text = "部分确认单局"
        '
        '全部入恶人单据ToolStripMenuItem
        '
        Me.全部入恶人单据ToolStripMenuItem.Name = "全部入恶人单据ToolStripMenuItem"
        Me.全部入恶人单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.全部入恶人单据ToolStripMenuItem.Text = "全部确认单据"
        '
        '所有单据ToolStripMenuItem
        '
        Me.所有单据ToolStripMenuItem.Name = "所有单据ToolStripMenuItem"
        Me.所有单据ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.所有单据ToolStripMenuItem.Text = "所有单据"
        '
        'FormAppCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 496)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridViewFinshOrder)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormAppCenter"
        Me.Text = "FormAppCenter"
        CType(Me.DataGridViewFinshOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridViewFinshOrder As DataGridView
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 分发ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 分发中的单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 部分确认单局ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 全部入恶人单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 所有单据ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
