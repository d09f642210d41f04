Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusLectorConfig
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DSP_ListBoxSerialPortNames = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TimerLectorSerialPort = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(390, 101)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 29)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "清除"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(390, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 29)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "读取"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DSP_ListBoxSerialPortNames
        '
        Me.DSP_ListBoxSerialPortNames.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DSP_ListBoxSerialPortNames.FormattingEnabled = True
        Me.DSP_ListBoxSerialPortNames.Location = New System.Drawing.Point(461, 15)
        Me.DSP_ListBoxSerialPortNames.Name = "DSP_ListBoxSerialPortNames"
        Me.DSP_ListBoxSerialPortNames.Size = New System.Drawing.Size(102, 20)
        Me.DSP_ListBoxSerialPortNames.TabIndex = 64
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(18, 18)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(354, 448)
        Me.ListBox1.TabIndex = 63
        '
        'TimerLectorSerialPort
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(388, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "使用端口"
        '
        'FormCusLectorConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 484)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DSP_ListBoxSerialPortNames)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "FormCusLectorConfig"
        Me.Text = "FormCusLectorConfig"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents DSP_ListBoxSerialPortNames As ComboBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TimerLectorSerialPort As Timer
    Friend WithEvents Label1 As Label
End Class
End Namespace
