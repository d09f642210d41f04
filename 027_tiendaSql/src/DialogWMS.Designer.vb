Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DialogWMS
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.RadioButtonMoveFromOtherStockID = New System.Windows.Forms.RadioButton()
        Me.RadioButtonChangeStocktoMaxNowStock = New System.Windows.Forms.RadioButton()
        Me.RadioButtonForceDoIt = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelUinStock = New System.Windows.Forms.Label()
        Me.RadioButtonOtherStockID = New System.Windows.Forms.RadioButton()
        Me.LabelTotalStock = New System.Windows.Forms.Label()
        Me.LabelStockName = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelOrderUni = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(265, 367)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(189, 54)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 8)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 37)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(97, 8)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(88, 37)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'RadioButtonMoveFromOtherStockID
        '
        Me.RadioButtonMoveFromOtherStockID.AutoSize = True
        Me.RadioButtonMoveFromOtherStockID.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButtonMoveFromOtherStockID.Location = New System.Drawing.Point(46, 198)
        Me.RadioButtonMoveFromOtherStockID.Name = "RadioButtonMoveFromOtherStockID"
        Me.RadioButtonMoveFromOtherStockID.Size = New System.Drawing.Size(138, 20)
        Me.RadioButtonMoveFromOtherStockID.TabIndex = 1
        Me.RadioButtonMoveFromOtherStockID.Text = "从其他库位调货"
        Me.RadioButtonMoveFromOtherStockID.UseVisualStyleBackColor = True
        '
        'RadioButtonChangeStocktoMaxNowStock
        '
        Me.RadioButtonChangeStocktoMaxNowStock.AutoSize = True
        Me.RadioButtonChangeStocktoMaxNowStock.Checked = True
        Me.RadioButtonChangeStocktoMaxNowStock.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButtonChangeStocktoMaxNowStock.Location = New System.Drawing.Point(46, 250)
        Me.RadioButtonChangeStocktoMaxNowStock.Name = "RadioButtonChangeStocktoMaxNowStock"
        Me.RadioButtonChangeStocktoMaxNowStock.Size = New System.Drawing.Size(218, 20)
        Me.RadioButtonChangeStocktoMaxNowStock.TabIndex = 2
        Me.RadioButtonChangeStocktoMaxNowStock.TabStop = True
        Me.RadioButtonChangeStocktoMaxNowStock.Text = "更改数量为本库位最大库存"
        Me.RadioButtonChangeStocktoMaxNowStock.UseVisualStyleBackColor = True
        '
        'RadioButtonForceDoIt
        '
        Me.RadioButtonForceDoIt.AutoSize = True
        Me.RadioButtonForceDoIt.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButtonForceDoIt.Location = New System.Drawing.Point(46, 302)
        Me.RadioButtonForceDoIt.Name = "RadioButtonForceDoIt"
        Me.RadioButtonForceDoIt.Size = New System.Drawing.Size(186, 20)
        Me.RadioButtonForceDoIt.TabIndex = 3
        Me.RadioButtonForceDoIt.Text = "不更改数量，强制销售"
        Me.RadioButtonForceDoIt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "总库存"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "销售数量"
        '
        'LabelUinStock
        '
        Me.LabelUinStock.AutoSize = True
        Me.LabelUinStock.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelUinStock.Location = New System.Drawing.Point(189, 63)
        Me.LabelUinStock.Name = "LabelUinStock"
        Me.LabelUinStock.Size = New System.Drawing.Size(40, 16)
        Me.LabelUinStock.TabIndex = 7
        Me.LabelUinStock.Text = "库存"
        '
        'RadioButtonOtherStockID
        '
        Me.RadioButtonOtherStockID.AutoSize = True
        Me.RadioButtonOtherStockID.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButtonOtherStockID.Location = New System.Drawing.Point(46, 146)
        Me.RadioButtonOtherStockID.Name = "RadioButtonOtherStockID"
        Me.RadioButtonOtherStockID.Size = New System.Drawing.Size(122, 20)
        Me.RadioButtonOtherStockID.TabIndex = 8
        Me.RadioButtonOtherStockID.Text = "选择其他库位"
        Me.RadioButtonOtherStockID.UseVisualStyleBackColor = True
        '
        'LabelTotalStock
        '
        Me.LabelTotalStock.AutoSize = True
        Me.LabelTotalStock.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelTotalStock.Location = New System.Drawing.Point(189, 31)
        Me.LabelTotalStock.Name = "LabelTotalStock"
        Me.LabelTotalStock.Size = New System.Drawing.Size(56, 16)
        Me.LabelTotalStock.TabIndex = 9
        Me.LabelTotalStock.Text = "总库存"
        '
        'LabelStockName
        '
        Me.LabelStockName.AutoSize = True
        Me.LabelStockName.Location = New System.Drawing.Point(354, 67)
        Me.LabelStockName.Name = "LabelStockName"
        Me.LabelStockName.Size = New System.Drawing.Size(53, 12)
        Me.LabelStockName.TabIndex = 10
        Me.LabelStockName.Text = "当前库位"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "当前库位"
        '
        'LabelOrderUni
        '
        Me.LabelOrderUni.AutoSize = True
        Me.LabelOrderUni.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelOrderUni.Location = New System.Drawing.Point(189, 95)
        Me.LabelOrderUni.Name = "LabelOrderUni"
        Me.LabelOrderUni.Size = New System.Drawing.Size(72, 16)
        Me.LabelOrderUni.TabIndex = 12
        Me.LabelOrderUni.Text = "销售数量"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(50, 387)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(65, 12)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "保存为默认"
        '
        'DialogWMS
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(466, 432)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LabelOrderUni)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LabelStockName)
        Me.Controls.Add(Me.LabelTotalStock)
        Me.Controls.Add(Me.RadioButtonOtherStockID)
        Me.Controls.Add(Me.LabelUinStock)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButtonForceDoIt)
        Me.Controls.Add(Me.RadioButtonChangeStocktoMaxNowStock)
        Me.Controls.Add(Me.RadioButtonMoveFromOtherStockID)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogWMS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "警告:总库存未达到目标要求"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents RadioButtonMoveFromOtherStockID As RadioButton
    Friend WithEvents RadioButtonChangeStocktoMaxNowStock As RadioButton
    Friend WithEvents RadioButtonForceDoIt As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelUinStock As Label
    Friend WithEvents RadioButtonOtherStockID As RadioButton
    Friend WithEvents LabelTotalStock As Label
    Friend WithEvents LabelStockName As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents LabelOrderUni As Label
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
End Namespace
