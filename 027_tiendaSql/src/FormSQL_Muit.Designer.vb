Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSQL_Muit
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
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBoxMsg = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBoxRemoteCon5 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS5 = New System.Windows.Forms.CheckBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBoxRemoteCon4 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS4 = New System.Windows.Forms.CheckBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TextBoxRemoteCon3 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxRemoteCon2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxRemoteCon1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxSQLDDNS1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "连接1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.Text = "连接2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 89)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton3.TabIndex = 12
        Me.RadioButton3.Text = "连接3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBoxMsg
        '
        Me.TextBoxMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMsg.ForeColor = System.Drawing.Color.Red
        Me.TextBoxMsg.Location = New System.Drawing.Point(28, 242)
        Me.TextBoxMsg.Multiline = True
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        Me.TextBoxMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMsg.Size = New System.Drawing.Size(487, 59)
        Me.TextBoxMsg.TabIndex = 21
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(27, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(489, 224)
        Me.TabControl1.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBoxRemoteCon5)
        Me.TabPage1.Controls.Add(Me.CheckBoxSQLDDNS5)
        Me.TabPage1.Controls.Add(Me.RadioButton5)
        Me.TabPage1.Controls.Add(Me.TextBoxRemoteCon4)
        Me.TabPage1.Controls.Add(Me.CheckBoxSQLDDNS4)
        Me.TabPage1.Controls.Add(Me.RadioButton4)
        Me.TabPage1.Controls.Add(Me.TextBoxRemoteCon3)
        Me.TabPage1.Controls.Add(Me.CheckBoxSQLDDNS3)
        Me.TabPage1.Controls.Add(Me.TextBoxRemoteCon2)
        Me.TabPage1.Controls.Add(Me.CheckBoxSQLDDNS2)
        Me.TabPage1.Controls.Add(Me.TextBoxRemoteCon1)
        Me.TabPage1.Controls.Add(Me.CheckBoxSQLDDNS1)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(481, 198)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "连接设置"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL5_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(71, 159)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 21)
        Me.TextBox1.TabIndex = 41
        Me.TextBox1.Text = My.MySettings.Default.Mutil_SQL5_name
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL4_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(71, 122)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(73, 21)
        Me.TextBox2.TabIndex = 40
        Me.TextBox2.Text = My.MySettings.Default.Mutil_SQL4_name
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL3_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(71, 85)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(73, 21)
        Me.TextBox3.TabIndex = 39
        Me.TextBox3.Text = My.MySettings.Default.Mutil_SQL3_name
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL2_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(71, 48)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(73, 21)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Text = My.MySettings.Default.Mutil_SQL2_name
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL1_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Location = New System.Drawing.Point(71, 11)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(73, 21)
        Me.TextBox5.TabIndex = 37
        Me.TextBox5.Text = My.MySettings.Default.Mutil_SQL1_name
        '
        'TextBoxRemoteCon5
        '
        Me.TextBoxRemoteCon5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRemoteCon5.Location = New System.Drawing.Point(241, 162)
        Me.TextBoxRemoteCon5.Name = "TextBoxRemoteCon5"
        Me.TextBoxRemoteCon5.Size = New System.Drawing.Size(140, 21)
        Me.TextBoxRemoteCon5.TabIndex = 36
        Me.TextBoxRemoteCon5.Text = My.MySettings.Default.Mutil_SQL5
        '
        'CheckBoxSQLDDNS5
        '
        Me.CheckBoxSQLDDNS5.AutoSize = True
        Me.CheckBoxSQLDDNS5.Checked = My.MySettings.Default.SQLDDNS5
        Me.CheckBoxSQLDDNS5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQLDDNS5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLDDNS5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS5.Location = New System.Drawing.Point(164, 164)
        Me.CheckBoxSQLDDNS5.Name = "CheckBoxSQLDDNS5"
        Me.CheckBoxSQLDDNS5.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS5.TabIndex = 35
        Me.CheckBoxSQLDDNS5.Text = "DDNS"
        Me.CheckBoxSQLDDNS5.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(12, 163)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton5.TabIndex = 34
        Me.RadioButton5.Text = "连接5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TextBoxRemoteCon4
        '
        Me.TextBoxRemoteCon4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRemoteCon4.Location = New System.Drawing.Point(241, 125)
        Me.TextBoxRemoteCon4.Name = "TextBoxRemoteCon4"
        Me.TextBoxRemoteCon4.Size = New System.Drawing.Size(140, 21)
        Me.TextBoxRemoteCon4.TabIndex = 33
        Me.TextBoxRemoteCon4.Text = My.MySettings.Default.Mutil_SQL4
        '
        'CheckBoxSQLDDNS4
        '
        Me.CheckBoxSQLDDNS4.AutoSize = True
        Me.CheckBoxSQLDDNS4.Checked = My.MySettings.Default.SQLDDNS4
        Me.CheckBoxSQLDDNS4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQLDDNS4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLDDNS4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS4.Location = New System.Drawing.Point(164, 127)
        Me.CheckBoxSQLDDNS4.Name = "CheckBoxSQLDDNS4"
        Me.CheckBoxSQLDDNS4.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS4.TabIndex = 32
        Me.CheckBoxSQLDDNS4.Text = "DDNS"
        Me.CheckBoxSQLDDNS4.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(12, 126)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton4.TabIndex = 31
        Me.RadioButton4.Text = "连接4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'TextBoxRemoteCon3
        '
        Me.TextBoxRemoteCon3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRemoteCon3.Location = New System.Drawing.Point(241, 88)
        Me.TextBoxRemoteCon3.Name = "TextBoxRemoteCon3"
        Me.TextBoxRemoteCon3.Size = New System.Drawing.Size(140, 21)
        Me.TextBoxRemoteCon3.TabIndex = 30
        Me.TextBoxRemoteCon3.Text = My.MySettings.Default.Mutil_SQL3
        '
        'CheckBoxSQLDDNS3
        '
        Me.CheckBoxSQLDDNS3.AutoSize = True
        Me.CheckBoxSQLDDNS3.Checked = My.MySettings.Default.SQLDDNS3
        Me.CheckBoxSQLDDNS3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQLDDNS3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLDDNS3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS3.Location = New System.Drawing.Point(164, 90)
        Me.CheckBoxSQLDDNS3.Name = "CheckBoxSQLDDNS3"
        Me.CheckBoxSQLDDNS3.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS3.TabIndex = 29
        Me.CheckBoxSQLDDNS3.Text = "DDNS"
        Me.CheckBoxSQLDDNS3.UseVisualStyleBackColor = True
        '
        'TextBoxRemoteCon2
        '
        Me.TextBoxRemoteCon2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRemoteCon2.Location = New System.Drawing.Point(241, 51)
        Me.TextBoxRemoteCon2.Name = "TextBoxRemoteCon2"
        Me.TextBoxRemoteCon2.Size = New System.Drawing.Size(140, 21)
        Me.TextBoxRemoteCon2.TabIndex = 27
        Me.TextBoxRemoteCon2.Text = My.MySettings.Default.Mutil_SQL2
        '
        'CheckBoxSQLDDNS2
        '
        Me.CheckBoxSQLDDNS2.AutoSize = True
        Me.CheckBoxSQLDDNS2.Checked = My.MySettings.Default.SQLDDNS2
        Me.CheckBoxSQLDDNS2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQLDDNS2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLDDNS2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS2.Location = New System.Drawing.Point(164, 53)
        Me.CheckBoxSQLDDNS2.Name = "CheckBoxSQLDDNS2"
        Me.CheckBoxSQLDDNS2.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS2.TabIndex = 26
        Me.CheckBoxSQLDDNS2.Text = "DDNS"
        Me.CheckBoxSQLDDNS2.UseVisualStyleBackColor = True
        '
        'TextBoxRemoteCon1
        '
        Me.TextBoxRemoteCon1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mutil_SQL1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRemoteCon1.Location = New System.Drawing.Point(241, 14)
        Me.TextBoxRemoteCon1.Name = "TextBoxRemoteCon1"
        Me.TextBoxRemoteCon1.Size = New System.Drawing.Size(140, 21)
        Me.TextBoxRemoteCon1.TabIndex = 24
        Me.TextBoxRemoteCon1.Text = My.MySettings.Default.Mutil_SQL1
        '
        'CheckBoxSQLDDNS1
        '
        Me.CheckBoxSQLDDNS1.AutoSize = True
        Me.CheckBoxSQLDDNS1.Checked = My.MySettings.Default.SQLDDNS1
        Me.CheckBoxSQLDDNS1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SQLDDNS1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSQLDDNS1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSQLDDNS1.Location = New System.Drawing.Point(164, 16)
        Me.CheckBoxSQLDDNS1.Name = "CheckBoxSQLDDNS1"
        Me.CheckBoxSQLDDNS1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSQLDDNS1.TabIndex = 23
        Me.CheckBoxSQLDDNS1.Text = "DDNS"
        Me.CheckBoxSQLDDNS1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(481, 198)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "更多连接设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.Enabled = False
        Me.ButtonSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSave.Location = New System.Drawing.Point(390, 319)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(105, 32)
        Me.ButtonSave.TabIndex = 24
        Me.ButtonSave.Text = "套用"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonTest
        '
        Me.ButtonTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonTest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonTest.Location = New System.Drawing.Point(43, 319)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(105, 32)
        Me.ButtonTest.TabIndex = 23
        Me.ButtonTest.Text = "测试"
        Me.ButtonTest.UseVisualStyleBackColor = True
        '
        'FormSQL_Muit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 363)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonTest)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBoxMsg)
        Me.Name = "FormSQL_Muit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormSQL_Muit"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxMsg As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxRemoteCon1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRemoteCon3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRemoteCon2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRemoteCon4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS4 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxRemoteCon5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxSQLDDNS5 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox


End Class
End Namespace
