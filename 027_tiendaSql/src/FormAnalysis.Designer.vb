Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormAnalysis
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        dgv区域分析 = New DataGridView()
        MenuStrip1 = New MenuStrip()
        ToolStripTextBox1 = New ToolStripTextBox()
        ToolStripMenuItem1 = New ToolStripMenuItem()
        合并ToolStripMenuItem = New ToolStripMenuItem()
        StatusStrip1 = New StatusStrip()
        LabelMessage = New ToolStripStatusLabel()
        UcSelectDate1 = New DORVOLIO.uc.nf.UcSelectDate()
        CType(dgv区域分析, System.ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        StatusStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' dgv区域分析
        ' 
        dgv区域分析.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgv区域分析.Dock = DockStyle.Fill
        dgv区域分析.Location = New Point(0, 30)
        dgv区域分析.Name = "dgv区域分析"
        dgv区域分析.RowHeadersWidth = 23
        dgv区域分析.RowTemplate.Height = 23
        dgv区域分析.Size = New Size(800, 398)
        dgv区域分析.TabIndex = 0
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Dock = DockStyle.None
        MenuStrip1.Items.AddRange(New ToolStripItem() {ToolStripTextBox1, ToolStripMenuItem1})
        MenuStrip1.Location = New Point(607, 2)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(154, 27)
        MenuStrip1.TabIndex = 11
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' ToolStripTextBox1
        ' 
        ToolStripTextBox1.Name = "ToolStripTextBox1"
        ToolStripTextBox1.Size = New Size(100, 23)
        ' 
        ' ToolStripMenuItem1
        ' 
        ToolStripMenuItem1.DropDownItems.AddRange(New ToolStripItem() {合并ToolStripMenuItem})
        ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        ToolStripMenuItem1.Size = New Size(44, 23)
        ToolStripMenuItem1.Text = "选项"
        ' 
        ' 合并ToolStripMenuItem
        ' 
        合并ToolStripMenuItem.Checked = True
        合并ToolStripMenuItem.CheckState = CheckState.Checked
        合并ToolStripMenuItem.Name = "合并ToolStripMenuItem"
        合并ToolStripMenuItem.Size = New Size(180, 22)
        合并ToolStripMenuItem.Text = "合并"
        ' 
        ' StatusStrip1
        ' 
        StatusStrip1.Items.AddRange(New ToolStripItem() {LabelMessage})
        StatusStrip1.Location = New Point(0, 428)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Size = New Size(800, 22)
        StatusStrip1.TabIndex = 25
        StatusStrip1.Text = "StatusStrip1"
        ' 
        ' LabelMessage
        ' 
        LabelMessage.Name = "LabelMessage"
        LabelMessage.Size = New Size(0, 17)
        ' 
        ' UcSelectDate1
        ' 
        UcSelectDate1.BorderStyle = BorderStyle.FixedSingle
        UcSelectDate1.Dock = DockStyle.Top
        UcSelectDate1.Location = New Point(0, 0)
        UcSelectDate1.Name = "UcSelectDate1"
        UcSelectDate1.Size = New Size(800, 30)
        UcSelectDate1.TabIndex = 26
        ' 
        ' FormAnalysis
        ' 
        AutoScaleDimensions = New SizeF(6.0F, 12.0F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(800, 450)
        Controls.Add(MenuStrip1)
        Controls.Add(dgv区域分析)
        Controls.Add(UcSelectDate1)
        Controls.Add(StatusStrip1)
        MainMenuStrip = MenuStrip1
        Name = "FormAnalysis"
        Text = "区域分析"
        CType(dgv区域分析, System.ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents dgv区域分析 As DataGridView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 合并ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelMessage As ToolStripStatusLabel
    Friend WithEvents UcSelectDate1 As DORVOLIO.uc.nf.UcSelectDate
End Class
End Namespace
