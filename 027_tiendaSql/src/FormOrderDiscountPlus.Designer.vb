Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderDiscountPlus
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Button折上折II = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label折后金额I = New System.Windows.Forms.Label()
        Me.Label折后金额II = New System.Windows.Forms.Label()
        Me.Label单据金额 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label折上折金额II = New System.Windows.Forms.Label()
        Me.Label折上折金额I = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label折扣金额 = New System.Windows.Forms.Label()
        Me.Label折扣反算 = New System.Windows.Forms.Label()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.InputNumber折上折II = New Rookie.Component.InputNumber()
        Me.InputNumber折上折I = New Rookie.Component.InputNumber()
        Me.Label回退折扣II后才能更改 = New System.Windows.Forms.Label()
        Me.Label折扣说明 = New System.Windows.Forms.Label()
        Me.Label折扣II说明 = New System.Windows.Forms.Label()
        Me.Label最终折扣 = New System.Windows.Forms.Label()
        Me.Label最终折扣s = New System.Windows.Forms.Label()
        Me.Label折上折I含星号 = New System.Windows.Forms.Label()
        Me.Label折上折II含星号 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonApply, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(75, 396)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(367, 45)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonApply
        '
        Me.ButtonApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonApply.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonApply.Location = New System.Drawing.Point(125, 3)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(116, 39)
        Me.ButtonApply.TabIndex = 2
        Me.ButtonApply.Text = "应用"
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(116, 39)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(247, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(117, 39)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'Button折上折II
        '
        Me.Button折上折II.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Button折上折II.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button折上折II.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button折上折II.Location = New System.Drawing.Point(-32, -401)
        Me.Button折上折II.Name = "Button折上折II"
        Me.Button折上折II.Size = New System.Drawing.Size(73, 28)
        Me.Button折上折II.TabIndex = 236
        Me.Button折上折II.Text = "折上折II"
        Me.Button折上折II.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button折上折II.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 16)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "单据金额"
        '
        'Label折后金额I
        '
        Me.Label折后金额I.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label折后金额I.Location = New System.Drawing.Point(137, 173)
        Me.Label折后金额I.Name = "Label折后金额I"
        Me.Label折后金额I.Size = New System.Drawing.Size(105, 16)
        Me.Label折后金额I.TabIndex = 241
        Me.Label折后金额I.Text = "0.00"
        Me.Label折后金额I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label折后金额II
        '
        Me.Label折后金额II.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label折后金额II.Location = New System.Drawing.Point(132, 33)
        Me.Label折后金额II.Name = "Label折后金额II"
        Me.Label折后金额II.Size = New System.Drawing.Size(199, 21)
        Me.Label折后金额II.TabIndex = 242
        Me.Label折后金额II.Text = "0.00"
        Me.Label折后金额II.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label单据金额
        '
        Me.Label单据金额.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label单据金额.Location = New System.Drawing.Point(137, 117)
        Me.Label单据金额.Name = "Label单据金额"
        Me.Label单据金额.Size = New System.Drawing.Size(105, 16)
        Me.Label单据金额.TabIndex = 243
        Me.Label单据金额.Text = "0.00"
        Me.Label单据金额.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(20, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 16)
        Me.Label4.TabIndex = 244
        Me.Label4.Text = "折扣I"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(20, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 16)
        Me.Label5.TabIndex = 245
        Me.Label5.Text = "折扣II"
        '
        'Label折上折金额II
        '
        Me.Label折上折金额II.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label折上折金额II.ForeColor = System.Drawing.Color.Red
        Me.Label折上折金额II.Location = New System.Drawing.Point(258, 173)
        Me.Label折上折金额II.Name = "Label折上折金额II"
        Me.Label折上折金额II.Size = New System.Drawing.Size(105, 16)
        Me.Label折上折金额II.TabIndex = 247
        Me.Label折上折金额II.Text = "0.00"
        Me.Label折上折金额II.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label折上折金额I
        '
        Me.Label折上折金额I.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label折上折金额I.ForeColor = System.Drawing.Color.Red
        Me.Label折上折金额I.Location = New System.Drawing.Point(258, 117)
        Me.Label折上折金额I.Name = "Label折上折金额I"
        Me.Label折上折金额I.Size = New System.Drawing.Size(105, 16)
        Me.Label折上折金额I.TabIndex = 246
        Me.Label折上折金额I.Text = "0.00"
        Me.Label折上折金额I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 33)
        Me.Label3.TabIndex = 248
        Me.Label3.Text = "金额"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(274, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "折扣金额"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(410, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 251
        Me.Label6.Text = "折扣%"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(153, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 252
        Me.Label7.Text = "单据金额"
        '
        'Label折扣金额
        '
        Me.Label折扣金额.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label折扣金额.ForeColor = System.Drawing.Color.Red
        Me.Label折扣金额.Location = New System.Drawing.Point(258, 61)
        Me.Label折扣金额.Name = "Label折扣金额"
        Me.Label折扣金额.Size = New System.Drawing.Size(105, 16)
        Me.Label折扣金额.TabIndex = 253
        Me.Label折扣金额.Text = "0.00"
        Me.Label折扣金额.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label折扣反算
        '
        Me.Label折扣反算.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label折扣反算.ForeColor = System.Drawing.Color.Red
        Me.Label折扣反算.Location = New System.Drawing.Point(382, 61)
        Me.Label折扣反算.Name = "Label折扣反算"
        Me.Label折扣反算.Size = New System.Drawing.Size(105, 16)
        Me.Label折扣反算.TabIndex = 254
        Me.Label折扣反算.Text = "0"
        Me.Label折扣反算.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTotal
        '
        Me.LabelTotal.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.LabelTotal.Location = New System.Drawing.Point(137, 61)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(105, 16)
        Me.LabelTotal.TabIndex = 255
        Me.LabelTotal.Text = "0.00"
        Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label折后金额II)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(93, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(349, 83)
        Me.GroupBox1.TabIndex = 256
        Me.GroupBox1.TabStop = False
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.ForeColor = System.Drawing.Color.LightSlateGray
        Me.LabelHelp.Location = New System.Drawing.Point(141, 362)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(263, 12)
        Me.LabelHelp.TabIndex = 257
        Me.LabelHelp.Text = "金额为估算数值,按确定后才按折扣策略实际计算"
        '
        'InputNumber折上折II
        '
        Me.InputNumber折上折II.ForeColor = System.Drawing.Color.Red
        Me.InputNumber折上折II.Location = New System.Drawing.Point(381, 164)
        Me.InputNumber折上折II.Margin = New System.Windows.Forms.Padding(2)
        Me.InputNumber折上折II.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.InputNumber折上折II.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InputNumber折上折II.Name = "InputNumber折上折II"
        Me.InputNumber折上折II.Size = New System.Drawing.Size(107, 34)
        Me.InputNumber折上折II.Step = 1
        Me.InputNumber折上折II.TabIndex = 1
        '
        'InputNumber折上折I
        '
        Me.InputNumber折上折I.ForeColor = System.Drawing.Color.Red
        Me.InputNumber折上折I.Location = New System.Drawing.Point(381, 108)
        Me.InputNumber折上折I.Margin = New System.Windows.Forms.Padding(2)
        Me.InputNumber折上折I.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.InputNumber折上折I.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InputNumber折上折I.Name = "InputNumber折上折I"
        Me.InputNumber折上折I.Size = New System.Drawing.Size(107, 34)
        Me.InputNumber折上折I.Step = 1
        Me.InputNumber折上折I.TabIndex = 0
        '
        'Label回退折扣II后才能更改
        '
        Me.Label回退折扣II后才能更改.AutoSize = True
        Me.Label回退折扣II后才能更改.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label回退折扣II后才能更改.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label回退折扣II后才能更改.Location = New System.Drawing.Point(372, 139)
        Me.Label回退折扣II后才能更改.Name = "Label回退折扣II后才能更改"
        Me.Label回退折扣II后才能更改.Size = New System.Drawing.Size(125, 12)
        Me.Label回退折扣II后才能更改.TabIndex = 258
        Me.Label回退折扣II后才能更改.Text = "回退折扣II后才能更改"
        Me.Label回退折扣II后才能更改.Visible = False
        '
        'Label折扣说明
        '
        Me.Label折扣说明.AutoSize = True
        Me.Label折扣说明.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label折扣说明.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label折扣说明.Location = New System.Drawing.Point(374, 61)
        Me.Label折扣说明.Name = "Label折扣说明"
        Me.Label折扣说明.Size = New System.Drawing.Size(29, 12)
        Me.Label折扣说明.TabIndex = 259
        Me.Label折扣说明.Text = "估算"
        '
        'Label折扣II说明
        '
        Me.Label折扣II说明.AutoSize = True
        Me.Label折扣II说明.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label折扣II说明.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label折扣II说明.Location = New System.Drawing.Point(351, 198)
        Me.Label折扣II说明.Name = "Label折扣II说明"
        Me.Label折扣II说明.Size = New System.Drawing.Size(155, 12)
        Me.Label折扣II说明.TabIndex = 260
        Me.Label折扣II说明.Text = "启用折扣I后才能使用折扣II"
        Me.Label折扣II说明.Visible = False
        '
        'Label最终折扣
        '
        Me.Label最终折扣.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label最终折扣.ForeColor = System.Drawing.Color.DimGray
        Me.Label最终折扣.Location = New System.Drawing.Point(375, 223)
        Me.Label最终折扣.Name = "Label最终折扣"
        Me.Label最终折扣.Size = New System.Drawing.Size(119, 21)
        Me.Label最终折扣.TabIndex = 261
        Me.Label最终折扣.Text = "0"
        Me.Label最终折扣.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label最终折扣s
        '
        Me.Label最终折扣s.AutoSize = True
        Me.Label最终折扣s.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label最终折扣s.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label最终折扣s.Location = New System.Drawing.Point(20, 227)
        Me.Label最终折扣s.Name = "Label最终折扣s"
        Me.Label最终折扣s.Size = New System.Drawing.Size(83, 12)
        Me.Label最终折扣s.TabIndex = 262
        Me.Label最终折扣s.Text = "估算最终折扣%"
        '
        'Label折上折I含星号
        '
        Me.Label折上折I含星号.AutoSize = True
        Me.Label折上折I含星号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label折上折I含星号.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label折上折I含星号.Location = New System.Drawing.Point(68, 121)
        Me.Label折上折I含星号.Name = "Label折上折I含星号"
        Me.Label折上折I含星号.Size = New System.Drawing.Size(11, 12)
        Me.Label折上折I含星号.TabIndex = 263
        Me.Label折上折I含星号.Text = "*"
        '
        'Label折上折II含星号
        '
        Me.Label折上折II含星号.AutoSize = True
        Me.Label折上折II含星号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label折上折II含星号.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label折上折II含星号.Location = New System.Drawing.Point(76, 177)
        Me.Label折上折II含星号.Name = "Label折上折II含星号"
        Me.Label折上折II含星号.Size = New System.Drawing.Size(11, 12)
        Me.Label折上折II含星号.TabIndex = 264
        Me.Label折上折II含星号.Text = "*"
        '
        'FormOrderDiscountPlus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(509, 453)
        Me.Controls.Add(Me.Label折上折II含星号)
        Me.Controls.Add(Me.Label折上折I含星号)
        Me.Controls.Add(Me.Label最终折扣)
        Me.Controls.Add(Me.Label折扣II说明)
        Me.Controls.Add(Me.Label最终折扣s)
        Me.Controls.Add(Me.Label回退折扣II后才能更改)
        Me.Controls.Add(Me.Label折扣说明)
        Me.Controls.Add(Me.LabelHelp)
        Me.Controls.Add(Me.InputNumber折上折II)
        Me.Controls.Add(Me.InputNumber折上折I)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label折扣反算)
        Me.Controls.Add(Me.Label折扣金额)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label折上折金额II)
        Me.Controls.Add(Me.Label折上折金额I)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label单据金额)
        Me.Controls.Add(Me.Label折后金额I)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button折上折II)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOrderDiscountPlus"
        Me.Opacity = 0.98R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "折上折"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Button折上折II As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label折后金额I As System.Windows.Forms.Label
    Friend WithEvents Label折后金额II As System.Windows.Forms.Label
    Friend WithEvents Label单据金额 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label折上折金额II As System.Windows.Forms.Label
    Friend WithEvents Label折上折金额I As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label折扣金额 As System.Windows.Forms.Label
    Friend WithEvents Label折扣反算 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InputNumber折上折I As Rookie.Component.InputNumber
    Friend WithEvents InputNumber折上折II As Rookie.Component.InputNumber
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents Label回退折扣II后才能更改 As System.Windows.Forms.Label
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents Label折扣说明 As Label
    Friend WithEvents Label折扣II说明 As Label
    Friend WithEvents Label最终折扣 As Label
    Friend WithEvents Label最终折扣s As Label
    Friend WithEvents Label折上折I含星号 As Label
    Friend WithEvents Label折上折II含星号 As Label
End Class
End Namespace
