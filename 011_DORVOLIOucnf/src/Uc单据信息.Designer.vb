<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc单据信息
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.PictureBoxNoShowOID = New System.Windows.Forms.PictureBox()
        Me.OrderIDTextBox = New System.Windows.Forms.Label()
        Me.ButtonChgDate = New System.Windows.Forms.Button()
        Me.LabelFacOffice = New System.Windows.Forms.Label()
        Me.Label_CID = New System.Windows.Forms.Label()
        Me.LabelCustomer = New System.Windows.Forms.Label()
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox()
        Me.OrderDateLabel1 = New System.Windows.Forms.Label()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.LabelStrStockName = New System.Windows.Forms.Label()
        Me.TextBoxStatus = New System.Windows.Forms.Label()
        Me.Label_Status = New System.Windows.Forms.Label()
        Me.FacturaID2TextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxAlmacen = New System.Windows.Forms.ComboBox()
        Dim OrderIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CustomerIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim LabelStrAlbaranID As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim LabelStrFacturaID As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim OrderDateLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.PictureBoxNoShowOID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxNoShowOID
        '
        Me.PictureBoxNoShowOID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxNoShowOID.Location = New System.Drawing.Point(380, 2)
        Me.PictureBoxNoShowOID.Name = "PictureBoxNoShowOID"
        Me.PictureBoxNoShowOID.Size = New System.Drawing.Size(122, 28)
        Me.PictureBoxNoShowOID.TabIndex = 236
        Me.PictureBoxNoShowOID.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OrderIDTextBox.Location = New System.Drawing.Point(429, 4)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(72, 21)
        Me.OrderIDTextBox.TabIndex = 221
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        OrderIDLabel.Location = New System.Drawing.Point(381, 8)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(47, 12)
        OrderIDLabel.TabIndex = 220
        OrderIDLabel.Text = "流水号:"
        '
        'ButtonChgDate
        '
        Me.ButtonChgDate.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ButtonChgDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChgDate.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.ButtonChgDate.ForeColor = System.Drawing.Color.White
        Me.ButtonChgDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonChgDate.Location = New System.Drawing.Point(131, 3)
        Me.ButtonChgDate.Name = "ButtonChgDate"
        Me.ButtonChgDate.Size = New System.Drawing.Size(50, 27)
        Me.ButtonChgDate.TabIndex = 240
        Me.ButtonChgDate.Text = "OK"
        Me.ButtonChgDate.UseVisualStyleBackColor = False
        Me.ButtonChgDate.Visible = False
        '
        'LabelFacOffice
        '
        Me.LabelFacOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LabelFacOffice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelFacOffice.Location = New System.Drawing.Point(658, 5)
        Me.LabelFacOffice.Name = "LabelFacOffice"
        Me.LabelFacOffice.Size = New System.Drawing.Size(79, 21)
        Me.LabelFacOffice.TabIndex = 238
        Me.LabelFacOffice.Text = "________"
        '
        'Label_CID
        '
        Me.Label_CID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_CID.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.Label_CID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_CID.Location = New System.Drawing.Point(136, 17)
        Me.Label_CID.Name = "Label_CID"
        Me.Label_CID.Size = New System.Drawing.Size(41, 13)
        Me.Label_CID.TabIndex = 233
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CustomerIDLabel.Location = New System.Drawing.Point(134, 4)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(47, 12)
        CustomerIDLabel.TabIndex = 222
        CustomerIDLabel.Text = "客户号:"
        '
        'LabelStrAlbaranID
        '
        LabelStrAlbaranID.AutoSize = True
        LabelStrAlbaranID.Font = New System.Drawing.Font("宋体", 8.0!)
        LabelStrAlbaranID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrAlbaranID.Location = New System.Drawing.Point(505, 9)
        LabelStrAlbaranID.Name = "LabelStrAlbaranID"
        LabelStrAlbaranID.Size = New System.Drawing.Size(33, 11)
        LabelStrAlbaranID.TabIndex = 228
        LabelStrAlbaranID.Text = "订单:"
        '
        'LabelCustomer
        '
        Me.LabelCustomer.AutoEllipsis = True
        Me.LabelCustomer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCustomer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCustomer.Location = New System.Drawing.Point(183, 5)
        Me.LabelCustomer.Name = "LabelCustomer"
        Me.LabelCustomer.Size = New System.Drawing.Size(116, 21)
        Me.LabelCustomer.TabIndex = 230
        '
        'LabelStrFacturaID
        '
        LabelStrFacturaID.AutoSize = True
        LabelStrFacturaID.Font = New System.Drawing.Font("宋体", 8.0!)
        LabelStrFacturaID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStrFacturaID.Location = New System.Drawing.Point(621, 9)
        LabelStrFacturaID.Name = "LabelStrFacturaID"
        LabelStrFacturaID.Size = New System.Drawing.Size(33, 11)
        LabelStrFacturaID.TabIndex = 229
        LabelStrFacturaID.Text = "发票:"
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OrderDateDateTimePicker.Location = New System.Drawing.Point(39, 5)
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        Me.OrderDateDateTimePicker.Size = New System.Drawing.Size(91, 21)
        Me.OrderDateDateTimePicker.TabIndex = 231
        Me.OrderDateDateTimePicker.Visible = False
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Location = New System.Drawing.Point(660, 5)
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.Size = New System.Drawing.Size(70, 21)
        Me.FacturaIDTextBox.TabIndex = 226
        Me.FacturaIDTextBox.TabStop = False
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Location = New System.Drawing.Point(553, 5)
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.Size = New System.Drawing.Size(62, 21)
        Me.AlbaranIDTextBox.TabIndex = 227
        Me.AlbaranIDTextBox.TabStop = False
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OrderDateLabel1.Location = New System.Drawing.Point(48, 5)
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        Me.OrderDateLabel1.Size = New System.Drawing.Size(82, 21)
        Me.OrderDateLabel1.TabIndex = 225
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        OrderDateLabel.Location = New System.Drawing.Point(7, 9)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(35, 12)
        OrderDateLabel.TabIndex = 224
        OrderDateLabel.Text = "日期:"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusComboBox.Enabled = False
        Me.StatusComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"服务中", "结账中", "已结账", "被注销", "未开单", "报价单", "订货单"})
        Me.StatusComboBox.Location = New System.Drawing.Point(304, 4)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(72, 23)
        Me.StatusComboBox.TabIndex = 223
        Me.StatusComboBox.TabStop = False
        '
        'LabelStrStockName
        '
        Me.LabelStrStockName.AutoSize = True
        Me.LabelStrStockName.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.LabelStrStockName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelStrStockName.Location = New System.Drawing.Point(734, 9)
        Me.LabelStrStockName.Name = "LabelStrStockName"
        Me.LabelStrStockName.Size = New System.Drawing.Size(33, 11)
        Me.LabelStrStockName.TabIndex = 232
        Me.LabelStrStockName.Text = "库位:"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBoxStatus.Location = New System.Drawing.Point(304, 5)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(67, 21)
        Me.TextBoxStatus.TabIndex = 234
        '
        'Label_Status
        '
        Me.Label_Status.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_Status.Location = New System.Drawing.Point(561, 9)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(5, 5)
        Me.Label_Status.TabIndex = 235
        Me.Label_Status.Text = "Label15"
        '
        'FacturaID2TextBox
        '
        Me.FacturaID2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FacturaID2TextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaID2TextBox.Location = New System.Drawing.Point(668, 5)
        Me.FacturaID2TextBox.Name = "FacturaID2TextBox"
        Me.FacturaID2TextBox.ReadOnly = True
        Me.FacturaID2TextBox.Size = New System.Drawing.Size(62, 21)
        Me.FacturaID2TextBox.TabIndex = 237
        Me.FacturaID2TextBox.TabStop = False
        '
        'ComboBoxAlmacen
        '
        Me.ComboBoxAlmacen.DisplayMember = "stock_ID"
        Me.ComboBoxAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxAlmacen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ComboBoxAlmacen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxAlmacen.FormattingEnabled = True
        Me.ComboBoxAlmacen.Location = New System.Drawing.Point(773, 2)
        Me.ComboBoxAlmacen.Name = "ComboBoxAlmacen"
        Me.ComboBoxAlmacen.Size = New System.Drawing.Size(123, 23)
        Me.ComboBoxAlmacen.TabIndex = 242
        Me.ComboBoxAlmacen.TabStop = False
        Me.ComboBoxAlmacen.ValueMember = "id"
        '
        'Uc单据信息
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ComboBoxAlmacen)
        Me.Controls.Add(Me.PictureBoxNoShowOID)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.ButtonChgDate)
        Me.Controls.Add(Me.LabelFacOffice)
        Me.Controls.Add(Me.Label_CID)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(LabelStrAlbaranID)
        Me.Controls.Add(Me.LabelCustomer)
        Me.Controls.Add(LabelStrFacturaID)
        Me.Controls.Add(Me.OrderDateDateTimePicker)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.LabelStrStockName)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.FacturaID2TextBox)
        Me.Name = "Uc单据信息"
        Me.Size = New System.Drawing.Size(907, 33)
        CType(Me.PictureBoxNoShowOID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxNoShowOID As System.Windows.Forms.PictureBox
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.Label
    Friend WithEvents ButtonChgDate As System.Windows.Forms.Button
    Friend WithEvents LabelFacOffice As System.Windows.Forms.Label
    Friend WithEvents Label_CID As System.Windows.Forms.Label
    Friend WithEvents LabelCustomer As System.Windows.Forms.Label
    Friend WithEvents OrderDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaranIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LabelStrStockName As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.Label
    Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents FacturaID2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAlmacen As System.Windows.Forms.ComboBox
End Class
