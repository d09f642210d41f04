Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImageAddProgram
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.打开摄像头ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.截图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询图片F3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxFind = New System.Windows.Forms.ToolStripTextBox()
        Me.UcCam1 = New DORVOLIO.win.Util.UcCam()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开摄像头ToolStripMenuItem, Me.截图ToolStripMenuItem, Me.查询图片F3ToolStripMenuItem, Me.TextBoxFind})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(587, 27)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '打开摄像头ToolStripMenuItem
        '
        Me.打开摄像头ToolStripMenuItem.Name = "打开摄像头ToolStripMenuItem"
        Me.打开摄像头ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.打开摄像头ToolStripMenuItem.Size = New System.Drawing.Size(97, 23)
        Me.打开摄像头ToolStripMenuItem.Text = "打开摄像头 F1"
        '
        '截图ToolStripMenuItem
        '
        Me.截图ToolStripMenuItem.Name = "截图ToolStripMenuItem"
        Me.截图ToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.截图ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.截图ToolStripMenuItem.Size = New System.Drawing.Size(61, 23)
        Me.截图ToolStripMenuItem.Text = "截图 F2"
        '
        '查询图片F3ToolStripMenuItem
        '
        Me.查询图片F3ToolStripMenuItem.Name = "查询图片F3ToolStripMenuItem"
        Me.查询图片F3ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.查询图片F3ToolStripMenuItem.Size = New System.Drawing.Size(85, 23)
        Me.查询图片F3ToolStripMenuItem.Text = "查询图片 F3"
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(200, 23)
        '
        'UcCam1
        '
        Me.UcCam1.Location = New System.Drawing.Point(0, 28)
        Me.UcCam1.Name = "UcCam1"
        Me.UcCam1.Size = New System.Drawing.Size(585, 339)
        Me.UcCam1.TabIndex = 3
        '
        'FormImageAddProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 367)
        Me.Controls.Add(Me.UcCam1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormImageAddProgram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "图片附加程序"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 打开摄像头ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 截图ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查询图片F3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UcCam1 As DORVOLIO.win.Util.UcCam
    Friend WithEvents TextBoxFind As ToolStripTextBox
End Class
End Namespace
