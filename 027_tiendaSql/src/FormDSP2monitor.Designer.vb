Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDSP2monitor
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.LabelMsg2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.Main_bg
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(784, 418)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.LabelMsg)
        Me.Panel1.Controls.Add(Me.LabelMsg2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 133)
        Me.Panel1.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(755, 112)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(23, 12)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "CFG"
        '
        'LabelMsg
        '
        Me.LabelMsg.BackColor = My.MySettings.Default.DSP2minitorConfigFontBackcolor
        Me.LabelMsg.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "DSP2minitorConfigFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "DSP2minitorConfigFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "DSP2minitorConfigFontBackcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMsg.Font = My.MySettings.Default.DSP2minitorConfigFont
        Me.LabelMsg.ForeColor = My.MySettings.Default.DSP2minitorConfigFontColor
        Me.LabelMsg.Location = New System.Drawing.Point(0, 0)
        Me.LabelMsg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(784, 45)
        Me.LabelMsg.TabIndex = 0
        Me.LabelMsg.Text = "ARTICULO  2 x 5.99 Euros"
        Me.LabelMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMsg2
        '
        Me.LabelMsg2.BackColor = My.MySettings.Default.DSP2minitorConfigTotalFontBackcolor
        Me.LabelMsg2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "DSP2minitorConfigTotalFontBackcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "DSP2minitorConfigTotalFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "DSP2minitorConfigTotalFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMsg2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelMsg2.Font = My.MySettings.Default.DSP2minitorConfigTotalFont
        Me.LabelMsg2.ForeColor = My.MySettings.Default.DSP2minitorConfigTotalFontColor
        Me.LabelMsg2.Location = New System.Drawing.Point(0, 45)
        Me.LabelMsg2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMsg2.Name = "LabelMsg2"
        Me.LabelMsg2.Size = New System.Drawing.Size(784, 88)
        Me.LabelMsg2.TabIndex = 2
        Me.LabelMsg2.Text = "合计"
        Me.LabelMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'SplitContainer1
        '
        Me.SplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "DSP2minitorConfigSplit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 561)
        Me.SplitContainer1.SplitterDistance = My.MySettings.Default.DSP2minitorConfigSplit
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 2
        '
        'FormDSP2monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FormDSP2monitor"
        Me.Text = "客户显示屏"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelMsg As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents LabelMsg2 As Label
End Class
End Namespace
