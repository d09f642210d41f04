Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcAdress
    Inherits System.Windows.Forms.UserControl

    'Control 重写 Dispose，以清理组件列表。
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
        Me.TextBoxInvoiceTitle2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPhone = New System.Windows.Forms.TextBox()
        Me.TextBoxRegion = New System.Windows.Forms.TextBox()
        Me.TextBoxCity = New System.Windows.Forms.TextBox()
        Me.TextBoxAdress = New System.Windows.Forms.TextBox()
        Me.TextBoxPostalCode = New System.Windows.Forms.TextBox()
        Me.TaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxInvoiceTitle = New System.Windows.Forms.TextBox()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBoxInvoiceTitle2
        '
        Me.TextBoxInvoiceTitle2.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxInvoiceTitle2.Location = New System.Drawing.Point(112, 33)
        Me.TextBoxInvoiceTitle2.Name = "TextBoxInvoiceTitle2"
        Me.TextBoxInvoiceTitle2.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxInvoiceTitle2.TabIndex = 74
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("宋体", 11.0!)
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(8, 38)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(98, 20)
        Label2.TabIndex = 75
        Label2.Text = "店名2:"
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("宋体", 11.0!)
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(8, 67)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(98, 20)
        Label1.TabIndex = 73
        Label1.Text = "税号:"
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxPhone.Location = New System.Drawing.Point(112, 224)
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxPhone.TabIndex = 66
        '
        'TextBoxRegion
        '
        Me.TextBoxRegion.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxRegion.Location = New System.Drawing.Point(112, 160)
        Me.TextBoxRegion.Name = "TextBoxRegion"
        Me.TextBoxRegion.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxRegion.TabIndex = 64
        '
        'TextBoxCity
        '
        Me.TextBoxCity.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxCity.Location = New System.Drawing.Point(112, 128)
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxCity.TabIndex = 63
        '
        'TextBoxAdress
        '
        Me.TextBoxAdress.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxAdress.Location = New System.Drawing.Point(112, 96)
        Me.TextBoxAdress.Name = "TextBoxAdress"
        Me.TextBoxAdress.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxAdress.TabIndex = 62
        '
        'TextBoxPostalCode
        '
        Me.TextBoxPostalCode.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxPostalCode.Location = New System.Drawing.Point(112, 192)
        Me.TextBoxPostalCode.Name = "TextBoxPostalCode"
        Me.TextBoxPostalCode.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxPostalCode.TabIndex = 65
        '
        'TaxNoTextBox
        '
        Me.TaxNoTextBox.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TaxNoTextBox.Location = New System.Drawing.Point(112, 64)
        Me.TaxNoTextBox.Name = "TaxNoTextBox"
        Me.TaxNoTextBox.Size = New System.Drawing.Size(343, 24)
        Me.TaxNoTextBox.TabIndex = 61
        '
        'TextBoxInvoiceTitle
        '
        Me.TextBoxInvoiceTitle.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.TextBoxInvoiceTitle.Location = New System.Drawing.Point(112, 3)
        Me.TextBoxInvoiceTitle.Name = "TextBoxInvoiceTitle"
        Me.TextBoxInvoiceTitle.Size = New System.Drawing.Size(343, 24)
        Me.TextBoxInvoiceTitle.TabIndex = 60
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("宋体", 11.0!)
        Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label4.Location = New System.Drawing.Point(8, 229)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(98, 20)
        Label4.TabIndex = 72
        Label4.Text = "电话:"
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("宋体", 11.0!)
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(8, 165)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(98, 20)
        Label7.TabIndex = 71
        Label7.Text = "省份:"
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("宋体", 11.0!)
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(8, 133)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(98, 20)
        Label6.TabIndex = 70
        Label6.Text = "城市:"
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("宋体", 11.0!)
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(8, 101)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(98, 20)
        Label5.TabIndex = 69
        Label5.Text = "地址:"
        '
        'Label10
        '
        Label10.Font = New System.Drawing.Font("宋体", 11.0!)
        Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label10.Location = New System.Drawing.Point(8, 197)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(98, 20)
        Label10.TabIndex = 68
        Label10.Text = "邮编:"
        '
        'Label11
        '
        Label11.Font = New System.Drawing.Font("宋体", 11.0!)
        Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label11.Location = New System.Drawing.Point(8, 8)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(98, 20)
        Label11.TabIndex = 67
        Label11.Text = "店名:"
        '
        'UcAdress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextBoxInvoiceTitle2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBoxPhone)
        Me.Controls.Add(Me.TextBoxRegion)
        Me.Controls.Add(Me.TextBoxCity)
        Me.Controls.Add(Me.TextBoxAdress)
        Me.Controls.Add(Me.TextBoxPostalCode)
        Me.Controls.Add(Me.TaxNoTextBox)
        Me.Controls.Add(Me.TextBoxInvoiceTitle)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label11)
        Me.Name = "UcAdress"
        Me.Size = New System.Drawing.Size(471, 259)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxInvoiceTitle2 As TextBox
    Friend WithEvents TextBoxPhone As TextBox
    Friend WithEvents TextBoxRegion As TextBox
    Friend WithEvents TextBoxCity As TextBox
    Friend WithEvents TextBoxAdress As TextBox
    Friend WithEvents TextBoxPostalCode As TextBox
    Friend WithEvents TaxNoTextBox As TextBox
    Friend WithEvents TextBoxInvoiceTitle As TextBox
End Class
End Namespace
