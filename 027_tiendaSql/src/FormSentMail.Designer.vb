Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSentMail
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
        Me.TextBoxEmailBody = New System.Windows.Forms.TextBox()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.TextBoxTo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelWait = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxFrom = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxJson = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.查看XML附件 = New System.Windows.Forms.LinkLabel()
        Me.查看EXCEL附件 = New System.Windows.Forms.LinkLabel()
        Me.查看PDF附件 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'TextBoxEmailBody
        '
        Me.TextBoxEmailBody.Location = New System.Drawing.Point(71, 115)
        Me.TextBoxEmailBody.Multiline = True
        Me.TextBoxEmailBody.Name = "TextBoxEmailBody"
        Me.TextBoxEmailBody.Size = New System.Drawing.Size(498, 159)
        Me.TextBoxEmailBody.TabIndex = 20
        Me.TextBoxEmailBody.Text = "尊敬的客户，你好！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "你下的订单今天开始出货，一共（    ）件，金额共计（   ）。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "预计（   ）天后送达." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "感谢！"
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Location = New System.Drawing.Point(71, 82)
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(498, 21)
        Me.TextBoxSubject.TabIndex = 19
        Me.TextBoxSubject.Text = "你有新的订单信息"
        '
        'TextBoxTo
        '
        Me.TextBoxTo.Location = New System.Drawing.Point(71, 49)
        Me.TextBoxTo.Name = "TextBoxTo"
        Me.TextBoxTo.Size = New System.Drawing.Size(498, 21)
        Me.TextBoxTo.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "收件人"
        '
        'ButtonMail
        '
        Me.ButtonMail.Location = New System.Drawing.Point(590, 16)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(89, 37)
        Me.ButtonMail.TabIndex = 16
        Me.ButtonMail.Text = "发送"
        Me.ButtonMail.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(73, 286)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(498, 64)
        Me.ListBox1.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 289)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "附件"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "正文"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "标题"
        '
        'LabelWait
        '
        Me.LabelWait.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelWait.ForeColor = System.Drawing.Color.Red
        Me.LabelWait.Location = New System.Drawing.Point(575, 9)
        Me.LabelWait.Name = "LabelWait"
        Me.LabelWait.Size = New System.Drawing.Size(118, 46)
        Me.LabelWait.TabIndex = 21
        Me.LabelWait.Text = "上传附件中，请稍等片刻"
        Me.LabelWait.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "发件人"
        '
        'TextBoxFrom
        '
        Me.TextBoxFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "emalFrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFrom.Location = New System.Drawing.Point(71, 16)
        Me.TextBoxFrom.Name = "TextBoxFrom"
        Me.TextBoxFrom.Size = New System.Drawing.Size(498, 21)
        Me.TextBoxFrom.TabIndex = 23
        Me.TextBoxFrom.Text = Global.My.MySettings.Default.emalFrom
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(590, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 37)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "重试"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxJson
        '
        Me.TextBoxJson.Location = New System.Drawing.Point(73, 356)
        Me.TextBoxJson.Multiline = True
        Me.TextBoxJson.Name = "TextBoxJson"
        Me.TextBoxJson.Size = New System.Drawing.Size(498, 43)
        Me.TextBoxJson.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 359)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "文本附件"
        '
        '查看XML附件
        '
        Me.查看XML附件.AutoSize = True
        Me.查看XML附件.Location = New System.Drawing.Point(588, 341)
        Me.查看XML附件.Name = "查看XML附件"
        Me.查看XML附件.Size = New System.Drawing.Size(71, 12)
        Me.查看XML附件.TabIndex = 27
        Me.查看XML附件.TabStop = True
        Me.查看XML附件.Text = "查看XML附件"
        '
        '查看EXCEL附件
        '
        Me.查看EXCEL附件.AutoSize = True
        Me.查看EXCEL附件.Location = New System.Drawing.Point(588, 289)
        Me.查看EXCEL附件.Name = "查看EXCEL附件"
        Me.查看EXCEL附件.Size = New System.Drawing.Size(83, 12)
        Me.查看EXCEL附件.TabIndex = 28
        Me.查看EXCEL附件.TabStop = True
        Me.查看EXCEL附件.Text = "查看EXCEL附件"
        '
        '查看PDF附件
        '
        Me.查看PDF附件.AutoSize = True
        Me.查看PDF附件.Location = New System.Drawing.Point(588, 315)
        Me.查看PDF附件.Name = "查看PDF附件"
        Me.查看PDF附件.Size = New System.Drawing.Size(71, 12)
        Me.查看PDF附件.TabIndex = 29
        Me.查看PDF附件.TabStop = True
        Me.查看PDF附件.Text = "查看PDF附件"
        '
        'FormSentMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 411)
        Me.Controls.Add(Me.查看PDF附件)
        Me.Controls.Add(Me.查看EXCEL附件)
        Me.Controls.Add(Me.查看XML附件)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxJson)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelWait)
        Me.Controls.Add(Me.TextBoxEmailBody)
        Me.Controls.Add(Me.TextBoxSubject)
        Me.Controls.Add(Me.TextBoxTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonMail)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormSentMail"
        Me.Text = "新邮件"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxEmailBody As TextBox
    Friend WithEvents TextBoxSubject As TextBox
    Friend WithEvents TextBoxTo As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonMail As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelWait As Label
    Friend WithEvents TextBoxFrom As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBoxJson As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents 查看XML附件 As LinkLabel
    Friend WithEvents 查看EXCEL附件 As LinkLabel
    Friend WithEvents 查看PDF附件 As LinkLabel
End Class
End Namespace
