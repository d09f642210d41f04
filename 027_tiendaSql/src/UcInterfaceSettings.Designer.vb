Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcInterfaceSettings
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.CheckBox138 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel高级销售员提成 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox广告副屏 = New System.Windows.Forms.CheckBox()
        Me.CheckBox高级销售员提成 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel单一商品多条码 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel广告副屏 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxWeb授权二维码 = New System.Windows.Forms.CheckBox()
        Me.LinkLabelWeb授权二维码 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox单一商品多条码 = New System.Windows.Forms.CheckBox()
        Me.CheckBox停车票 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel订货单分批发货 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel停车票 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox订货单分批发货 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel刷新读取接口授权 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel价格对比 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel使用优惠券 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel多发票序列 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel单据多次编辑查询 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Checked = My.MySettings.Default.exSalesRecord
        Me.CheckBox138.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exSalesRecord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox138.Location = New System.Drawing.Point(12, 14)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox138.TabIndex = 0
        Me.CheckBox138.Text = "销售登记表"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'LinkLabel高级销售员提成
        '
        Me.LinkLabel高级销售员提成.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel高级销售员提成.Location = New System.Drawing.Point(16, 172)
        Me.LinkLabel高级销售员提成.Name = "LinkLabel高级销售员提成"
        Me.LinkLabel高级销售员提成.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel高级销售员提成.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel高级销售员提成.TabIndex = 222
        Me.LinkLabel高级销售员提成.TabStop = True
        Me.LinkLabel高级销售员提成.Tag = ""
        Me.LinkLabel高级销售员提成.Text = "高级销售员提成"
        Me.LinkLabel高级销售员提成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox广告副屏
        '
        Me.CheckBox广告副屏.AutoSize = True
        Me.CheckBox广告副屏.Checked = My.MySettings.Default.exMonitor
        Me.CheckBox广告副屏.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exMonitor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox广告副屏.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox广告副屏.Location = New System.Drawing.Point(239, 77)
        Me.CheckBox广告副屏.Name = "CheckBox广告副屏"
        Me.CheckBox广告副屏.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox广告副屏.TabIndex = 1
        Me.CheckBox广告副屏.Text = "启用"
        Me.CheckBox广告副屏.UseVisualStyleBackColor = True
        '
        'CheckBox高级销售员提成
        '
        Me.CheckBox高级销售员提成.AutoSize = True
        Me.CheckBox高级销售员提成.Checked = My.MySettings.Default.ex105
        Me.CheckBox高级销售员提成.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ex105", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox高级销售员提成.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox高级销售员提成.Location = New System.Drawing.Point(239, 177)
        Me.CheckBox高级销售员提成.Name = "CheckBox高级销售员提成"
        Me.CheckBox高级销售员提成.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox高级销售员提成.TabIndex = 221
        Me.CheckBox高级销售员提成.Text = "启用"
        Me.CheckBox高级销售员提成.UseVisualStyleBackColor = True
        '
        'LinkLabel单一商品多条码
        '
        Me.LinkLabel单一商品多条码.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel单一商品多条码.Location = New System.Drawing.Point(16, 147)
        Me.LinkLabel单一商品多条码.Name = "LinkLabel单一商品多条码"
        Me.LinkLabel单一商品多条码.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel单一商品多条码.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel单一商品多条码.TabIndex = 219
        Me.LinkLabel单一商品多条码.TabStop = True
        Me.LinkLabel单一商品多条码.Tag = ""
        Me.LinkLabel单一商品多条码.Text = "单一商品多条码"
        Me.LinkLabel单一商品多条码.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel广告副屏
        '
        Me.LinkLabel广告副屏.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel广告副屏.Location = New System.Drawing.Point(16, 72)
        Me.LinkLabel广告副屏.Name = "LinkLabel广告副屏"
        Me.LinkLabel广告副屏.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel广告副屏.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel广告副屏.TabIndex = 3
        Me.LinkLabel广告副屏.TabStop = True
        Me.LinkLabel广告副屏.Tag = ""
        Me.LinkLabel广告副屏.Text = "广告副屏"
        Me.LinkLabel广告副屏.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxWeb授权二维码
        '
        Me.CheckBoxWeb授权二维码.AutoSize = True
        Me.CheckBoxWeb授权二维码.Checked = My.MySettings.Default.exWebAutCode
        Me.CheckBoxWeb授权二维码.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exWebAutCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxWeb授权二维码.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxWeb授权二维码.Location = New System.Drawing.Point(12, 39)
        Me.CheckBoxWeb授权二维码.Name = "CheckBoxWeb授权二维码"
        Me.CheckBoxWeb授权二维码.Size = New System.Drawing.Size(102, 16)
        Me.CheckBoxWeb授权二维码.TabIndex = 4
        Me.CheckBoxWeb授权二维码.Text = "Web授权二维码"
        Me.CheckBoxWeb授权二维码.UseVisualStyleBackColor = True
        '
        'LinkLabelWeb授权二维码
        '
        Me.LinkLabelWeb授权二维码.AutoSize = True
        Me.LinkLabelWeb授权二维码.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabelWeb授权二维码.Location = New System.Drawing.Point(143, 41)
        Me.LinkLabelWeb授权二维码.Name = "LinkLabelWeb授权二维码"
        Me.LinkLabelWeb授权二维码.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabelWeb授权二维码.TabIndex = 5
        Me.LinkLabelWeb授权二维码.TabStop = True
        Me.LinkLabelWeb授权二维码.Tag = "101"
        Me.LinkLabelWeb授权二维码.Text = "激活"
        Me.LinkLabelWeb授权二维码.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox单一商品多条码
        '
        Me.CheckBox单一商品多条码.AutoSize = True
        Me.CheckBox单一商品多条码.Checked = My.MySettings.Default.exMultiBarcodes
        Me.CheckBox单一商品多条码.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exMultiBarcodes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox单一商品多条码.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox单一商品多条码.Location = New System.Drawing.Point(239, 152)
        Me.CheckBox单一商品多条码.Name = "CheckBox单一商品多条码"
        Me.CheckBox单一商品多条码.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox单一商品多条码.TabIndex = 218
        Me.CheckBox单一商品多条码.Text = "启用"
        Me.CheckBox单一商品多条码.UseVisualStyleBackColor = True
        '
        'CheckBox停车票
        '
        Me.CheckBox停车票.AutoSize = True
        Me.CheckBox停车票.Checked = My.MySettings.Default.exParkingSystem
        Me.CheckBox停车票.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exParkingSystem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox停车票.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox停车票.Location = New System.Drawing.Point(239, 102)
        Me.CheckBox停车票.Name = "CheckBox停车票"
        Me.CheckBox停车票.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox停车票.TabIndex = 214
        Me.CheckBox停车票.Text = "启用"
        Me.CheckBox停车票.UseVisualStyleBackColor = True
        '
        'LinkLabel订货单分批发货
        '
        Me.LinkLabel订货单分批发货.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel订货单分批发货.Location = New System.Drawing.Point(16, 122)
        Me.LinkLabel订货单分批发货.Name = "LinkLabel订货单分批发货"
        Me.LinkLabel订货单分批发货.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel订货单分批发货.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel订货单分批发货.TabIndex = 217
        Me.LinkLabel订货单分批发货.TabStop = True
        Me.LinkLabel订货单分批发货.Tag = ""
        Me.LinkLabel订货单分批发货.Text = "订单分批发货"
        Me.LinkLabel订货单分批发货.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel停车票
        '
        Me.LinkLabel停车票.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel停车票.Location = New System.Drawing.Point(16, 97)
        Me.LinkLabel停车票.Name = "LinkLabel停车票"
        Me.LinkLabel停车票.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel停车票.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel停车票.TabIndex = 216
        Me.LinkLabel停车票.TabStop = True
        Me.LinkLabel停车票.Tag = ""
        Me.LinkLabel停车票.Text = "停车票"
        Me.LinkLabel停车票.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox订货单分批发货
        '
        Me.CheckBox订货单分批发货.AutoSize = True
        Me.CheckBox订货单分批发货.Checked = My.MySettings.Default.exOrderBatchSent
        Me.CheckBox订货单分批发货.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exOrderBatchSent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox订货单分批发货.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox订货单分批发货.Location = New System.Drawing.Point(239, 127)
        Me.CheckBox订货单分批发货.Name = "CheckBox订货单分批发货"
        Me.CheckBox订货单分批发货.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox订货单分批发货.TabIndex = 215
        Me.CheckBox订货单分批发货.Text = "启用"
        Me.CheckBox订货单分批发货.UseVisualStyleBackColor = True
        '
        'LinkLabel刷新读取接口授权
        '
        Me.LinkLabel刷新读取接口授权.AutoSize = True
        Me.LinkLabel刷新读取接口授权.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel刷新读取接口授权.Location = New System.Drawing.Point(513, 14)
        Me.LinkLabel刷新读取接口授权.Name = "LinkLabel刷新读取接口授权"
        Me.LinkLabel刷新读取接口授权.Size = New System.Drawing.Size(41, 12)
        Me.LinkLabel刷新读取接口授权.TabIndex = 225
        Me.LinkLabel刷新读取接口授权.TabStop = True
        Me.LinkLabel刷新读取接口授权.Text = "[刷新]"
        Me.LinkLabel刷新读取接口授权.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel价格对比
        '
        Me.LinkLabel价格对比.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel价格对比.Location = New System.Drawing.Point(16, 197)
        Me.LinkLabel价格对比.Name = "LinkLabel价格对比"
        Me.LinkLabel价格对比.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel价格对比.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel价格对比.TabIndex = 227
        Me.LinkLabel价格对比.TabStop = True
        Me.LinkLabel价格对比.Tag = ""
        Me.LinkLabel价格对比.Text = "价格对比"
        Me.LinkLabel价格对比.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel使用优惠券
        '
        Me.LinkLabel使用优惠券.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel使用优惠券.Location = New System.Drawing.Point(16, 222)
        Me.LinkLabel使用优惠券.Name = "LinkLabel使用优惠券"
        Me.LinkLabel使用优惠券.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel使用优惠券.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel使用优惠券.TabIndex = 227
        Me.LinkLabel使用优惠券.TabStop = True
        Me.LinkLabel使用优惠券.Tag = ""
        Me.LinkLabel使用优惠券.Text = "使用优惠券"
        Me.LinkLabel使用优惠券.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel多发票序列
        '
        Me.LinkLabel多发票序列.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel多发票序列.Location = New System.Drawing.Point(16, 247)
        Me.LinkLabel多发票序列.Name = "LinkLabel多发票序列"
        Me.LinkLabel多发票序列.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel多发票序列.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel多发票序列.TabIndex = 227
        Me.LinkLabel多发票序列.TabStop = True
        Me.LinkLabel多发票序列.Tag = ""
        Me.LinkLabel多发票序列.Text = "多发票序列"
        Me.LinkLabel多发票序列.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel单据多次编辑查询
        '
        Me.LinkLabel单据多次编辑查询.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel单据多次编辑查询.Location = New System.Drawing.Point(16, 272)
        Me.LinkLabel单据多次编辑查询.Name = "LinkLabel单据多次编辑查询"
        Me.LinkLabel单据多次编辑查询.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel单据多次编辑查询.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel单据多次编辑查询.TabIndex = 227
        Me.LinkLabel单据多次编辑查询.TabStop = True
        Me.LinkLabel单据多次编辑查询.Tag = ""
        Me.LinkLabel单据多次编辑查询.Text = "单据多次编辑查询"
        Me.LinkLabel单据多次编辑查询.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(16, 297)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel1.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel1.TabIndex = 228
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = ""
        Me.LinkLabel1.Text = "单据有限编辑转大票"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(16, 322)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel2.Size = New System.Drawing.Size(276, 26)
        Me.LinkLabel2.TabIndex = 228
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = ""
        Me.LinkLabel2.Text = "云端图片存储"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel3.Location = New System.Drawing.Point(16, 348)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel3.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel3.TabIndex = 228
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Tag = ""
        Me.LinkLabel3.Text = "价格批量更新"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel4.Location = New System.Drawing.Point(16, 373)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel4.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel4.TabIndex = 228
        Me.LinkLabel4.Tag = ""
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel5.Location = New System.Drawing.Point(298, 197)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel5.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel5.TabIndex = 228
        Me.LinkLabel5.Tag = ""
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel6.Location = New System.Drawing.Point(298, 222)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel6.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel6.TabIndex = 228
        Me.LinkLabel6.Tag = ""
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel7.Location = New System.Drawing.Point(298, 247)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel7.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel7.TabIndex = 228
        Me.LinkLabel7.Tag = ""
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel8.Location = New System.Drawing.Point(298, 272)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Padding = New System.Windows.Forms.Padding(2)
        Me.LinkLabel8.Size = New System.Drawing.Size(276, 25)
        Me.LinkLabel8.TabIndex = 228
        Me.LinkLabel8.Tag = ""
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcInterfaceSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.CheckBox广告副屏)
        Me.Controls.Add(Me.CheckBox高级销售员提成)
        Me.Controls.Add(Me.CheckBox单一商品多条码)
        Me.Controls.Add(Me.CheckBox停车票)
        Me.Controls.Add(Me.CheckBox订货单分批发货)
        Me.Controls.Add(Me.LinkLabel刷新读取接口授权)
        Me.Controls.Add(Me.CheckBox138)
        Me.Controls.Add(Me.LinkLabel高级销售员提成)
        Me.Controls.Add(Me.LinkLabel广告副屏)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel单一商品多条码)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.CheckBoxWeb授权二维码)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabelWeb授权二维码)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel订货单分批发货)
        Me.Controls.Add(Me.LinkLabel单据多次编辑查询)
        Me.Controls.Add(Me.LinkLabel停车票)
        Me.Controls.Add(Me.LinkLabel多发票序列)
        Me.Controls.Add(Me.LinkLabel使用优惠券)
        Me.Controls.Add(Me.LinkLabel价格对比)
        Me.Name = "UcInterfaceSettings"
        Me.Size = New System.Drawing.Size(589, 434)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox138 As CheckBox
    Friend WithEvents LinkLabel高级销售员提成 As LinkLabel
    Friend WithEvents CheckBox广告副屏 As CheckBox
    Friend WithEvents CheckBox高级销售员提成 As CheckBox
    Friend WithEvents LinkLabel单一商品多条码 As LinkLabel
    Friend WithEvents LinkLabel广告副屏 As LinkLabel
    Friend WithEvents CheckBoxWeb授权二维码 As CheckBox
    Friend WithEvents LinkLabelWeb授权二维码 As LinkLabel
    Friend WithEvents CheckBox单一商品多条码 As CheckBox
    Friend WithEvents CheckBox停车票 As CheckBox
    Friend WithEvents LinkLabel订货单分批发货 As LinkLabel
    Friend WithEvents LinkLabel停车票 As LinkLabel
    Friend WithEvents CheckBox订货单分批发货 As CheckBox
    Friend WithEvents LinkLabel刷新读取接口授权 As LinkLabel
    Friend WithEvents LinkLabel价格对比 As LinkLabel
    Friend WithEvents LinkLabel使用优惠券 As LinkLabel
    Friend WithEvents LinkLabel多发票序列 As LinkLabel
    Friend WithEvents LinkLabel单据多次编辑查询 As LinkLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel8 As LinkLabel
End Class
End Namespace
