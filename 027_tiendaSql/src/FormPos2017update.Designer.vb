Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPos2017update
    Inherits System.Windows.Forms.Form

    'Form 替代 Dispose 以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPos2017update))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.toolinfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.downloadall = New System.Windows.Forms.ToolStripSplitButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonNet461 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(29, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1.net35sp1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'toolinfo
        '
        Me.toolinfo.Name = "toolinfo"
        Me.toolinfo.Size = New System.Drawing.Size(20, 18)
        Me.toolinfo.Text = "   "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Location = New System.Drawing.Point(275, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(198, 214)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "中文PDF微信预览乱码解决方案"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(29, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(133, 35)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "ReportViewer10.0"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(29, 99)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 35)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "POS2017升级包"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(29, 157)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 35)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "POS2017独立安装包"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(174, 18)
        Me.ToolStripStatusLabel1.Text = "中文PDF微信预览乱码解决方案"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 17)
        '
        'downloadall
        '
        Me.downloadall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.downloadall.Image = CType(resources.GetObject("downloadall.Image"), System.Drawing.Image)
        Me.downloadall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.downloadall.Name = "downloadall"
        Me.downloadall.Size = New System.Drawing.Size(108, 21)
        Me.downloadall.Text = "下载所有安装包"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.downloadall, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.toolinfo})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 295)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(746, 23)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(29, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 35)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "2.net35sp2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(29, 157)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 35)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "3.net20sp3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(37, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(198, 214)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "XP升级方案"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonNet461)
        Me.GroupBox3.Location = New System.Drawing.Point(510, 33)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(198, 214)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2020版升级必备"
        '
        'ButtonNet461
        '
        Me.ButtonNet461.Location = New System.Drawing.Point(29, 44)
        Me.ButtonNet461.Name = "ButtonNet461"
        Me.ButtonNet461.Size = New System.Drawing.Size(133, 35)
        Me.ButtonNet461.TabIndex = 0
        Me.ButtonNet461.Text = "Net 4.6.1 安装"
        Me.ButtonNet461.UseVisualStyleBackColor = True
        '
        'FormPos2017update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 318)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormPos2017update"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pos2017update"
        Me.GroupBox2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents toolinfo As ToolStripStatusLabel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents downloadall As ToolStripSplitButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ButtonNet461 As Button
End Class
End Namespace
