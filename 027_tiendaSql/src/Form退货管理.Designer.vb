Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form退货管理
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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form退货管理))
    Me.LabelDiscountStr = New System.Windows.Forms.Label()
    Me.LabelOrderID = New System.Windows.Forms.Label()
    Me.LabelTotalStr = New System.Windows.Forms.Label()
    Me.LabelTotalTar = New System.Windows.Forms.Label()
    Me.LabelTotalTar1 = New System.Windows.Forms.Label()
    Me.LabelTotalTar1Str = New System.Windows.Forms.Label()
    Me.LabelTotalStr2 = New System.Windows.Forms.Label()
    Me.LabelTotal = New System.Windows.Forms.Label()
    Me.flpSplitTicketCtrl = New System.Windows.Forms.FlowLayoutPanel()
    Me.btnPrn = New System.Windows.Forms.Button()
    Me.btnPaydemo = New System.Windows.Forms.Button()
    Me.btnClose = New System.Windows.Forms.Button()
    Me.btnCode = New System.Windows.Forms.Button()
    Me.TimerLoopChkPatstatus = New System.Windows.Forms.Timer(Me.components)
    Me.TlpMain = New System.Windows.Forms.TableLayoutPanel()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.LabelDate = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.CheckBoxSaleReturns = New System.Windows.Forms.CheckBox()
    Me.flpSplitTicketCtrl.SuspendLayout()
    Me.TlpMain.SuspendLayout()
    Me.SuspendLayout()
    '
    'LabelDiscountStr
    '
    Me.LabelDiscountStr.AutoSize = True
    Me.LabelDiscountStr.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.LabelDiscountStr.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelDiscountStr.Location = New System.Drawing.Point(3, 28)
    Me.LabelDiscountStr.Name = "LabelDiscountStr"
    Me.LabelDiscountStr.Size = New System.Drawing.Size(17, 12)
    Me.LabelDiscountStr.TabIndex = 22
    Me.LabelDiscountStr.Text = "ID"
    '
    'LabelOrderID
    '
    Me.LabelOrderID.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.LabelOrderID.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelOrderID.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelOrderID.Location = New System.Drawing.Point(92, 28)
    Me.LabelOrderID.Name = "LabelOrderID"
    Me.LabelOrderID.Size = New System.Drawing.Size(133, 18)
    Me.LabelOrderID.TabIndex = 21
    Me.LabelOrderID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LabelTotalStr
    '
    Me.LabelTotalStr.AutoSize = True
    Me.LabelTotalStr.Font = New System.Drawing.Font("宋体", 18.0!)
    Me.LabelTotalStr.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotalStr.Location = New System.Drawing.Point(3, 55)
    Me.LabelTotalStr.Name = "LabelTotalStr"
    Me.LabelTotalStr.Size = New System.Drawing.Size(70, 24)
    Me.LabelTotalStr.TabIndex = 23
    Me.LabelTotalStr.Text = "TOTAL"
    '
    'LabelTotalTar
    '
    Me.LabelTotalTar.Font = New System.Drawing.Font("宋体", 18.0!)
    Me.LabelTotalTar.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelTotalTar.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotalTar.Location = New System.Drawing.Point(537, 55)
    Me.LabelTotalTar.Name = "LabelTotalTar"
    Me.LabelTotalTar.Size = New System.Drawing.Size(133, 24)
    Me.LabelTotalTar.TabIndex = 27
    Me.LabelTotalTar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LabelTotalTar1
    '
    Me.LabelTotalTar1.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.LabelTotalTar1.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelTotalTar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotalTar1.Location = New System.Drawing.Point(537, 28)
    Me.LabelTotalTar1.Name = "LabelTotalTar1"
    Me.LabelTotalTar1.Size = New System.Drawing.Size(133, 18)
    Me.LabelTotalTar1.TabIndex = 28
    Me.LabelTotalTar1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LabelTotalTar1Str
    '
    Me.LabelTotalTar1Str.AutoSize = True
    Me.LabelTotalTar1Str.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.LabelTotalTar1Str.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelTotalTar1Str.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotalTar1Str.Location = New System.Drawing.Point(448, 28)
    Me.LabelTotalTar1Str.Name = "LabelTotalTar1Str"
    Me.LabelTotalTar1Str.Size = New System.Drawing.Size(17, 12)
    Me.LabelTotalTar1Str.TabIndex = 29
    Me.LabelTotalTar1Str.Text = "ID"
    '
    'LabelTotalStr2
    '
    Me.LabelTotalStr2.AutoSize = True
    Me.LabelTotalStr2.Font = New System.Drawing.Font("宋体", 18.0!)
    Me.LabelTotalStr2.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelTotalStr2.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotalStr2.Location = New System.Drawing.Point(448, 55)
    Me.LabelTotalStr2.Name = "LabelTotalStr2"
    Me.LabelTotalStr2.Size = New System.Drawing.Size(70, 24)
    Me.LabelTotalStr2.TabIndex = 26
    Me.LabelTotalStr2.Text = "TOTAL"
    '
    'LabelTotal
    '
    Me.LabelTotal.Font = New System.Drawing.Font("宋体", 18.0!)
    Me.LabelTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelTotal.Location = New System.Drawing.Point(92, 55)
    Me.LabelTotal.Name = "LabelTotal"
    Me.LabelTotal.Size = New System.Drawing.Size(133, 24)
    Me.LabelTotal.TabIndex = 24
    Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'flpSplitTicketCtrl
    '
    Me.flpSplitTicketCtrl.Controls.Add(Me.btnPrn)
    Me.flpSplitTicketCtrl.Controls.Add(Me.btnPaydemo)
    Me.flpSplitTicketCtrl.Controls.Add(Me.btnClose)
    Me.flpSplitTicketCtrl.Controls.Add(Me.btnCode)
    Me.flpSplitTicketCtrl.Dock = System.Windows.Forms.DockStyle.Fill
    Me.flpSplitTicketCtrl.Location = New System.Drawing.Point(893, 103)
    Me.flpSplitTicketCtrl.Name = "flpSplitTicketCtrl"
    Me.flpSplitTicketCtrl.Size = New System.Drawing.Size(96, 555)
    Me.flpSplitTicketCtrl.TabIndex = 32
    '
    'btnPrn
    '
    Me.btnPrn.BackColor = System.Drawing.Color.White
    Me.btnPrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnPrn.Font = New System.Drawing.Font("Arial", 11.0!)
    Me.btnPrn.ForeColor = System.Drawing.Color.Black
    Me.btnPrn.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.btnPrn.Location = New System.Drawing.Point(3, 3)
    Me.btnPrn.Name = "btnPrn"
    Me.btnPrn.Size = New System.Drawing.Size(84, 65)
    Me.btnPrn.TabIndex = 1
    Me.btnPrn.Tag = "printTicket:"
    Me.btnPrn.Text = "IMPLIMIR"
    Me.btnPrn.UseVisualStyleBackColor = False
    Me.btnPrn.Visible = False
    '
    'btnPaydemo
    '
    Me.btnPaydemo.BackColor = System.Drawing.Color.White
    Me.btnPaydemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnPaydemo.Font = New System.Drawing.Font("Arial", 11.0!)
    Me.btnPaydemo.ForeColor = System.Drawing.Color.Black
    Me.btnPaydemo.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.btnPaydemo.Location = New System.Drawing.Point(3, 74)
    Me.btnPaydemo.Name = "btnPaydemo"
    Me.btnPaydemo.Size = New System.Drawing.Size(84, 65)
    Me.btnPaydemo.TabIndex = 2
    Me.btnPaydemo.Tag = ""
    Me.btnPaydemo.Text = "COBRAR"
    Me.btnPaydemo.UseVisualStyleBackColor = False
    '
    'btnClose
    '
    Me.btnClose.BackColor = System.Drawing.Color.White
    Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnClose.Font = New System.Drawing.Font("Arial", 11.0!)
    Me.btnClose.ForeColor = System.Drawing.Color.Black
    Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.btnClose.Location = New System.Drawing.Point(3, 145)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(84, 65)
    Me.btnClose.TabIndex = 4
    Me.btnClose.Tag = ""
    Me.btnClose.Text = "SALIR"
    Me.btnClose.UseVisualStyleBackColor = False
    '
    'btnCode
    '
    Me.btnCode.BackColor = System.Drawing.Color.White
    Me.btnCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCode.Font = New System.Drawing.Font("Arial", 11.0!)
    Me.btnCode.ForeColor = System.Drawing.Color.Black
    Me.btnCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.btnCode.Location = New System.Drawing.Point(3, 216)
    Me.btnCode.Name = "btnCode"
    Me.btnCode.Size = New System.Drawing.Size(84, 65)
    Me.btnCode.TabIndex = 5
    Me.btnCode.Tag = "printTicket:"
    Me.btnCode.Text = "CODIGO"
    Me.btnCode.UseVisualStyleBackColor = False
    '
    'TimerLoopChkPatstatus
    '
    Me.TimerLoopChkPatstatus.Interval = 300
    '
    'TlpMain
    '
    Me.TlpMain.ColumnCount = 5
    Me.TlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
    Me.TlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
    Me.TlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
    Me.TlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
    Me.TlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
    Me.TlpMain.Controls.Add(Me.LabelDiscountStr, 0, 1)
    Me.TlpMain.Controls.Add(Me.LabelOrderID, 1, 1)
    Me.TlpMain.Controls.Add(Me.LabelTotalStr, 0, 2)
    Me.TlpMain.Controls.Add(Me.LabelTotalTar, 3, 2)
    Me.TlpMain.Controls.Add(Me.LabelTotalTar1, 3, 1)
    Me.TlpMain.Controls.Add(Me.LabelTotalTar1Str, 2, 1)
    Me.TlpMain.Controls.Add(Me.LabelTotalStr2, 2, 2)
    Me.TlpMain.Controls.Add(Me.LabelTotal, 1, 2)
    Me.TlpMain.Controls.Add(Me.flpSplitTicketCtrl, 4, 3)
    Me.TlpMain.Controls.Add(Me.Label1, 0, 0)
    Me.TlpMain.Controls.Add(Me.LabelDate, 1, 0)
    Me.TlpMain.Controls.Add(Me.Label2, 3, 0)
    Me.TlpMain.Controls.Add(Me.CheckBoxSaleReturns, 4, 0)
    Me.TlpMain.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TlpMain.Location = New System.Drawing.Point(0, 0)
    Me.TlpMain.Name = "TlpMain"
    Me.TlpMain.RowCount = 5
    Me.TlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
    Me.TlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
    Me.TlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
    Me.TlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TlpMain.Size = New System.Drawing.Size(992, 681)
    Me.TlpMain.TabIndex = 34
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Label1.Location = New System.Drawing.Point(3, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(35, 12)
    Me.Label1.TabIndex = 33
    Me.Label1.Text = "Fecha"
    '
    'LabelDate
    '
    Me.LabelDate.Font = New System.Drawing.Font("宋体", 9.0!)
    Me.LabelDate.ForeColor = System.Drawing.Color.OrangeRed
    Me.LabelDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.LabelDate.Location = New System.Drawing.Point(92, 0)
    Me.LabelDate.Name = "LabelDate"
    Me.LabelDate.Size = New System.Drawing.Size(133, 18)
    Me.LabelDate.TabIndex = 34
    Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
    Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Label2.Location = New System.Drawing.Point(537, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(130, 21)
    Me.Label2.TabIndex = 33
    Me.Label2.Text = "Devolución"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CheckBoxSaleReturns
    '
    Me.CheckBoxSaleReturns.AutoSize = True
    Me.CheckBoxSaleReturns.Checked = My.MySettings.Default.SaleReturns
    Me.CheckBoxSaleReturns.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SaleReturns", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.CheckBoxSaleReturns.ForeColor = System.Drawing.Color.RosyBrown
    Me.CheckBoxSaleReturns.Location = New System.Drawing.Point(893, 3)
    Me.CheckBoxSaleReturns.Name = "CheckBoxSaleReturns"
    Me.CheckBoxSaleReturns.Size = New System.Drawing.Size(84, 16)
    Me.CheckBoxSaleReturns.TabIndex = 35
    Me.CheckBoxSaleReturns.Text = "主界面显示"
    Me.CheckBoxSaleReturns.UseVisualStyleBackColor = True
    '
    'Form退货管理
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(992, 681)
    Me.Controls.Add(Me.TlpMain)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Form退货管理"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Form退货管理"
    Me.flpSplitTicketCtrl.ResumeLayout(False)
    Me.TlpMain.ResumeLayout(False)
    Me.TlpMain.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents LabelDiscountStr As Label
  Friend WithEvents LabelOrderID As Label
  Friend WithEvents LabelTotalStr As Label
  Friend WithEvents LabelTotalTar As Label
  Friend WithEvents LabelTotalTar1 As Label
  Friend WithEvents LabelTotalTar1Str As Label
  Friend WithEvents LabelTotalStr2 As Label
  Friend WithEvents LabelTotal As Label
  Friend WithEvents flpSplitTicketCtrl As FlowLayoutPanel
  Friend WithEvents btnPrn As Button
  Friend WithEvents btnPaydemo As Button
  Friend WithEvents btnClose As Button
  Friend WithEvents TimerLoopChkPatstatus As Timer
  Friend WithEvents TlpMain As TableLayoutPanel
  Friend WithEvents btnCode As Button
  Friend WithEvents Label1 As Label
  Friend WithEvents LabelDate As Label
  Friend WithEvents Label2 As Label
  Friend WithEvents CheckBoxSaleReturns As CheckBox
End Class
End Namespace
