Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPIC_Config
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPICcol = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrice2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrder2010PIC_showPrice2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOrderPIC2010_Bulto2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFiterBarcode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxrRemoteStockFiter = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonClose.Location = New System.Drawing.Point(0, 338)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(416, 33)
        Me.ButtonClose.TabIndex = 1080
        Me.ButtonClose.Text = "保   存"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(40, 301)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 12)
        Me.Label1.TabIndex = 1082
        Me.Label1.Text = "说明：4图片下单系统双击图片可打开另一窗口预览"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(40, 229)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox7.TabIndex = 1090
        Me.CheckBox7.Text = "输出货单按条码排列"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = My.MySettings.Default.Order2010PIC_showOfertaNew
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_showOfertaNew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(40, 162)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox4.TabIndex = 1093
        Me.CheckBox4.Text = "显示商品降价/新款"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = My.MySettings.Default.ExpOrderBuBarcode
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ExpOrderBuBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Location = New System.Drawing.Point(40, 273)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox3.TabIndex = 1092
        Me.CheckBox3.Text = "输出货单按条码排列"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = My.MySettings.Default.Order2010PIC_OrderByFamilyIdDesc
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_OrderByFamilyIdDesc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Location = New System.Drawing.Point(40, 251)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(222, 16)
        Me.CheckBox5.TabIndex = 1091
        Me.CheckBox5.Text = "默认显示顺序为1.类别,2.商品ID倒序"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = My.MySettings.Default.Order2010PIC_ColPriceShow
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_ColPriceShow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(40, 207)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(180, 16)
        Me.CheckBox2.TabIndex = 1081
        Me.CheckBox2.Text = "订单列表显示'单价'和'去除'"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBoxPICcol
        '
        Me.CheckBoxPICcol.AutoSize = True
        Me.CheckBoxPICcol.Checked = My.MySettings.Default.Order2010PIC_noColPic
        Me.CheckBoxPICcol.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_noColPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPICcol.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPICcol.Location = New System.Drawing.Point(40, 185)
        Me.CheckBoxPICcol.Name = "CheckBoxPICcol"
        Me.CheckBoxPICcol.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxPICcol.TabIndex = 1079
        Me.CheckBoxPICcol.Text = "图片列"
        Me.CheckBoxPICcol.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.OrdersShowPrice2
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersShowPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(40, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox1.TabIndex = 1078
        Me.CheckBox1.Text = "显示价格2"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxPrice2
        '
        Me.CheckBoxPrice2.AutoSize = True
        Me.CheckBoxPrice2.Checked = My.MySettings.Default.OrdersUsePrice2
        Me.CheckBoxPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersUsePrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPrice2.Location = New System.Drawing.Point(40, 52)
        Me.CheckBoxPrice2.Name = "CheckBoxPrice2"
        Me.CheckBoxPrice2.Size = New System.Drawing.Size(78, 16)
        Me.CheckBoxPrice2.TabIndex = 1077
        Me.CheckBoxPrice2.Text = "使用价格2"
        Me.CheckBoxPrice2.UseVisualStyleBackColor = True
        '
        'CheckBoxOrder2010PIC_showPrice2
        '
        Me.CheckBoxOrder2010PIC_showPrice2.AutoSize = True
        Me.CheckBoxOrder2010PIC_showPrice2.Checked = My.MySettings.Default.Order2010PIC_showPrice2
        Me.CheckBoxOrder2010PIC_showPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_showPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrder2010PIC_showPrice2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrder2010PIC_showPrice2.Location = New System.Drawing.Point(40, 140)
        Me.CheckBoxOrder2010PIC_showPrice2.Name = "CheckBoxOrder2010PIC_showPrice2"
        Me.CheckBoxOrder2010PIC_showPrice2.Size = New System.Drawing.Size(108, 16)
        Me.CheckBoxOrder2010PIC_showPrice2.TabIndex = 1076
        Me.CheckBoxOrder2010PIC_showPrice2.Text = "显示名称2/尺寸"
        Me.CheckBoxOrder2010PIC_showPrice2.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderPIC2010_Bulto2
        '
        Me.CheckBoxOrderPIC2010_Bulto2.AutoSize = True
        Me.CheckBoxOrderPIC2010_Bulto2.Checked = My.MySettings.Default.OrderPIC2010_Bulto2
        Me.CheckBoxOrderPIC2010_Bulto2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderPIC2010_Bulto2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOrderPIC2010_Bulto2.Location = New System.Drawing.Point(40, 118)
        Me.CheckBoxOrderPIC2010_Bulto2.Name = "CheckBoxOrderPIC2010_Bulto2"
        Me.CheckBoxOrderPIC2010_Bulto2.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxOrderPIC2010_Bulto2.TabIndex = 1075
        Me.CheckBoxOrderPIC2010_Bulto2.Text = "量比折扣"
        Me.CheckBoxOrderPIC2010_Bulto2.UseVisualStyleBackColor = True
        '
        'CheckBoxFiterBarcode
        '
        Me.CheckBoxFiterBarcode.AutoSize = True
        Me.CheckBoxFiterBarcode.Checked = My.MySettings.Default.FiterBarcode
        Me.CheckBoxFiterBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FiterBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxFiterBarcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxFiterBarcode.Location = New System.Drawing.Point(40, 96)
        Me.CheckBoxFiterBarcode.Name = "CheckBoxFiterBarcode"
        Me.CheckBoxFiterBarcode.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxFiterBarcode.TabIndex = 1074
        Me.CheckBoxFiterBarcode.Text = "按条码排列"
        Me.CheckBoxFiterBarcode.UseVisualStyleBackColor = True
        '
        'CheckBoxrRemoteStockFiter
        '
        Me.CheckBoxrRemoteStockFiter.AutoSize = True
        Me.CheckBoxrRemoteStockFiter.Checked = My.MySettings.Default.remoteStockFiter
        Me.CheckBoxrRemoteStockFiter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "remoteStockFiter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxrRemoteStockFiter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxrRemoteStockFiter.Location = New System.Drawing.Point(40, 74)
        Me.CheckBoxrRemoteStockFiter.Name = "CheckBoxrRemoteStockFiter"
        Me.CheckBoxrRemoteStockFiter.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxrRemoteStockFiter.TabIndex = 1073
        Me.CheckBoxrRemoteStockFiter.Text = "库存过滤"
        Me.CheckBoxrRemoteStockFiter.UseVisualStyleBackColor = True
        '
        'FormOrderPIC_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 371)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.CheckBoxPICcol)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBoxPrice2)
        Me.Controls.Add(Me.CheckBoxOrder2010PIC_showPrice2)
        Me.Controls.Add(Me.CheckBoxOrderPIC2010_Bulto2)
        Me.Controls.Add(Me.CheckBoxFiterBarcode)
        Me.Controls.Add(Me.CheckBoxrRemoteStockFiter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormOrderPIC_Config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckBoxPICcol As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBoxPrice2 As CheckBox
    Friend WithEvents CheckBoxOrder2010PIC_showPrice2 As CheckBox
    Friend WithEvents CheckBoxOrderPIC2010_Bulto2 As CheckBox
    Friend WithEvents CheckBoxFiterBarcode As CheckBox
    Friend WithEvents CheckBoxrRemoteStockFiter As CheckBox
    Friend WithEvents ButtonClose As Button
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
End Class
End Namespace
