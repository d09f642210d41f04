<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcSearchBar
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SearchBarCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TxtBoxSearch = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.btnSearch = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.btnExportExcel = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.btnBarchPrint = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.SearchBarbtnCus1 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus2 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus3 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus4 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus5 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus6 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.SearchBarbtnCus7 = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.btnAdd = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.btnSave = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.btnDel = New DORVOLIO.uc.nf.Forms.RoundButton()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(552, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(82, 20)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Visible = False
        '
        'SearchBarCheckBox1
        '
        Me.SearchBarCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarCheckBox1.AutoSize = True
        Me.SearchBarCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SearchBarCheckBox1.Location = New System.Drawing.Point(728, 8)
        Me.SearchBarCheckBox1.Name = "SearchBarCheckBox1"
        Me.SearchBarCheckBox1.Size = New System.Drawing.Size(25, 13)
        Me.SearchBarCheckBox1.TabIndex = 5
        Me.SearchBarCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchBarCheckBox1.UseVisualStyleBackColor = True
        Me.SearchBarCheckBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(640, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(82, 20)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Visible = False
        '
        'TxtBoxSearch
        '
        Me.TxtBoxSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtBoxSearch.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBoxSearch.Location = New System.Drawing.Point(3, 3)
        Me.TxtBoxSearch.Name = "TxtBoxSearch"
        Me.TxtBoxSearch.Size = New System.Drawing.Size(250, 24)
        Me.TxtBoxSearch.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.TxtBoxSearch)
        Me.FlowLayoutPanel1.Controls.Add(Me.StatusLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSearch)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnExportExcel)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBarchPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.ComboBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.ComboBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarCheckBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus2)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus3)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus4)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus5)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus6)
        Me.FlowLayoutPanel1.Controls.Add(Me.SearchBarbtnCus7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAdd)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDel)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1641, 30)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(259, 9)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(23, 12)
        Me.StatusLabel.TabIndex = 243
        Me.StatusLabel.Text = "***"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSearch.Location = New System.Drawing.Point(288, 0)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(82, 30)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "查 询"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnExportExcel
        '
        Me.btnExportExcel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnExportExcel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnExportExcel.Location = New System.Drawing.Point(376, 0)
        Me.btnExportExcel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(82, 30)
        Me.btnExportExcel.TabIndex = 2
        Me.btnExportExcel.Text = "Excel"
        Me.btnExportExcel.UseVisualStyleBackColor = True
        '
        'btnBarchPrint
        '
        Me.btnBarchPrint.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnBarchPrint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBarchPrint.Location = New System.Drawing.Point(464, 0)
        Me.btnBarchPrint.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnBarchPrint.Name = "btnBarchPrint"
        Me.btnBarchPrint.Size = New System.Drawing.Size(82, 30)
        Me.btnBarchPrint.TabIndex = 13
        Me.btnBarchPrint.Text = "批量PDF"
        Me.btnBarchPrint.UseVisualStyleBackColor = True
        Me.btnBarchPrint.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox2.Location = New System.Drawing.Point(759, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(25, 13)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox3.Location = New System.Drawing.Point(790, 8)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(25, 13)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'SearchBarbtnCus1
        '
        Me.SearchBarbtnCus1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus1.Location = New System.Drawing.Point(821, 0)
        Me.SearchBarbtnCus1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus1.Name = "SearchBarbtnCus1"
        Me.SearchBarbtnCus1.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus1.TabIndex = 6
        Me.SearchBarbtnCus1.Text = "销售单"
        Me.SearchBarbtnCus1.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus1.Visible = False
        '
        'SearchBarbtnCus2
        '
        Me.SearchBarbtnCus2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus2.Location = New System.Drawing.Point(909, 0)
        Me.SearchBarbtnCus2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus2.Name = "SearchBarbtnCus2"
        Me.SearchBarbtnCus2.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus2.TabIndex = 7
        Me.SearchBarbtnCus2.Text = "进货单"
        Me.SearchBarbtnCus2.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus2.Visible = False
        '
        'SearchBarbtnCus3
        '
        Me.SearchBarbtnCus3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus3.Location = New System.Drawing.Point(997, 0)
        Me.SearchBarbtnCus3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus3.Name = "SearchBarbtnCus3"
        Me.SearchBarbtnCus3.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus3.TabIndex = 14
        Me.SearchBarbtnCus3.Text = "进货单"
        Me.SearchBarbtnCus3.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus3.Visible = False
        '
        'SearchBarbtnCus4
        '
        Me.SearchBarbtnCus4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus4.Location = New System.Drawing.Point(1085, 0)
        Me.SearchBarbtnCus4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus4.Name = "SearchBarbtnCus4"
        Me.SearchBarbtnCus4.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus4.TabIndex = 15
        Me.SearchBarbtnCus4.Text = "进货单"
        Me.SearchBarbtnCus4.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus4.Visible = False
        '
        'SearchBarbtnCus5
        '
        Me.SearchBarbtnCus5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus5.Location = New System.Drawing.Point(1173, 0)
        Me.SearchBarbtnCus5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus5.Name = "SearchBarbtnCus5"
        Me.SearchBarbtnCus5.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus5.TabIndex = 16
        Me.SearchBarbtnCus5.Text = "btn5"
        Me.SearchBarbtnCus5.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus5.Visible = False
        '
        'SearchBarbtnCus6
        '
        Me.SearchBarbtnCus6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus6.Location = New System.Drawing.Point(1261, 0)
        Me.SearchBarbtnCus6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus6.Name = "SearchBarbtnCus6"
        Me.SearchBarbtnCus6.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus6.TabIndex = 17
        Me.SearchBarbtnCus6.Text = "btn6"
        Me.SearchBarbtnCus6.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus6.Visible = False
        '
        'SearchBarbtnCus7
        '
        Me.SearchBarbtnCus7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SearchBarbtnCus7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SearchBarbtnCus7.Location = New System.Drawing.Point(1349, 0)
        Me.SearchBarbtnCus7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SearchBarbtnCus7.Name = "SearchBarbtnCus7"
        Me.SearchBarbtnCus7.Size = New System.Drawing.Size(82, 30)
        Me.SearchBarbtnCus7.TabIndex = 18
        Me.SearchBarbtnCus7.Text = "btn7"
        Me.SearchBarbtnCus7.UseVisualStyleBackColor = True
        Me.SearchBarbtnCus7.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnAdd.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAdd.Location = New System.Drawing.Point(1437, 0)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(51, 30)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "添加"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSave.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSave.Location = New System.Drawing.Point(1494, 0)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(51, 30)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Visible = False
        '
        'btnDel
        '
        Me.btnDel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnDel.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnDel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDel.Location = New System.Drawing.Point(1551, 0)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(51, 30)
        Me.btnDel.TabIndex = 10
        Me.btnDel.Text = "删除"
        Me.btnDel.UseVisualStyleBackColor = True
        Me.btnDel.Visible = False
        '
        'UcSearchBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "UcSearchBar"
        Me.Size = New System.Drawing.Size(1641, 30)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents SearchBarCheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents TxtBoxSearch As System.Windows.Forms.TextBox
    Public WithEvents SearchBarbtnCus1 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents btnExportExcel As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents btnSearch As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus2 As DORVOLIO.uc.nf.Forms.RoundButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents btnAdd As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents btnSave As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents btnDel As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents btnBarchPrint As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus3 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus4 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus5 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus6 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents SearchBarbtnCus7 As DORVOLIO.uc.nf.Forms.RoundButton
    Public WithEvents StatusLabel As System.Windows.Forms.Label

End Class
