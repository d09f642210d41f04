<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcSelectDate
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.DateComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.CheckBoxAllDates = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DatebtnExportExcel = New System.Windows.Forms.Button()
        Me.DatebtnSearch = New System.Windows.Forms.Button()
        Me.DateComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DateComboBox2 = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.DateBarbtnCus1 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.DateBarbtnCus2 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.DateBarbtnCus3 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.DateBarbtnCus4 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.DateCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(231, 4)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF_end.TabIndex = 51
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(127, 4)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerMonthF.TabIndex = 49
        '
        'DateComboBoxMes
        '
        Me.DateComboBoxMes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateComboBoxMes.DropDownWidth = 120
        Me.DateComboBoxMes.FormattingEnabled = True
        Me.DateComboBoxMes.Location = New System.Drawing.Point(57, 5)
        Me.DateComboBoxMes.Name = "DateComboBoxMes"
        Me.DateComboBoxMes.Size = New System.Drawing.Size(64, 20)
        Me.DateComboBoxMes.TabIndex = 78
        '
        'CheckBoxAllDates
        '
        Me.CheckBoxAllDates.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBoxAllDates.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxAllDates.Location = New System.Drawing.Point(335, 5)
        Me.CheckBoxAllDates.Name = "CheckBoxAllDates"
        Me.CheckBoxAllDates.Size = New System.Drawing.Size(90, 20)
        Me.CheckBoxAllDates.TabIndex = 75
        Me.CheckBoxAllDates.Text = "全部时间段"
        Me.CheckBoxAllDates.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(3, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "月份"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DatebtnExportExcel
        '
        Me.DatebtnExportExcel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DatebtnExportExcel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DatebtnExportExcel.Location = New System.Drawing.Point(812, 0)
        Me.DatebtnExportExcel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DatebtnExportExcel.Name = "DatebtnExportExcel"
        Me.DatebtnExportExcel.Size = New System.Drawing.Size(82, 30)
        Me.DatebtnExportExcel.TabIndex = 231
        Me.DatebtnExportExcel.Text = "Excel"
        Me.DatebtnExportExcel.UseVisualStyleBackColor = True
        '
        'DatebtnSearch
        '
        Me.DatebtnSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DatebtnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DatebtnSearch.Location = New System.Drawing.Point(460, 0)
        Me.DatebtnSearch.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DatebtnSearch.Name = "DatebtnSearch"
        Me.DatebtnSearch.Size = New System.Drawing.Size(82, 30)
        Me.DatebtnSearch.TabIndex = 230
        Me.DatebtnSearch.Text = "查询"
        Me.DatebtnSearch.UseVisualStyleBackColor = True
        '
        'DateComboBox1
        '
        Me.DateComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateComboBox1.FormattingEnabled = True
        Me.DateComboBox1.Location = New System.Drawing.Point(988, 5)
        Me.DateComboBox1.Name = "DateComboBox1"
        Me.DateComboBox1.Size = New System.Drawing.Size(82, 20)
        Me.DateComboBox1.TabIndex = 232
        Me.DateComboBox1.Visible = False
        '
        'DateCheckBox1
        '
        Me.DateCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateCheckBox1.AutoSize = True
        Me.DateCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DateCheckBox1.Location = New System.Drawing.Point(1164, 8)
        Me.DateCheckBox1.Name = "DateCheckBox1"
        Me.DateCheckBox1.Size = New System.Drawing.Size(25, 13)
        Me.DateCheckBox1.TabIndex = 233
        Me.DateCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateCheckBox1.UseVisualStyleBackColor = True
        Me.DateCheckBox1.Visible = False
        '
        'DateComboBox2
        '
        Me.DateComboBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateComboBox2.FormattingEnabled = True
        Me.DateComboBox2.Location = New System.Drawing.Point(1076, 5)
        Me.DateComboBox2.Name = "DateComboBox2"
        Me.DateComboBox2.Size = New System.Drawing.Size(82, 20)
        Me.DateComboBox2.TabIndex = 234
        Me.DateComboBox2.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateComboBoxMes)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateTimePickerMonthF)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxAllDates)
        Me.FlowLayoutPanel1.Controls.Add(Me.StatusLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.DatebtnSearch)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateBarbtnCus1)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateBarbtnCus2)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateBarbtnCus3)
        Me.FlowLayoutPanel1.Controls.Add(Me.DatebtnExportExcel)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateBarbtnCus4)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateComboBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateComboBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateCheckBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.DateCheckBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnApply)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1396, 30)
        Me.FlowLayoutPanel1.TabIndex = 235
        '
        'DateBarbtnCus1
        '
        Me.DateBarbtnCus1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateBarbtnCus1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateBarbtnCus1.Location = New System.Drawing.Point(548, 0)
        Me.DateBarbtnCus1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DateBarbtnCus1.Name = "DateBarbtnCus1"
        Me.DateBarbtnCus1.Size = New System.Drawing.Size(82, 30)
        Me.DateBarbtnCus1.TabIndex = 238
        Me.DateBarbtnCus1.Text = "选择客户"
        Me.DateBarbtnCus1.UseVisualStyleBackColor = True
        Me.DateBarbtnCus1.Visible = False
        '
        'DateBarbtnCus2
        '
        Me.DateBarbtnCus2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateBarbtnCus2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateBarbtnCus2.Location = New System.Drawing.Point(636, 0)
        Me.DateBarbtnCus2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DateBarbtnCus2.Name = "DateBarbtnCus2"
        Me.DateBarbtnCus2.Size = New System.Drawing.Size(82, 30)
        Me.DateBarbtnCus2.TabIndex = 239
        Me.DateBarbtnCus2.Text = "打印"
        Me.DateBarbtnCus2.UseVisualStyleBackColor = True
        Me.DateBarbtnCus2.Visible = False
        '
        'DateBarbtnCus3
        '
        Me.DateBarbtnCus3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateBarbtnCus3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateBarbtnCus3.Location = New System.Drawing.Point(724, 0)
        Me.DateBarbtnCus3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DateBarbtnCus3.Name = "DateBarbtnCus3"
        Me.DateBarbtnCus3.Size = New System.Drawing.Size(82, 30)
        Me.DateBarbtnCus3.TabIndex = 240
        Me.DateBarbtnCus3.Text = "打开单据"
        Me.DateBarbtnCus3.UseVisualStyleBackColor = True
        Me.DateBarbtnCus3.Visible = False
        '
        'DateBarbtnCus4
        '
        Me.DateBarbtnCus4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateBarbtnCus4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateBarbtnCus4.Location = New System.Drawing.Point(900, 0)
        Me.DateBarbtnCus4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DateBarbtnCus4.Name = "DateBarbtnCus4"
        Me.DateBarbtnCus4.Size = New System.Drawing.Size(82, 30)
        Me.DateBarbtnCus4.TabIndex = 241
        Me.DateBarbtnCus4.Text = "复制"
        Me.DateBarbtnCus4.UseVisualStyleBackColor = True
        Me.DateBarbtnCus4.Visible = False
        '
        'DateCheckBox2
        '
        Me.DateCheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DateCheckBox2.AutoSize = True
        Me.DateCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DateCheckBox2.Location = New System.Drawing.Point(1195, 8)
        Me.DateCheckBox2.Name = "DateCheckBox2"
        Me.DateCheckBox2.Size = New System.Drawing.Size(25, 13)
        Me.DateCheckBox2.TabIndex = 236
        Me.DateCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateCheckBox2.UseVisualStyleBackColor = True
        Me.DateCheckBox2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox3.Location = New System.Drawing.Point(1226, 8)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(25, 13)
        Me.CheckBox3.TabIndex = 237
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'btnApply
        '
        Me.btnApply.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnApply.Location = New System.Drawing.Point(1257, 0)
        Me.btnApply.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(82, 30)
        Me.btnApply.TabIndex = 235
        Me.btnApply.Text = "应用"
        Me.btnApply.UseVisualStyleBackColor = True
        Me.btnApply.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(431, 9)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(23, 12)
        Me.StatusLabel.TabIndex = 242
        Me.StatusLabel.Text = "***"
        '
        'UcSelectDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "UcSelectDate"
        Me.Size = New System.Drawing.Size(1396, 30)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents DateTimePickerMonthF_end As DateTimePicker
    Public WithEvents DateTimePickerMonthF As DateTimePicker
    Public WithEvents DateComboBoxMes As ComboBox
    Friend WithEvents Label3 As Label
    Public WithEvents CheckBoxAllDates As CheckBox
    Public WithEvents DatebtnExportExcel As Button
    Public WithEvents DatebtnSearch As Button
    Public WithEvents DateComboBox1 As ComboBox
    Public WithEvents DateCheckBox1 As CheckBox
    Public WithEvents DateComboBox2 As ComboBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Public WithEvents btnApply As Button
    Public WithEvents DateCheckBox2 As CheckBox
    Public WithEvents CheckBox3 As CheckBox
    Public WithEvents DateBarbtnCus1 As Forms.RoundButton
    Public WithEvents DateBarbtnCus2 As Forms.RoundButton
    Public WithEvents DateBarbtnCus3 As Forms.RoundButton
    Public WithEvents DateBarbtnCus4 As Forms.RoundButton
    Public WithEvents StatusLabel As Label
End Class
