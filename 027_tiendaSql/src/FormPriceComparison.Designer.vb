Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPriceComparison
    Inherits System.Windows.Forms.Form

    'Descartar invalidaciones de form para limpiar la lista de componentes.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.发送到快速录入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dgv录入 = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suppelier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhotoPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plength = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pheight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.清空ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgv录入, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.粘贴ToolStripMenuItem, Me.刷新ToolStripMenuItem, Me.复制ToolStripMenuItem, Me.发送到快速录入ToolStripMenuItem, Me.清空ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        Me.粘贴ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.粘贴ToolStripMenuItem.Text = "粘贴"
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        Me.刷新ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.刷新ToolStripMenuItem.Text = "刷新"
        '
        '复制ToolStripMenuItem
        '
        Me.复制ToolStripMenuItem.Name = "复制ToolStripMenuItem"
        Me.复制ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.复制ToolStripMenuItem.Text = "复制"
        '
        '发送到快速录入ToolStripMenuItem
        '
        Me.发送到快速录入ToolStripMenuItem.Name = "发送到快速录入ToolStripMenuItem"
        Me.发送到快速录入ToolStripMenuItem.Size = New System.Drawing.Size(104, 21)
        Me.发送到快速录入ToolStripMenuItem.Text = "发送到快速录入"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 475)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 25
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LabelMessage
        '
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(0, 17)
        '
        'dgv录入
        '
        Me.dgv录入.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv录入.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.dgv录入.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.BarCode, Me.ProductName, Me.PricePurchase, Me.UnitPrice, Me.QuantityPerUnit2nd, Me.QuantityPerUnit, Me.Quantity, Me.UnitPrice2, Me.dto, Me.remark, Me.UnitPrice3, Me.UnitPrice4, Me.Iva, Me.Categoria, Me.Suppelier, Me.ProductName2, Me.Categoria2, Me.StorageLocation, Me.PhotoPath, Me.StockName, Me.fjson, Me.Plength, Me.Pwidth, Me.Pheight, Me.Pweight})
        Me.dgv录入.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv录入.Location = New System.Drawing.Point(0, 25)
        Me.dgv录入.Name = "dgv录入"
        Me.dgv录入.RowHeadersWidth = 65
        Me.dgv录入.RowTemplate.Height = 23
        Me.dgv录入.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv录入.Size = New System.Drawing.Size(800, 450)
        Me.dgv录入.TabIndex = 26
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "A编号"
        Me.UserCode.Name = "UserCode"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "B条码"
        Me.BarCode.Name = "BarCode"
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 150.0!
        Me.ProductName.HeaderText = "C名字"
        Me.ProductName.Name = "ProductName"
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        DataGridViewCellStyle1.Format = "N2"
        Me.PricePurchase.DefaultCellStyle = DataGridViewCellStyle1
        Me.PricePurchase.FillWeight = 70.0!
        Me.PricePurchase.HeaderText = "D进货价"
        Me.PricePurchase.Name = "PricePurchase"
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.UnitPrice.FillWeight = 70.0!
        Me.UnitPrice.HeaderText = "E销售价"
        Me.UnitPrice.Name = "UnitPrice"
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.FillWeight = 70.0!
        Me.QuantityPerUnit2nd.HeaderText = "F件/箱"
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.Visible = False
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        Me.QuantityPerUnit.FillWeight = 70.0!
        Me.QuantityPerUnit.HeaderText = "G件/包"
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.Visible = False
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle3
        Me.Quantity.FillWeight = 70.0!
        Me.Quantity.HeaderText = "H数量"
        Me.Quantity.Name = "Quantity"
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        Me.UnitPrice2.FillWeight = 70.0!
        Me.UnitPrice2.HeaderText = "I售价2"
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.Visible = False
        '
        'dto
        '
        Me.dto.DataPropertyName = "dto"
        Me.dto.FillWeight = 70.0!
        Me.dto.HeaderText = "J折扣"
        Me.dto.Name = "dto"
        Me.dto.Visible = False
        '
        'remark
        '
        Me.remark.DataPropertyName = "remark"
        Me.remark.HeaderText = "K备注"
        Me.remark.Name = "remark"
        Me.remark.Visible = False
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        Me.UnitPrice3.FillWeight = 70.0!
        Me.UnitPrice3.HeaderText = "L售价3"
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.Visible = False
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        Me.UnitPrice4.FillWeight = 70.0!
        Me.UnitPrice4.HeaderText = "M售价4"
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.Visible = False
        '
        'Iva
        '
        Me.Iva.DataPropertyName = "Iva"
        Me.Iva.FillWeight = 60.0!
        Me.Iva.HeaderText = "N_iva"
        Me.Iva.Name = "Iva"
        Me.Iva.Visible = False
        '
        'Categoria
        '
        Me.Categoria.DataPropertyName = "Categoria"
        Me.Categoria.FillWeight = 70.0!
        Me.Categoria.HeaderText = "O类别编号"
        Me.Categoria.Name = "Categoria"
        Me.Categoria.Visible = False
        '
        'Suppelier
        '
        Me.Suppelier.DataPropertyName = "Suppelier"
        Me.Suppelier.FillWeight = 70.0!
        Me.Suppelier.HeaderText = "P供应商编号"
        Me.Suppelier.Name = "Suppelier"
        Me.Suppelier.Visible = False
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.FillWeight = 70.0!
        Me.ProductName2.HeaderText = "Q名称2"
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.Visible = False
        '
        'Categoria2
        '
        Me.Categoria2.FillWeight = 70.0!
        Me.Categoria2.HeaderText = "R嵌套类别"
        Me.Categoria2.Name = "Categoria2"
        Me.Categoria2.Visible = False
        '
        'StorageLocation
        '
        Me.StorageLocation.FillWeight = 70.0!
        Me.StorageLocation.HeaderText = "S存放位置"
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.Visible = False
        '
        'PhotoPath
        '
        Me.PhotoPath.HeaderText = "T图片路径"
        Me.PhotoPath.Name = "PhotoPath"
        Me.PhotoPath.Visible = False
        '
        'StockName
        '
        Me.StockName.HeaderText = "U库位"
        Me.StockName.Name = "StockName"
        Me.StockName.Visible = False
        '
        'fjson
        '
        Me.fjson.HeaderText = "JSON"
        Me.fjson.Name = "fjson"
        Me.fjson.Visible = False
        '
        'Plength
        '
        Me.Plength.HeaderText = "V长"
        Me.Plength.Name = "Plength"
        Me.Plength.Visible = False
        '
        'Pwidth
        '
        Me.Pwidth.HeaderText = "W宽"
        Me.Pwidth.Name = "Pwidth"
        Me.Pwidth.Visible = False
        '
        'Pheight
        '
        Me.Pheight.HeaderText = "X高"
        Me.Pheight.Name = "Pheight"
        Me.Pheight.Visible = False
        '
        'Pweight
        '
        Me.Pweight.HeaderText = "Y重量"
        Me.Pweight.Name = "Pweight"
        Me.Pweight.Visible = False
        '
        '清空ToolStripMenuItem
        '
        Me.清空ToolStripMenuItem.Name = "清空ToolStripMenuItem"
        Me.清空ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.清空ToolStripMenuItem.Text = "清空"
        '
        'FormPriceComparison
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 497)
        Me.Controls.Add(Me.dgv录入)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormPriceComparison"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "价格对比"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgv录入, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 粘贴ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 复制ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 发送到快速录入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelMessage As ToolStripStatusLabel
    Friend WithEvents dgv录入 As DataGridView
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents BarCode As DataGridViewTextBoxColumn
    Private WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents Quantity As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2 As DataGridViewTextBoxColumn
    Friend WithEvents dto As DataGridViewTextBoxColumn
    Friend WithEvents remark As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice3 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice4 As DataGridViewTextBoxColumn
    Friend WithEvents Iva As DataGridViewTextBoxColumn
    Friend WithEvents Categoria As DataGridViewTextBoxColumn
    Friend WithEvents Suppelier As DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As DataGridViewTextBoxColumn
    Friend WithEvents Categoria2 As DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As DataGridViewTextBoxColumn
    Friend WithEvents PhotoPath As DataGridViewTextBoxColumn
    Friend WithEvents StockName As DataGridViewTextBoxColumn
    Friend WithEvents fjson As DataGridViewTextBoxColumn
    Friend WithEvents Plength As DataGridViewTextBoxColumn
    Friend WithEvents Pwidth As DataGridViewTextBoxColumn
    Friend WithEvents Pheight As DataGridViewTextBoxColumn
    Friend WithEvents Pweight As DataGridViewTextBoxColumn
    Friend WithEvents 清空ToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
