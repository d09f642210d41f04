Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCashtor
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
        Me.Panel正在处理或找零 = New System.Windows.Forms.Panel()
        Me.CashtorMessage2 = New System.Windows.Forms.Label()
        Me.LabelFootInfo = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.CashtorMessage4 = New System.Windows.Forms.Label()
        Me.Panel初始化 = New System.Windows.Forms.Panel()
        Me.CashtorMessage1 = New System.Windows.Forms.Label()
        Me.Panel付款处理结果 = New System.Windows.Forms.Panel()
        Me.Panel付款处理中 = New System.Windows.Forms.Panel()
        Me.CashtorMessage3 = New System.Windows.Forms.Label()
        Me.LinkLabel重启 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel货币下限 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel加钱 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelPrueba = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel初始化 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkMenu后台 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelConfig = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel断开机器 = New System.Windows.Forms.LinkLabel()
        Me.Panel正在处理或找零.SuspendLayout()
        Me.Panel初始化.SuspendLayout()
        Me.Panel付款处理结果.SuspendLayout()
        Me.Panel付款处理中.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel正在处理或找零
        '
        Me.Panel正在处理或找零.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel正在处理或找零.Controls.Add(Me.CashtorMessage2)
        Me.Panel正在处理或找零.ForeColor = System.Drawing.Color.White
        Me.Panel正在处理或找零.Location = New System.Drawing.Point(12, 64)
        Me.Panel正在处理或找零.Name = "Panel正在处理或找零"
        Me.Panel正在处理或找零.Size = New System.Drawing.Size(347, 43)
        Me.Panel正在处理或找零.TabIndex = 23
        '
        'CashtorMessage2
        '
        Me.CashtorMessage2.AutoSize = True
        Me.CashtorMessage2.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashtorMessage2.Location = New System.Drawing.Point(13, 11)
        Me.CashtorMessage2.Name = "CashtorMessage2"
        Me.CashtorMessage2.Size = New System.Drawing.Size(173, 25)
        Me.CashtorMessage2.TabIndex = 7
        Me.CashtorMessage2.Text = "正在处理或找零..."
        '
        'LabelFootInfo
        '
        Me.LabelFootInfo.BackColor = System.Drawing.SystemColors.Control
        Me.LabelFootInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelFootInfo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFootInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFootInfo.Location = New System.Drawing.Point(0, 268)
        Me.LabelFootInfo.Name = "LabelFootInfo"
        Me.LabelFootInfo.Size = New System.Drawing.Size(494, 16)
        Me.LabelFootInfo.TabIndex = 27
        Me.LabelFootInfo.Text = "Information"
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(382, 9)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(90, 32)
        Me.ButtonOK.TabIndex = 22
        Me.ButtonOK.Tag = "收钱Command"
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(382, 47)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 32)
        Me.ButtonCancel.TabIndex = 25
        Me.ButtonCancel.Tag = "收钱Command"
        Me.ButtonCancel.Text = "Cancelar"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(382, 85)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(90, 32)
        Me.ButtonClose.TabIndex = 28
        Me.ButtonClose.Tag = "收钱Command"
        Me.ButtonClose.Text = "Cerrar"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'CashtorMessage4
        '
        Me.CashtorMessage4.AutoSize = True
        Me.CashtorMessage4.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashtorMessage4.Location = New System.Drawing.Point(13, 15)
        Me.CashtorMessage4.Name = "CashtorMessage4"
        Me.CashtorMessage4.Size = New System.Drawing.Size(132, 25)
        Me.CashtorMessage4.TabIndex = 20
        Me.CashtorMessage4.Text = "付款处理结果"
        '
        'Panel初始化
        '
        Me.Panel初始化.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel初始化.Controls.Add(Me.CashtorMessage1)
        Me.Panel初始化.Location = New System.Drawing.Point(12, 9)
        Me.Panel初始化.Name = "Panel初始化"
        Me.Panel初始化.Size = New System.Drawing.Size(347, 49)
        Me.Panel初始化.TabIndex = 24
        '
        'CashtorMessage1
        '
        Me.CashtorMessage1.AutoSize = True
        Me.CashtorMessage1.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashtorMessage1.Location = New System.Drawing.Point(13, 14)
        Me.CashtorMessage1.Name = "CashtorMessage1"
        Me.CashtorMessage1.Size = New System.Drawing.Size(133, 25)
        Me.CashtorMessage1.TabIndex = 7
        Me.CashtorMessage1.Text = "正在初始化..."
        '
        'Panel付款处理结果
        '
        Me.Panel付款处理结果.BackColor = System.Drawing.Color.LightGreen
        Me.Panel付款处理结果.Controls.Add(Me.CashtorMessage4)
        Me.Panel付款处理结果.Location = New System.Drawing.Point(12, 168)
        Me.Panel付款处理结果.Name = "Panel付款处理结果"
        Me.Panel付款处理结果.Size = New System.Drawing.Size(347, 49)
        Me.Panel付款处理结果.TabIndex = 26
        '
        'Panel付款处理中
        '
        Me.Panel付款处理中.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel付款处理中.Controls.Add(Me.CashtorMessage3)
        Me.Panel付款处理中.Location = New System.Drawing.Point(12, 113)
        Me.Panel付款处理中.Name = "Panel付款处理中"
        Me.Panel付款处理中.Size = New System.Drawing.Size(347, 49)
        Me.Panel付款处理中.TabIndex = 30
        '
        'CashtorMessage3
        '
        Me.CashtorMessage3.AutoSize = True
        Me.CashtorMessage3.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashtorMessage3.Location = New System.Drawing.Point(13, 17)
        Me.CashtorMessage3.Name = "CashtorMessage3"
        Me.CashtorMessage3.Size = New System.Drawing.Size(112, 25)
        Me.CashtorMessage3.TabIndex = 20
        Me.CashtorMessage3.Text = "付款处理中"
        '
        'LinkLabel重启
        '
        Me.LinkLabel重启.AutoSize = True
        Me.LinkLabel重启.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel重启.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel重启.Location = New System.Drawing.Point(14, 67)
        Me.LinkLabel重启.Name = "LinkLabel重启"
        Me.LinkLabel重启.Size = New System.Drawing.Size(59, 14)
        Me.LinkLabel重启.TabIndex = 31
        Me.LinkLabel重启.TabStop = True
        Me.LinkLabel重启.Text = "Reinicio"
        Me.LinkLabel重启.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel货币下限
        '
        Me.LinkLabel货币下限.AutoSize = True
        Me.LinkLabel货币下限.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel货币下限.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel货币下限.Location = New System.Drawing.Point(14, 25)
        Me.LinkLabel货币下限.Name = "LinkLabel货币下限"
        Me.LinkLabel货币下限.Size = New System.Drawing.Size(124, 14)
        Me.LinkLabel货币下限.TabIndex = 34
        Me.LinkLabel货币下限.TabStop = True
        Me.LinkLabel货币下限.Text = "Nivel de monedas"
        Me.LinkLabel货币下限.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel加钱
        '
        Me.LinkLabel加钱.AutoSize = True
        Me.LinkLabel加钱.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel加钱.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel加钱.Location = New System.Drawing.Point(14, 46)
        Me.LinkLabel加钱.Name = "LinkLabel加钱"
        Me.LinkLabel加钱.Size = New System.Drawing.Size(101, 14)
        Me.LinkLabel加钱.TabIndex = 35
        Me.LinkLabel加钱.TabStop = True
        Me.LinkLabel加钱.Text = "Añadir cambio"
        Me.LinkLabel加钱.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabelPrueba
        '
        Me.LinkLabelPrueba.AutoSize = True
        Me.LinkLabelPrueba.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelPrueba.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabelPrueba.Location = New System.Drawing.Point(156, 46)
        Me.LinkLabelPrueba.Name = "LinkLabelPrueba"
        Me.LinkLabelPrueba.Size = New System.Drawing.Size(54, 14)
        Me.LinkLabelPrueba.TabIndex = 36
        Me.LinkLabelPrueba.TabStop = True
        Me.LinkLabelPrueba.Text = "Prueba"
        Me.LinkLabelPrueba.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel初始化
        '
        Me.LinkLabel初始化.AutoSize = True
        Me.LinkLabel初始化.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel初始化.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel初始化.Location = New System.Drawing.Point(156, 25)
        Me.LinkLabel初始化.Name = "LinkLabel初始化"
        Me.LinkLabel初始化.Size = New System.Drawing.Size(94, 14)
        Me.LinkLabel初始化.TabIndex = 37
        Me.LinkLabel初始化.TabStop = True
        Me.LinkLabel初始化.Text = "Inicialización"
        Me.LinkLabel初始化.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel断开机器)
        Me.GroupBox1.Controls.Add(Me.LinkMenu后台)
        Me.GroupBox1.Controls.Add(Me.LinkLabel初始化)
        Me.GroupBox1.Controls.Add(Me.LinkLabel重启)
        Me.GroupBox1.Controls.Add(Me.LinkLabel货币下限)
        Me.GroupBox1.Controls.Add(Me.LinkLabelPrueba)
        Me.GroupBox1.Controls.Add(Me.LinkLabel加钱)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(0, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(494, 100)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Panel de control"
        Me.GroupBox1.Visible = False
        '
        'LinkMenu后台
        '
        Me.LinkMenu后台.AutoSize = True
        Me.LinkMenu后台.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkMenu后台.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkMenu后台.Location = New System.Drawing.Point(156, 67)
        Me.LinkMenu后台.Name = "LinkMenu后台"
        Me.LinkMenu后台.Size = New System.Drawing.Size(83, 14)
        Me.LinkMenu后台.TabIndex = 38
        Me.LinkMenu后台.TabStop = True
        Me.LinkMenu后台.Text = "Back Office"
        Me.LinkMenu后台.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabelConfig
        '
        Me.LinkLabelConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelConfig.AutoSize = True
        Me.LinkLabelConfig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelConfig.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabelConfig.Location = New System.Drawing.Point(366, 131)
        Me.LinkLabelConfig.Name = "LinkLabelConfig"
        Me.LinkLabelConfig.Size = New System.Drawing.Size(114, 14)
        Me.LinkLabelConfig.TabIndex = 39
        Me.LinkLabelConfig.TabStop = True
        Me.LinkLabelConfig.Text = "Panel de control"
        Me.LinkLabelConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel断开机器
        '
        Me.LinkLabel断开机器.AutoSize = True
        Me.LinkLabel断开机器.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel断开机器.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel断开机器.Location = New System.Drawing.Point(281, 25)
        Me.LinkLabel断开机器.Name = "LinkLabel断开机器"
        Me.LinkLabel断开机器.Size = New System.Drawing.Size(91, 14)
        Me.LinkLabel断开机器.TabIndex = 39
        Me.LinkLabel断开机器.TabStop = True
        Me.LinkLabel断开机器.Text = "Desconexión"
        Me.LinkLabel断开机器.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormCashtor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 284)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabelConfig)
        Me.Controls.Add(Me.LabelFootInfo)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel初始化)
        Me.Controls.Add(Me.Panel正在处理或找零)
        Me.Controls.Add(Me.Panel付款处理结果)
        Me.Controls.Add(Me.Panel付款处理中)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCashtor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cashtor"
        Me.Panel正在处理或找零.ResumeLayout(False)
        Me.Panel正在处理或找零.PerformLayout()
        Me.Panel初始化.ResumeLayout(False)
        Me.Panel初始化.PerformLayout()
        Me.Panel付款处理结果.ResumeLayout(False)
        Me.Panel付款处理结果.PerformLayout()
        Me.Panel付款处理中.ResumeLayout(False)
        Me.Panel付款处理中.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel正在处理或找零 As Panel
    Friend WithEvents CashtorMessage2 As Label
    Friend WithEvents LabelFootInfo As Label
    Friend WithEvents ButtonOK As Button
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents CashtorMessage4 As Label
    Friend WithEvents Panel初始化 As Panel
    Friend WithEvents CashtorMessage1 As Label
    Friend WithEvents Panel付款处理结果 As Panel
    Friend WithEvents Panel付款处理中 As Panel
    Friend WithEvents CashtorMessage3 As Label
    Friend WithEvents LinkLabel重启 As LinkLabel
    Friend WithEvents LinkLabel货币下限 As LinkLabel
    Friend WithEvents LinkLabel加钱 As LinkLabel
    Friend WithEvents LinkLabelPrueba As LinkLabel
    Friend WithEvents LinkLabel初始化 As LinkLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LinkMenu后台 As LinkLabel
    Friend WithEvents LinkLabelConfig As LinkLabel
    Friend WithEvents LinkLabel断开机器 As LinkLabel
End Class
End Namespace
