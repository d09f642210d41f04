Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormOrderTest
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.NumQty = New System.Windows.Forms.NumericUpDown()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonReload = New System.Windows.Forms.Button()
        Me.NumOrderID = New System.Windows.Forms.NumericUpDown()
        Me.UcOrderDetails1 = New tienda_Sql.UcOrderDetails()
        Me.FindProduct1 = New tienda_Sql.UcFindProduct()
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.NumQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumOrderID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Location = New System.Drawing.Point(45, 12)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(214, 21)
        Me.TextBoxFind.TabIndex = 1
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(436, 9)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAdd.TabIndex = 3
        Me.ButtonAdd.Text = "+"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'NumQty
        '
        Me.NumQty.Location = New System.Drawing.Point(283, 12)
        Me.NumQty.Name = "NumQty"
        Me.NumQty.Size = New System.Drawing.Size(120, 21)
        Me.NumQty.TabIndex = 4
        Me.NumQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumQty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Location = New System.Drawing.Point(537, 9)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRemove.TabIndex = 5
        Me.ButtonRemove.Text = "-"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(641, 9)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSave.TabIndex = 6
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonReload
        '
        Me.ButtonReload.Location = New System.Drawing.Point(739, 9)
        Me.ButtonReload.Name = "ButtonReload"
        Me.ButtonReload.Size = New System.Drawing.Size(75, 23)
        Me.ButtonReload.TabIndex = 7
        Me.ButtonReload.Text = "Reload"
        Me.ButtonReload.UseVisualStyleBackColor = True
        '
        'NumOrderID
        '
        Me.NumOrderID.Location = New System.Drawing.Point(45, 59)
        Me.NumOrderID.Maximum = New Decimal(New Integer() {65535353, 0, 0, 0})
        Me.NumOrderID.Name = "NumOrderID"
        Me.NumOrderID.Size = New System.Drawing.Size(120, 21)
        Me.NumOrderID.TabIndex = 8
        Me.NumOrderID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumOrderID.Value = New Decimal(New Integer() {3310, 0, 0, 0})
        '
        'UcOrderDetails1
        '
        Me.UcOrderDetails1.Location = New System.Drawing.Point(58, 98)
        Me.UcOrderDetails1.Name = "UcOrderDetails1"
        Me.UcOrderDetails1.Size = New System.Drawing.Size(618, 318)
        Me.UcOrderDetails1.TabIndex = 2
        '
        'FindProduct1
        '
        Me.FindProduct1.Location = New System.Drawing.Point(45, 474)
        Me.FindProduct1.Name = "FindProduct1"
        Me.FindProduct1.Size = New System.Drawing.Size(631, 51)
        Me.FindProduct1.TabIndex = 0
        '
        'ButtonTest
        '
        Me.ButtonTest.Location = New System.Drawing.Point(739, 56)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTest.TabIndex = 9
        Me.ButtonTest.Text = "TEst"
        Me.ButtonTest.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonTest.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(183, 56)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(367, 23)
        Me.ProgressBar1.TabIndex = 10
        '
        'FormOrderTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 557)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonTest)
        Me.Controls.Add(Me.NumOrderID)
        Me.Controls.Add(Me.ButtonReload)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonRemove)
        Me.Controls.Add(Me.NumQty)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.UcOrderDetails1)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.FindProduct1)
        Me.Name = "FormOrderTest"
        Me.Text = "FormOrderTest"
        CType(Me.NumQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumOrderID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FindProduct1 As UcFindProduct
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents UcOrderDetails1 As UcOrderDetails
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents NumQty As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonReload As System.Windows.Forms.Button
    Friend WithEvents NumOrderID As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
End Namespace
