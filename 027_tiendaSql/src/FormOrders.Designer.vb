Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReceivdLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrders))
        Dim LabelStrPay As System.Windows.Forms.Label
        Dim LabelStrVisa As System.Windows.Forms.Label
        Dim LabelStrOthers As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim LabelStrProfit As System.Windows.Forms.Label
        Dim LabelStrAlbaranID As System.Windows.Forms.Label
        Dim LabelStrFacturaID As System.Windows.Forms.Label
        Dim Label成本 As System.Windows.Forms.Label
        Dim LabelStrDto As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim LabelStrBank As System.Windows.Forms.Label
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.单据类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出票类型为调货单进价售价为空ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu打印输出 = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印出货单ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.传送至上级主机ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.打印到服务器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印折扣II单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印推销员折扣单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.单据用邮件发送ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.输出销售到输出ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出Excel和PDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu客户地址单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GUIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.传送至RalletroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu打印A4格式 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu仓库管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.输出提货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.步骤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生成新的库位提货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu标签 = New System.Windows.Forms.ToolStripMenuItem()
        Me.分批发货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu改网络订单状态 = New System.Windows.Forms.ToolStripMenuItem()
        Me.关联文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.内测1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu关联文件 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu导入来源 = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu邮编 = New System.Windows.Forms.ToolStripMenuItem()
        Me.扩展面板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.粘贴ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.附加信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合计II00ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem分发配货单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.自由编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.正式发票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.优惠券ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonMenu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDiscunt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItemSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCash = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonToPay = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem打印报价单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.价格方式MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem价格1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem价格2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem价格3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem价格4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem价格5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用价格2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.强制替换为选中价格方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.刷新库位列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu刷新库存列 = New System.Windows.Forms.ToolStripMenuItem()
        Me.刷新库存库位列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣组ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.确认订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMPSTOCKLISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.价格单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.打印大票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印预览ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印出货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem打印折扣II单据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.备注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.其他功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按供应商分单输出Excel文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据用邮件发送ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单据用邮件发送XMLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.导出XML文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu从单据备注JSON生成新客户 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemExpPhotoList = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripAdvOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu显示列 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu提成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu折扣II = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu合计II = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu利润II = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu不含税 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu库存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu原生数据 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTableOrders = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTableOrderDetalis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTableOrderDiscount = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu临时启用条码自由排序 = New System.Windows.Forms.ToolStripMenuItem()
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspanolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu委托多线程打开 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyCreartNewOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIP卡CTRLF1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读取停车小票信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读取临时文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem分单 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemWeight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.结账后提示供应商分单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.结账后提示单据用邮件发送ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.对货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试随机开单500行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出票使用条形码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.以下商品不显示价格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.获取订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.组装单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找号码CtrlF2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.输入条码BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.输出销售到ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开销售单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformeDeHoyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonCHGPW = New System.Windows.Forms.ToolStripButton()
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_DetailsDataGridView = New tienda_Sql.新行DataGridView()
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bultos2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2nd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bultos_orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountedPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discounttotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceBase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceIncTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fjson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EDiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountII = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPIC = New System.Windows.Forms.DataGridViewImageColumn()
        Me.UnitPrice_Orders_ReadOnly = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.ColumnBarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID_Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalFormat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfitsED = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ETotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockName = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Stock_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.subtotalCalc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceBasePrint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStripProduct = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.察看详细资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.选择成品条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查看关联条码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.库位查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.颜色尺寸选择器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.临时设置为特殊商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu设置为不打折商品 = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示折扣折扣I折扣IIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.OrderDateLabel1 = New System.Windows.Forms.Label()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.TextBoxVISA = New System.Windows.Forms.TextBox()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.TextBoxPay = New System.Windows.Forms.TextBox()
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox()
        Me.OrderIDTextBox = New System.Windows.Forms.Label()
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox()
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
        Me.SubtotalLabel1 = New System.Windows.Forms.Label()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReorderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discontinued = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax888 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units2InStockP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPurchaseTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCurAlmacen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsLiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.BindingNavigatorOrder_Details = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButtonOrder_DetailsAdd = New System.Windows.Forms.ToolStripButton()
        Me.BindingDetailsNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ReceivdTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxProfits = New System.Windows.Forms.TextBox()
        Me.PanelHide = New System.Windows.Forms.Panel()
        Me.LabelOrdersDtoLevel = New System.Windows.Forms.Label()
        Me.Timer_NewTicket = New System.Windows.Forms.Timer(Me.components)
        Me.LabelStrTax = New System.Windows.Forms.Label()
        Me.TextBoxTax = New System.Windows.Forms.TextBox()
        Me.LabelStrBase = New System.Windows.Forms.Label()
        Me.TextBoxBase = New System.Windows.Forms.TextBox()
        Me.PanelTax = New System.Windows.Forms.Panel()
        Me.TextBoxAttachTax = New System.Windows.Forms.TextBox()
        Me.LabelStrExtTac = New System.Windows.Forms.Label()
        Me.TextBoxPriceIncTax = New System.Windows.Forms.TextBox()
        Me.LabelStrTotalWithTax = New System.Windows.Forms.Label()
        Me.LabelSalsman = New System.Windows.Forms.Label()
        Me.TextBoxEDGProfits = New System.Windows.Forms.TextBox()
        Me.TaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.CheckBoxAttachTax = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPayStatus = New System.Windows.Forms.GroupBox()
        Me.TextBoxBank = New System.Windows.Forms.TextBox()
        Me.RequiredDateLabel = New System.Windows.Forms.Label()
        Me.CheckBoxFac = New System.Windows.Forms.CheckBox()
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Me.LabelPaid = New System.Windows.Forms.Label()
        Me.LabelCustomer = New System.Windows.Forms.Label()
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxPuchaseTotal = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.LabelMSG = New System.Windows.Forms.Label()
        Me.LabelStrStockName = New System.Windows.Forms.Label()
        Me.ComboBoxAlmacen = New System.Windows.Forms.ComboBox()
        Me.StockNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDTO = New System.Windows.Forms.Label()
        Me.TimerPriceTotal = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ShipAddressTextBox = New System.Windows.Forms.TextBox()
        Me.TimerAutoSave = New System.Windows.Forms.Timer(Me.components)
        Me.Label_CID = New System.Windows.Forms.Label()
        Me.TimerPaste = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBoxInDB = New System.Windows.Forms.PictureBox()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBoxNoInDB = New System.Windows.Forms.PictureBox()
        Me.LabelMsgProductNameAndPrice = New System.Windows.Forms.Label()
        Me.LabelPRemark = New System.Windows.Forms.Label()
        Me.TextBoxStatus = New System.Windows.Forms.Label()
        Me.TaxIncludeCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label_Status = New System.Windows.Forms.Label()
        Me.FacturaID2TextBox = New System.Windows.Forms.TextBox()
        Me.LabelFacOffice = New System.Windows.Forms.Label()
        Me.ContextMenuStripF2F3modify = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Factura2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Factura3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuInvoiceA = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuInvoiceB = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuInvoiceC = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckBoxAttachTaxInc = New System.Windows.Forms.CheckBox()
        Me.LabelEmployeeName = New System.Windows.Forms.Label()
        Me.LabelLabelEmployeeID = New System.Windows.Forms.Label()
        Me.TimerPIDSerial = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPay = New System.Windows.Forms.Timer(Me.components)
        Me.TimerREMOTE = New System.Windows.Forms.Timer(Me.components)
        Me.LabelPrintRow = New System.Windows.Forms.Label()
        Me.LabelFac3 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TimerButtonToPay = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBarImportPu = New System.Windows.Forms.ProgressBar()
        Me.Button折上折 = New System.Windows.Forms.Button()
        Me.NumericUpDown折上折I = New System.Windows.Forms.NumericUpDown()
        Me.ButtonChgDate = New System.Windows.Forms.Button()
        Me.TimerShowInfo = New System.Windows.Forms.Timer(Me.components)
        Me.LabelTaxType = New System.Windows.Forms.Label()
        Me.TimerSetReadOnlyLine = New System.Windows.Forms.Timer(Me.components)
        Me.LabelVIP = New System.Windows.Forms.Label()
        Me.LabelWeight = New System.Windows.Forms.Label()
        Me.LabelMessage = New System.Windows.Forms.Label()
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter()
        Me.Order_DetailsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter()
        Me.StockNameTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.StockNameTableAdapter()
        Me.Products1TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.ProductsLiteTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsLiteTableAdapter()
        Me.Label线程执行标记 = New System.Windows.Forms.Label()
        Me.Label计算税率合计 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OrderIDLabel = New System.Windows.Forms.Label()
        Me.输出销售到输出ExcelIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.输出销售到输出ExcelIIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ReceivdLabel = New System.Windows.Forms.Label()
        LabelStrPay = New System.Windows.Forms.Label()
        LabelStrVisa = New System.Windows.Forms.Label()
        LabelStrOthers = New System.Windows.Forms.Label()
        OrderDateLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        QuantityTotalLabel = New System.Windows.Forms.Label()
        SubtotalLabel = New System.Windows.Forms.Label()
        LabelStrProfit = New System.Windows.Forms.Label()
        LabelStrAlbaranID = New System.Windows.Forms.Label()
        LabelStrFacturaID = New System.Windows.Forms.Label()
        Label成本 = New System.Windows.Forms.Label()
        LabelStrDto = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        LabelStrBank = New System.Windows.Forms.Label()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripProduct.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsLiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorOrder_Details.SuspendLayout()
        Me.PanelHide.SuspendLayout()
        Me.PanelTax.SuspendLayout()
        Me.GroupBoxPayStatus.SuspendLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNoInDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripF2F3modify.SuspendLayout()
        CType(Me.NumericUpDown折上折I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReceivdLabel
        '
        resources.ApplyResources(ReceivdLabel, "ReceivdLabel")
        ReceivdLabel.Name = "ReceivdLabel"
        AddHandler ReceivdLabel.Click, AddressOf Me.ReceivdLabel_Click
        '
        'LabelStrPay
        '
        resources.ApplyResources(LabelStrPay, "LabelStrPay")
        LabelStrPay.Name = "LabelStrPay"
        '
        'LabelStrVisa
        '
        resources.ApplyResources(LabelStrVisa, "LabelStrVisa")
        LabelStrVisa.Name = "LabelStrVisa"
        '
        'LabelStrOthers
        '
        resources.ApplyResources(LabelStrOthers, "LabelStrOthers")
        LabelStrOthers.Name = "LabelStrOthers"
        '
        'OrderDateLabel
        '
        resources.ApplyResources(OrderDateLabel, "OrderDateLabel")
        OrderDateLabel.Name = "OrderDateLabel"
        AddHandler OrderDateLabel.Click, AddressOf Me.OrderDateLabel_Click
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.Name = "CustomerIDLabel"
        AddHandler CustomerIDLabel.Click, AddressOf Me.CustomerIDLabel_Click
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        AddHandler QuantityTotalLabel.Click, AddressOf Me.QuantityTotalLabel_Click
        '
        'SubtotalLabel
        '
        resources.ApplyResources(SubtotalLabel, "SubtotalLabel")
        SubtotalLabel.Name = "SubtotalLabel"
        AddHandler SubtotalLabel.Click, AddressOf Me.SubtotalLabel_Click
        '
        'LabelStrProfit
        '
        resources.ApplyResources(LabelStrProfit, "LabelStrProfit")
        LabelStrProfit.Name = "LabelStrProfit"
        '
        'LabelStrAlbaranID
        '
        resources.ApplyResources(LabelStrAlbaranID, "LabelStrAlbaranID")
        LabelStrAlbaranID.Name = "LabelStrAlbaranID"
        '
        'LabelStrFacturaID
        '
        resources.ApplyResources(LabelStrFacturaID, "LabelStrFacturaID")
        LabelStrFacturaID.Name = "LabelStrFacturaID"
        '
        'Label成本
        '
        resources.ApplyResources(Label成本, "Label成本")
        Label成本.Name = "Label成本"
        '
        'LabelStrDto
        '
        resources.ApplyResources(LabelStrDto, "LabelStrDto")
        LabelStrDto.Name = "LabelStrDto"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'LabelStrBank
        '
        resources.ApplyResources(LabelStrBank, "LabelStrBank")
        LabelStrBank.Name = "LabelStrBank"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Nothing
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Nothing
        Me.OrdersBindingNavigator.DeleteItem = Nothing
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.单据类型ToolStripMenuItem, Me.BindingNavigatorAddNewItem, Me.ToolStripButtonClient, Me.ToolStripButtonMenu, Me.ToolStripButtonDiscunt, Me.ToolStripMenuItemSave, Me.ToolStripMenuItemLoad, Me.ToolStripButtonEdit, Me.ToolStripButtonCash, Me.ToolStripButtonToPay, Me.ToolStripMenuItem打印报价单, Me.ToolStripDropDownButton1, Me.ToolStripButtonCHGPW, Me.OrdersBindingNavigatorSaveItem})
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.MoveFirstItem = Nothing
        Me.OrdersBindingNavigator.MoveLastItem = Nothing
        Me.OrdersBindingNavigator.MoveNextItem = Nothing
        Me.OrdersBindingNavigator.MovePreviousItem = Nothing
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Nothing
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '单据类型ToolStripMenuItem
        '
        Me.单据类型ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.销售单ToolStripMenuItem, Me.出票类型为调货单进价售价为空ToolStripMenuItem, Me.Menu打印输出, Me.Menu仓库管理, Me.Menu关联文件, Me.ToolStripSeparator11, Me.粘贴ToolStripMenuItem1, Me.ToolStripSeparator15, Me.附加信息ToolStripMenuItem, Me.合计II00ToolStripMenuItem, Me.ToolStripSeparator16, Me.ToolStripMenuItem2, Me.ToolStripSeparator17, Me.刷新ToolStripMenuItem, Me.ToolStripSeparator18, Me.ToolStripMenuItem分发配货单据, Me.ToolStripSeparator20, Me.自由编辑ToolStripMenuItem, Me.正式发票ToolStripMenuItem, Me.优惠券ToolStripMenuItem})
        Me.单据类型ToolStripMenuItem.Name = "单据类型ToolStripMenuItem"
        resources.ApplyResources(Me.单据类型ToolStripMenuItem, "单据类型ToolStripMenuItem")
        '
        '销售单ToolStripMenuItem
        '
        Me.销售单ToolStripMenuItem.Checked = True
        Me.销售单ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.销售单ToolStripMenuItem.Name = "销售单ToolStripMenuItem"
        resources.ApplyResources(Me.销售单ToolStripMenuItem, "销售单ToolStripMenuItem")
        '
        '出票类型为调货单进价售价为空ToolStripMenuItem
        '
        Me.出票类型为调货单进价售价为空ToolStripMenuItem.Name = "出票类型为调货单进价售价为空ToolStripMenuItem"
        resources.ApplyResources(Me.出票类型为调货单进价售价为空ToolStripMenuItem, "出票类型为调货单进价售价为空ToolStripMenuItem")
        '
        'Menu打印输出
        '
        Me.Menu打印输出.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打印出货单ToolStripMenuItem1, Me.ToolStripSeparator25, Me.传送至上级主机ToolStripMenuItem, Me.ToolStripSeparator26, Me.打印到服务器ToolStripMenuItem, Me.打印折扣II单据ToolStripMenuItem, Me.打印推销员折扣单ToolStripMenuItem, Me.ToolStripSeparator24, Me.单据用邮件发送ToolStripMenuItem1, Me.输出销售到输出ExcelToolStripMenuItem, Me.输出销售到输出ExcelIIToolStripMenuItem, Me.输出销售到输出ExcelIIIToolStripMenuItem, Me.导出Excel和PDFToolStripMenuItem, Me.Menu客户地址单, Me.GUIDToolStripMenuItem, Me.传送至RalletroToolStripMenuItem, Me.Menu打印A4格式})
        Me.Menu打印输出.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        Me.Menu打印输出.Name = "Menu打印输出"
        resources.ApplyResources(Me.Menu打印输出, "Menu打印输出")
        '
        '打印出货单ToolStripMenuItem1
        '
        Me.打印出货单ToolStripMenuItem1.Name = "打印出货单ToolStripMenuItem1"
        resources.ApplyResources(Me.打印出货单ToolStripMenuItem1, "打印出货单ToolStripMenuItem1")
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        resources.ApplyResources(Me.ToolStripSeparator25, "ToolStripSeparator25")
        '
        '传送至上级主机ToolStripMenuItem
        '
        Me.传送至上级主机ToolStripMenuItem.Name = "传送至上级主机ToolStripMenuItem"
        resources.ApplyResources(Me.传送至上级主机ToolStripMenuItem, "传送至上级主机ToolStripMenuItem")
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        resources.ApplyResources(Me.ToolStripSeparator26, "ToolStripSeparator26")
        '
        '打印到服务器ToolStripMenuItem
        '
        Me.打印到服务器ToolStripMenuItem.Name = "打印到服务器ToolStripMenuItem"
        resources.ApplyResources(Me.打印到服务器ToolStripMenuItem, "打印到服务器ToolStripMenuItem")
        '
        '打印折扣II单据ToolStripMenuItem
        '
        Me.打印折扣II单据ToolStripMenuItem.Name = "打印折扣II单据ToolStripMenuItem"
        resources.ApplyResources(Me.打印折扣II单据ToolStripMenuItem, "打印折扣II单据ToolStripMenuItem")
        '
        '打印推销员折扣单ToolStripMenuItem
        '
        Me.打印推销员折扣单ToolStripMenuItem.Name = "打印推销员折扣单ToolStripMenuItem"
        resources.ApplyResources(Me.打印推销员折扣单ToolStripMenuItem, "打印推销员折扣单ToolStripMenuItem")
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        resources.ApplyResources(Me.ToolStripSeparator24, "ToolStripSeparator24")
        '
        '单据用邮件发送ToolStripMenuItem1
        '
        Me.单据用邮件发送ToolStripMenuItem1.Name = "单据用邮件发送ToolStripMenuItem1"
        resources.ApplyResources(Me.单据用邮件发送ToolStripMenuItem1, "单据用邮件发送ToolStripMenuItem1")
        '
        '输出销售到输出ExcelToolStripMenuItem
        '
        Me.输出销售到输出ExcelToolStripMenuItem.Name = "输出销售到输出ExcelToolStripMenuItem"
        resources.ApplyResources(Me.输出销售到输出ExcelToolStripMenuItem, "输出销售到输出ExcelToolStripMenuItem")
        '
        '导出Excel和PDFToolStripMenuItem
        '
        Me.导出Excel和PDFToolStripMenuItem.Name = "导出Excel和PDFToolStripMenuItem"
        resources.ApplyResources(Me.导出Excel和PDFToolStripMenuItem, "导出Excel和PDFToolStripMenuItem")
        '
        'Menu客户地址单
        '
        Me.Menu客户地址单.Name = "Menu客户地址单"
        resources.ApplyResources(Me.Menu客户地址单, "Menu客户地址单")
        '
        'GUIDToolStripMenuItem
        '
        Me.GUIDToolStripMenuItem.Name = "GUIDToolStripMenuItem"
        resources.ApplyResources(Me.GUIDToolStripMenuItem, "GUIDToolStripMenuItem")
        '
        '传送至RalletroToolStripMenuItem
        '
        Me.传送至RalletroToolStripMenuItem.Name = "传送至RalletroToolStripMenuItem"
        resources.ApplyResources(Me.传送至RalletroToolStripMenuItem, "传送至RalletroToolStripMenuItem")
        '
        'Menu打印A4格式
        '
        Me.Menu打印A4格式.Name = "Menu打印A4格式"
        resources.ApplyResources(Me.Menu打印A4格式, "Menu打印A4格式")
        '
        'Menu仓库管理
        '
        Me.Menu仓库管理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.输出提货单ToolStripMenuItem, Me.步骤ToolStripMenuItem, Me.生成新的库位提货单ToolStripMenuItem, Me.Menu标签, Me.分批发货ToolStripMenuItem, Me.Menu改网络订单状态, Me.关联文件ToolStripMenuItem, Me.ToolStripSeparator19, Me.内测1ToolStripMenuItem})
        Me.Menu仓库管理.Name = "Menu仓库管理"
        resources.ApplyResources(Me.Menu仓库管理, "Menu仓库管理")
        '
        '输出提货单ToolStripMenuItem
        '
        Me.输出提货单ToolStripMenuItem.Name = "输出提货单ToolStripMenuItem"
        resources.ApplyResources(Me.输出提货单ToolStripMenuItem, "输出提货单ToolStripMenuItem")
        '
        '步骤ToolStripMenuItem
        '
        Me.步骤ToolStripMenuItem.Name = "步骤ToolStripMenuItem"
        resources.ApplyResources(Me.步骤ToolStripMenuItem, "步骤ToolStripMenuItem")
        '
        '生成新的库位提货单ToolStripMenuItem
        '
        Me.生成新的库位提货单ToolStripMenuItem.Name = "生成新的库位提货单ToolStripMenuItem"
        resources.ApplyResources(Me.生成新的库位提货单ToolStripMenuItem, "生成新的库位提货单ToolStripMenuItem")
        '
        'Menu标签
        '
        Me.Menu标签.Name = "Menu标签"
        resources.ApplyResources(Me.Menu标签, "Menu标签")
        '
        '分批发货ToolStripMenuItem
        '
        Me.分批发货ToolStripMenuItem.Name = "分批发货ToolStripMenuItem"
        resources.ApplyResources(Me.分批发货ToolStripMenuItem, "分批发货ToolStripMenuItem")
        '
        'Menu改网络订单状态
        '
        Me.Menu改网络订单状态.Name = "Menu改网络订单状态"
        resources.ApplyResources(Me.Menu改网络订单状态, "Menu改网络订单状态")
        '
        '关联文件ToolStripMenuItem
        '
        Me.关联文件ToolStripMenuItem.Name = "关联文件ToolStripMenuItem"
        resources.ApplyResources(Me.关联文件ToolStripMenuItem, "关联文件ToolStripMenuItem")
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        '
        '内测1ToolStripMenuItem
        '
        Me.内测1ToolStripMenuItem.Name = "内测1ToolStripMenuItem"
        resources.ApplyResources(Me.内测1ToolStripMenuItem, "内测1ToolStripMenuItem")
        '
        'Menu关联文件
        '
        Me.Menu关联文件.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu导入来源, Me.图片ToolStripMenuItem, Me.menu邮编, Me.扩展面板ToolStripMenuItem})
        Me.Menu关联文件.Image = My.Resources.Resources.action_search4
        Me.Menu关联文件.Name = "Menu关联文件"
        resources.ApplyResources(Me.Menu关联文件, "Menu关联文件")
        '
        'Menu导入来源
        '
        Me.Menu导入来源.Name = "Menu导入来源"
        resources.ApplyResources(Me.Menu导入来源, "Menu导入来源")
        '
        '图片ToolStripMenuItem
        '
        Me.图片ToolStripMenuItem.Name = "图片ToolStripMenuItem"
        resources.ApplyResources(Me.图片ToolStripMenuItem, "图片ToolStripMenuItem")
        '
        'menu邮编
        '
        Me.menu邮编.Name = "menu邮编"
        resources.ApplyResources(Me.menu邮编, "menu邮编")
        '
        '扩展面板ToolStripMenuItem
        '
        Me.扩展面板ToolStripMenuItem.Name = "扩展面板ToolStripMenuItem"
        resources.ApplyResources(Me.扩展面板ToolStripMenuItem, "扩展面板ToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '粘贴ToolStripMenuItem1
        '
        Me.粘贴ToolStripMenuItem1.Name = "粘贴ToolStripMenuItem1"
        resources.ApplyResources(Me.粘贴ToolStripMenuItem1, "粘贴ToolStripMenuItem1")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        '附加信息ToolStripMenuItem
        '
        Me.附加信息ToolStripMenuItem.Name = "附加信息ToolStripMenuItem"
        resources.ApplyResources(Me.附加信息ToolStripMenuItem, "附加信息ToolStripMenuItem")
        '
        '合计II00ToolStripMenuItem
        '
        resources.ApplyResources(Me.合计II00ToolStripMenuItem, "合计II00ToolStripMenuItem")
        Me.合计II00ToolStripMenuItem.Name = "合计II00ToolStripMenuItem"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        resources.ApplyResources(Me.刷新ToolStripMenuItem, "刷新ToolStripMenuItem")
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        '
        'ToolStripMenuItem分发配货单据
        '
        Me.ToolStripMenuItem分发配货单据.Name = "ToolStripMenuItem分发配货单据"
        resources.ApplyResources(Me.ToolStripMenuItem分发配货单据, "ToolStripMenuItem分发配货单据")
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        resources.ApplyResources(Me.ToolStripSeparator20, "ToolStripSeparator20")
        '
        '自由编辑ToolStripMenuItem
        '
        Me.自由编辑ToolStripMenuItem.Checked = My.MySettings.Default.OrdersFreeStyleEdit
        Me.自由编辑ToolStripMenuItem.Name = "自由编辑ToolStripMenuItem"
        resources.ApplyResources(Me.自由编辑ToolStripMenuItem, "自由编辑ToolStripMenuItem")
        '
        '正式发票ToolStripMenuItem
        '
        Me.正式发票ToolStripMenuItem.Name = "正式发票ToolStripMenuItem"
        resources.ApplyResources(Me.正式发票ToolStripMenuItem, "正式发票ToolStripMenuItem")
        Me.正式发票ToolStripMenuItem.Visible = My.MySettings.Default.ManualActivateFacturaID3
        '
        '优惠券ToolStripMenuItem
        '
        Me.优惠券ToolStripMenuItem.Name = "优惠券ToolStripMenuItem"
        resources.ApplyResources(Me.优惠券ToolStripMenuItem, "优惠券ToolStripMenuItem")
        '
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = My.Resources.Resources.action_usrlist
        resources.ApplyResources(Me.ToolStripButtonClient, "ToolStripButtonClient")
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        '
        'ToolStripButtonMenu
        '
        Me.ToolStripButtonMenu.Image = My.Resources.Resources.action_CSSHand_Sm_N
        resources.ApplyResources(Me.ToolStripButtonMenu, "ToolStripButtonMenu")
        Me.ToolStripButtonMenu.Name = "ToolStripButtonMenu"
        '
        'ToolStripButtonDiscunt
        '
        Me.ToolStripButtonDiscunt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonDiscunt, "ToolStripButtonDiscunt")
        Me.ToolStripButtonDiscunt.Name = "ToolStripButtonDiscunt"
        '
        'ToolStripMenuItemSave
        '
        Me.ToolStripMenuItemSave.Image = My.Resources.Resources.action_tblexport
        Me.ToolStripMenuItemSave.Name = "ToolStripMenuItemSave"
        Me.ToolStripMenuItemSave.Overflow = System.Windows.Forms.ToolStripItemOverflow.AsNeeded
        resources.ApplyResources(Me.ToolStripMenuItemSave, "ToolStripMenuItemSave")
        '
        'ToolStripMenuItemLoad
        '
        Me.ToolStripMenuItemLoad.Image = My.Resources.Resources.action_tblimport
        Me.ToolStripMenuItemLoad.Name = "ToolStripMenuItemLoad"
        Me.ToolStripMenuItemLoad.Overflow = System.Windows.Forms.ToolStripItemOverflow.AsNeeded
        resources.ApplyResources(Me.ToolStripMenuItemLoad, "ToolStripMenuItemLoad")
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.Image = My.Resources.Resources.action_Edit_Lg_N
        resources.ApplyResources(Me.ToolStripButtonEdit, "ToolStripButtonEdit")
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        '
        'ToolStripButtonCash
        '
        resources.ApplyResources(Me.ToolStripButtonCash, "ToolStripButtonCash")
        Me.ToolStripButtonCash.Name = "ToolStripButtonCash"
        '
        'ToolStripButtonToPay
        '
        resources.ApplyResources(Me.ToolStripButtonToPay, "ToolStripButtonToPay")
        Me.ToolStripButtonToPay.Image = My.Resources.Resources.action_CSSPrint_Sm_N
        Me.ToolStripButtonToPay.Name = "ToolStripButtonToPay"
        Me.ToolStripButtonToPay.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        '
        'ToolStripMenuItem打印报价单
        '
        Me.ToolStripMenuItem打印报价单.Name = "ToolStripMenuItem打印报价单"
        Me.ToolStripMenuItem打印报价单.Overflow = System.Windows.Forms.ToolStripItemOverflow.AsNeeded
        resources.ApplyResources(Me.ToolStripMenuItem打印报价单, "ToolStripMenuItem打印报价单")
        Me.ToolStripMenuItem打印报价单.Visible = My.MySettings.Default.orders_print_perdito_show
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.价格方式MenuItem, Me.折扣组ToolStripMenuItem, Me.ToolStripSeparator4, Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ClearToolStripMenuItem, Me.确认订单ToolStripMenuItem, Me.ToolStripSeparator1, Me.IMPSTOCKLISTToolStripMenuItem, Me.价格单ToolStripMenuItem, Me.ToolStripSeparator5, Me.打印大票ToolStripMenuItem, Me.打印预览ToolStripMenuItem, Me.打印出货单ToolStripMenuItem, Me.ToolStripMenuItem打印折扣II单据, Me.ToolStripSeparator2, Me.备注ToolStripMenuItem, Me.ToolStripSeparator3, Me.其他功能ToolStripMenuItem, Me.出票使用条形码ToolStripMenuItem, Me.以下商品不显示价格ToolStripMenuItem, Me.获取订单ToolStripMenuItem, Me.组装单ToolStripMenuItem, Me.查找号码CtrlF2ToolStripMenuItem, Me.输入条码BToolStripMenuItem, Me.显示条码ToolStripMenuItem, Me.ToolStripSeparator7, Me.输出销售到ToolStripMenuItem, Me.打开销售单ToolStripMenuItem, Me.ToolStripSeparator8, Me.粘贴ToolStripMenuItem, Me.复制ToolStripMenuItem, Me.ToolStripSeparator6, Me.InformeDeHoyToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.action_preferences
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        '价格方式MenuItem
        '
        Me.价格方式MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem价格1, Me.MenuItem价格2, Me.MenuItem价格3, Me.MenuItem价格4, Me.MenuItem价格5, Me.使用价格2ToolStripMenuItem, Me.ToolStripSeparator23, Me.强制替换为选中价格方式ToolStripMenuItem, Me.刷新库位列ToolStripMenuItem, Me.ToolStripSeparator29, Me.Menu刷新库存列, Me.刷新库存库位列ToolStripMenuItem})
        Me.价格方式MenuItem.Name = "价格方式MenuItem"
        resources.ApplyResources(Me.价格方式MenuItem, "价格方式MenuItem")
        '
        'MenuItem价格1
        '
        Me.MenuItem价格1.Name = "MenuItem价格1"
        resources.ApplyResources(Me.MenuItem价格1, "MenuItem价格1")
        Me.MenuItem价格1.Tag = "1"
        '
        'MenuItem价格2
        '
        Me.MenuItem价格2.Name = "MenuItem价格2"
        resources.ApplyResources(Me.MenuItem价格2, "MenuItem价格2")
        Me.MenuItem价格2.Tag = "2"
        '
        'MenuItem价格3
        '
        Me.MenuItem价格3.Name = "MenuItem价格3"
        resources.ApplyResources(Me.MenuItem价格3, "MenuItem价格3")
        Me.MenuItem价格3.Tag = "3"
        '
        'MenuItem价格4
        '
        Me.MenuItem价格4.Name = "MenuItem价格4"
        resources.ApplyResources(Me.MenuItem价格4, "MenuItem价格4")
        Me.MenuItem价格4.Tag = "4"
        '
        'MenuItem价格5
        '
        Me.MenuItem价格5.Name = "MenuItem价格5"
        resources.ApplyResources(Me.MenuItem价格5, "MenuItem价格5")
        Me.MenuItem价格5.Tag = "5"
        '
        '使用价格2ToolStripMenuItem
        '
        Me.使用价格2ToolStripMenuItem.Checked = My.MySettings.Default.OrdersUsePrice2
        Me.使用价格2ToolStripMenuItem.Name = "使用价格2ToolStripMenuItem"
        resources.ApplyResources(Me.使用价格2ToolStripMenuItem, "使用价格2ToolStripMenuItem")
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        resources.ApplyResources(Me.ToolStripSeparator23, "ToolStripSeparator23")
        '
        '强制替换为选中价格方式ToolStripMenuItem
        '
        Me.强制替换为选中价格方式ToolStripMenuItem.Name = "强制替换为选中价格方式ToolStripMenuItem"
        resources.ApplyResources(Me.强制替换为选中价格方式ToolStripMenuItem, "强制替换为选中价格方式ToolStripMenuItem")
        '
        '刷新库位列ToolStripMenuItem
        '
        Me.刷新库位列ToolStripMenuItem.Name = "刷新库位列ToolStripMenuItem"
        resources.ApplyResources(Me.刷新库位列ToolStripMenuItem, "刷新库位列ToolStripMenuItem")
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        resources.ApplyResources(Me.ToolStripSeparator29, "ToolStripSeparator29")
        '
        'Menu刷新库存列
        '
        Me.Menu刷新库存列.Name = "Menu刷新库存列"
        resources.ApplyResources(Me.Menu刷新库存列, "Menu刷新库存列")
        '
        '刷新库存库位列ToolStripMenuItem
        '
        Me.刷新库存库位列ToolStripMenuItem.Name = "刷新库存库位列ToolStripMenuItem"
        resources.ApplyResources(Me.刷新库存库位列ToolStripMenuItem, "刷新库存库位列ToolStripMenuItem")
        '
        '折扣组ToolStripMenuItem
        '
        Me.折扣组ToolStripMenuItem.Name = "折扣组ToolStripMenuItem"
        resources.ApplyResources(Me.折扣组ToolStripMenuItem, "折扣组ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        resources.ApplyResources(Me.LoadToolStripMenuItem, "LoadToolStripMenuItem")
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        resources.ApplyResources(Me.ClearToolStripMenuItem, "ClearToolStripMenuItem")
        '
        '确认订单ToolStripMenuItem
        '
        Me.确认订单ToolStripMenuItem.Name = "确认订单ToolStripMenuItem"
        resources.ApplyResources(Me.确认订单ToolStripMenuItem, "确认订单ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'IMPSTOCKLISTToolStripMenuItem
        '
        Me.IMPSTOCKLISTToolStripMenuItem.Name = "IMPSTOCKLISTToolStripMenuItem"
        resources.ApplyResources(Me.IMPSTOCKLISTToolStripMenuItem, "IMPSTOCKLISTToolStripMenuItem")
        '
        '价格单ToolStripMenuItem
        '
        Me.价格单ToolStripMenuItem.Name = "价格单ToolStripMenuItem"
        resources.ApplyResources(Me.价格单ToolStripMenuItem, "价格单ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        '打印大票ToolStripMenuItem
        '
        Me.打印大票ToolStripMenuItem.Name = "打印大票ToolStripMenuItem"
        resources.ApplyResources(Me.打印大票ToolStripMenuItem, "打印大票ToolStripMenuItem")
        '
        '打印预览ToolStripMenuItem
        '
        Me.打印预览ToolStripMenuItem.Checked = My.MySettings.Default.PRINT_PREVIEW
        Me.打印预览ToolStripMenuItem.Name = "打印预览ToolStripMenuItem"
        resources.ApplyResources(Me.打印预览ToolStripMenuItem, "打印预览ToolStripMenuItem")
        '
        '打印出货单ToolStripMenuItem
        '
        Me.打印出货单ToolStripMenuItem.Name = "打印出货单ToolStripMenuItem"
        resources.ApplyResources(Me.打印出货单ToolStripMenuItem, "打印出货单ToolStripMenuItem")
        '
        'ToolStripMenuItem打印折扣II单据
        '
        Me.ToolStripMenuItem打印折扣II单据.Name = "ToolStripMenuItem打印折扣II单据"
        resources.ApplyResources(Me.ToolStripMenuItem打印折扣II单据, "ToolStripMenuItem打印折扣II单据")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '备注ToolStripMenuItem
        '
        Me.备注ToolStripMenuItem.Name = "备注ToolStripMenuItem"
        resources.ApplyResources(Me.备注ToolStripMenuItem, "备注ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '其他功能ToolStripMenuItem
        '
        Me.其他功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.按供应商分单输出Excel文件ToolStripMenuItem, Me.单据用邮件发送ToolStripMenuItem, Me.单据用邮件发送XMLToolStripMenuItem1, Me.导出XML文件ToolStripMenuItem, Me.Menu从单据备注JSON生成新客户, Me.ToolStripMenuItemExpPhotoList, Me.ToolStripAdvOption, Me.ToolStripSeparator12, Me.CopyCreartNewOrderToolStripMenuItem1, Me.粘贴2ToolStripMenuItem, Me.ToolStripSeparator13, Me.保存单据ToolStripMenuItem, Me.Test2ToolStripMenuItem, Me.VIP卡CTRLF1ToolStripMenuItem, Me.读取停车小票信息ToolStripMenuItem, Me.读取临时文件ToolStripMenuItem, Me.ToolStripMenuItem分单, Me.ToolStripMenuItemWeight, Me.ToolStripSeparator21, Me.结账后提示供应商分单ToolStripMenuItem, Me.结账后提示单据用邮件发送ToolStripMenuItem, Me.ToolStripSeparator22, Me.对货ToolStripMenuItem, Me.测试随机开单500行ToolStripMenuItem})
        Me.其他功能ToolStripMenuItem.Name = "其他功能ToolStripMenuItem"
        resources.ApplyResources(Me.其他功能ToolStripMenuItem, "其他功能ToolStripMenuItem")
        '
        '按供应商分单输出Excel文件ToolStripMenuItem
        '
        Me.按供应商分单输出Excel文件ToolStripMenuItem.Name = "按供应商分单输出Excel文件ToolStripMenuItem"
        resources.ApplyResources(Me.按供应商分单输出Excel文件ToolStripMenuItem, "按供应商分单输出Excel文件ToolStripMenuItem")
        '
        '单据用邮件发送ToolStripMenuItem
        '
        Me.单据用邮件发送ToolStripMenuItem.Name = "单据用邮件发送ToolStripMenuItem"
        resources.ApplyResources(Me.单据用邮件发送ToolStripMenuItem, "单据用邮件发送ToolStripMenuItem")
        '
        '单据用邮件发送XMLToolStripMenuItem1
        '
        Me.单据用邮件发送XMLToolStripMenuItem1.Name = "单据用邮件发送XMLToolStripMenuItem1"
        resources.ApplyResources(Me.单据用邮件发送XMLToolStripMenuItem1, "单据用邮件发送XMLToolStripMenuItem1")
        '
        '导出XML文件ToolStripMenuItem
        '
        Me.导出XML文件ToolStripMenuItem.Name = "导出XML文件ToolStripMenuItem"
        resources.ApplyResources(Me.导出XML文件ToolStripMenuItem, "导出XML文件ToolStripMenuItem")
        '
        'Menu从单据备注JSON生成新客户
        '
        Me.Menu从单据备注JSON生成新客户.Name = "Menu从单据备注JSON生成新客户"
        resources.ApplyResources(Me.Menu从单据备注JSON生成新客户, "Menu从单据备注JSON生成新客户")
        '
        'ToolStripMenuItemExpPhotoList
        '
        Me.ToolStripMenuItemExpPhotoList.Name = "ToolStripMenuItemExpPhotoList"
        resources.ApplyResources(Me.ToolStripMenuItemExpPhotoList, "ToolStripMenuItemExpPhotoList")
        '
        'ToolStripAdvOption
        '
        Me.ToolStripAdvOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu显示列, Me.Menu原生数据, Me.Menu临时启用条码自由排序, Me.中文ToolStripMenuItem, Me.EspanolToolStripMenuItem, Me.Menu委托多线程打开})
        Me.ToolStripAdvOption.Name = "ToolStripAdvOption"
        resources.ApplyResources(Me.ToolStripAdvOption, "ToolStripAdvOption")
        '
        'Menu显示列
        '
        Me.Menu显示列.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu提成, Me.Menu折扣II, Me.Menu合计II, Me.Menu利润II, Me.Menu不含税, Me.Menu库存})
        Me.Menu显示列.Name = "Menu显示列"
        resources.ApplyResources(Me.Menu显示列, "Menu显示列")
        '
        'Menu提成
        '
        Me.Menu提成.Name = "Menu提成"
        resources.ApplyResources(Me.Menu提成, "Menu提成")
        '
        'Menu折扣II
        '
        Me.Menu折扣II.Name = "Menu折扣II"
        resources.ApplyResources(Me.Menu折扣II, "Menu折扣II")
        '
        'Menu合计II
        '
        Me.Menu合计II.Name = "Menu合计II"
        resources.ApplyResources(Me.Menu合计II, "Menu合计II")
        '
        'Menu利润II
        '
        Me.Menu利润II.Name = "Menu利润II"
        resources.ApplyResources(Me.Menu利润II, "Menu利润II")
        '
        'Menu不含税
        '
        Me.Menu不含税.Name = "Menu不含税"
        resources.ApplyResources(Me.Menu不含税, "Menu不含税")
        '
        'Menu库存
        '
        Me.Menu库存.Name = "Menu库存"
        resources.ApplyResources(Me.Menu库存, "Menu库存")
        '
        'Menu原生数据
        '
        Me.Menu原生数据.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTableOrders, Me.MenuTableOrderDetalis, Me.MenuTableOrderDiscount})
        Me.Menu原生数据.Name = "Menu原生数据"
        resources.ApplyResources(Me.Menu原生数据, "Menu原生数据")
        '
        'MenuTableOrders
        '
        Me.MenuTableOrders.Name = "MenuTableOrders"
        resources.ApplyResources(Me.MenuTableOrders, "MenuTableOrders")
        '
        'MenuTableOrderDetalis
        '
        Me.MenuTableOrderDetalis.Name = "MenuTableOrderDetalis"
        resources.ApplyResources(Me.MenuTableOrderDetalis, "MenuTableOrderDetalis")
        '
        'MenuTableOrderDiscount
        '
        Me.MenuTableOrderDiscount.Name = "MenuTableOrderDiscount"
        resources.ApplyResources(Me.MenuTableOrderDiscount, "MenuTableOrderDiscount")
        Me.MenuTableOrderDiscount.Tag = "OrderDiscount"
        '
        'Menu临时启用条码自由排序
        '
        Me.Menu临时启用条码自由排序.Name = "Menu临时启用条码自由排序"
        resources.ApplyResources(Me.Menu临时启用条码自由排序, "Menu临时启用条码自由排序")
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        '
        'EspanolToolStripMenuItem
        '
        Me.EspanolToolStripMenuItem.Name = "EspanolToolStripMenuItem"
        resources.ApplyResources(Me.EspanolToolStripMenuItem, "EspanolToolStripMenuItem")
        '
        'Menu委托多线程打开
        '
        Me.Menu委托多线程打开.Name = "Menu委托多线程打开"
        resources.ApplyResources(Me.Menu委托多线程打开, "Menu委托多线程打开")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'CopyCreartNewOrderToolStripMenuItem1
        '
        Me.CopyCreartNewOrderToolStripMenuItem1.Name = "CopyCreartNewOrderToolStripMenuItem1"
        resources.ApplyResources(Me.CopyCreartNewOrderToolStripMenuItem1, "CopyCreartNewOrderToolStripMenuItem1")
        '
        '粘贴2ToolStripMenuItem
        '
        Me.粘贴2ToolStripMenuItem.Name = "粘贴2ToolStripMenuItem"
        resources.ApplyResources(Me.粘贴2ToolStripMenuItem, "粘贴2ToolStripMenuItem")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        '保存单据ToolStripMenuItem
        '
        Me.保存单据ToolStripMenuItem.Name = "保存单据ToolStripMenuItem"
        resources.ApplyResources(Me.保存单据ToolStripMenuItem, "保存单据ToolStripMenuItem")
        '
        'Test2ToolStripMenuItem
        '
        Me.Test2ToolStripMenuItem.Name = "Test2ToolStripMenuItem"
        resources.ApplyResources(Me.Test2ToolStripMenuItem, "Test2ToolStripMenuItem")
        '
        'VIP卡CTRLF1ToolStripMenuItem
        '
        Me.VIP卡CTRLF1ToolStripMenuItem.Name = "VIP卡CTRLF1ToolStripMenuItem"
        resources.ApplyResources(Me.VIP卡CTRLF1ToolStripMenuItem, "VIP卡CTRLF1ToolStripMenuItem")
        '
        '读取停车小票信息ToolStripMenuItem
        '
        Me.读取停车小票信息ToolStripMenuItem.Name = "读取停车小票信息ToolStripMenuItem"
        resources.ApplyResources(Me.读取停车小票信息ToolStripMenuItem, "读取停车小票信息ToolStripMenuItem")
        '
        '读取临时文件ToolStripMenuItem
        '
        Me.读取临时文件ToolStripMenuItem.Name = "读取临时文件ToolStripMenuItem"
        resources.ApplyResources(Me.读取临时文件ToolStripMenuItem, "读取临时文件ToolStripMenuItem")
        '
        'ToolStripMenuItem分单
        '
        Me.ToolStripMenuItem分单.Name = "ToolStripMenuItem分单"
        resources.ApplyResources(Me.ToolStripMenuItem分单, "ToolStripMenuItem分单")
        '
        'ToolStripMenuItemWeight
        '
        Me.ToolStripMenuItemWeight.Name = "ToolStripMenuItemWeight"
        resources.ApplyResources(Me.ToolStripMenuItemWeight, "ToolStripMenuItemWeight")
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        '
        '结账后提示供应商分单ToolStripMenuItem
        '
        Me.结账后提示供应商分单ToolStripMenuItem.Checked = My.MySettings.Default.AskSplitOrdersBySup
        Me.结账后提示供应商分单ToolStripMenuItem.Name = "结账后提示供应商分单ToolStripMenuItem"
        resources.ApplyResources(Me.结账后提示供应商分单ToolStripMenuItem, "结账后提示供应商分单ToolStripMenuItem")
        '
        '结账后提示单据用邮件发送ToolStripMenuItem
        '
        Me.结账后提示单据用邮件发送ToolStripMenuItem.Checked = My.MySettings.Default.AskSentOrdersByEmail
        Me.结账后提示单据用邮件发送ToolStripMenuItem.Name = "结账后提示单据用邮件发送ToolStripMenuItem"
        resources.ApplyResources(Me.结账后提示单据用邮件发送ToolStripMenuItem, "结账后提示单据用邮件发送ToolStripMenuItem")
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        '对货ToolStripMenuItem
        '
        Me.对货ToolStripMenuItem.Name = "对货ToolStripMenuItem"
        resources.ApplyResources(Me.对货ToolStripMenuItem, "对货ToolStripMenuItem")
        '
        '测试随机开单500行ToolStripMenuItem
        '
        Me.测试随机开单500行ToolStripMenuItem.Name = "测试随机开单500行ToolStripMenuItem"
        resources.ApplyResources(Me.测试随机开单500行ToolStripMenuItem, "测试随机开单500行ToolStripMenuItem")
        '
        '出票使用条形码ToolStripMenuItem
        '
        Me.出票使用条形码ToolStripMenuItem.Checked = My.MySettings.Default.OrderUseBarCode
        Me.出票使用条形码ToolStripMenuItem.Name = "出票使用条形码ToolStripMenuItem"
        resources.ApplyResources(Me.出票使用条形码ToolStripMenuItem, "出票使用条形码ToolStripMenuItem")
        '
        '以下商品不显示价格ToolStripMenuItem
        '
        Me.以下商品不显示价格ToolStripMenuItem.Name = "以下商品不显示价格ToolStripMenuItem"
        resources.ApplyResources(Me.以下商品不显示价格ToolStripMenuItem, "以下商品不显示价格ToolStripMenuItem")
        '
        '获取订单ToolStripMenuItem
        '
        Me.获取订单ToolStripMenuItem.Name = "获取订单ToolStripMenuItem"
        resources.ApplyResources(Me.获取订单ToolStripMenuItem, "获取订单ToolStripMenuItem")
        Me.获取订单ToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        '组装单ToolStripMenuItem
        '
        Me.组装单ToolStripMenuItem.Name = "组装单ToolStripMenuItem"
        resources.ApplyResources(Me.组装单ToolStripMenuItem, "组装单ToolStripMenuItem")
        Me.组装单ToolStripMenuItem.Visible = My.MySettings.Default.Debug
        '
        '查找号码CtrlF2ToolStripMenuItem
        '
        Me.查找号码CtrlF2ToolStripMenuItem.Name = "查找号码CtrlF2ToolStripMenuItem"
        resources.ApplyResources(Me.查找号码CtrlF2ToolStripMenuItem, "查找号码CtrlF2ToolStripMenuItem")
        '
        '输入条码BToolStripMenuItem
        '
        Me.输入条码BToolStripMenuItem.Name = "输入条码BToolStripMenuItem"
        resources.ApplyResources(Me.输入条码BToolStripMenuItem, "输入条码BToolStripMenuItem")
        '
        '显示条码ToolStripMenuItem
        '
        Me.显示条码ToolStripMenuItem.Name = "显示条码ToolStripMenuItem"
        resources.ApplyResources(Me.显示条码ToolStripMenuItem, "显示条码ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '输出销售到ToolStripMenuItem
        '
        Me.输出销售到ToolStripMenuItem.Name = "输出销售到ToolStripMenuItem"
        resources.ApplyResources(Me.输出销售到ToolStripMenuItem, "输出销售到ToolStripMenuItem")
        '
        '打开销售单ToolStripMenuItem
        '
        Me.打开销售单ToolStripMenuItem.Name = "打开销售单ToolStripMenuItem"
        resources.ApplyResources(Me.打开销售单ToolStripMenuItem, "打开销售单ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        resources.ApplyResources(Me.粘贴ToolStripMenuItem, "粘贴ToolStripMenuItem")
        '
        '复制ToolStripMenuItem
        '
        Me.复制ToolStripMenuItem.Name = "复制ToolStripMenuItem"
        resources.ApplyResources(Me.复制ToolStripMenuItem, "复制ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'InformeDeHoyToolStripMenuItem
        '
        Me.InformeDeHoyToolStripMenuItem.Name = "InformeDeHoyToolStripMenuItem"
        resources.ApplyResources(Me.InformeDeHoyToolStripMenuItem, "InformeDeHoyToolStripMenuItem")
        '
        'ToolStripButtonCHGPW
        '
        Me.ToolStripButtonCHGPW.Image = My.Resources.Resources.action_Lock2
        resources.ApplyResources(Me.ToolStripButtonCHGPW, "ToolStripButtonCHGPW")
        Me.ToolStripButtonCHGPW.Name = "ToolStripButtonCHGPW"
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "FK_Order_Details_Orders"
        Me.Order_DetailsBindingSource.DataSource = Me.OrdersBindingSource
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Order_DetailsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_Orders, Me.UserCode_Orders, Me.Bultos2nd, Me.QuantityPerUnit2nd, Me.bultos_orders, Me.QuantityPerUnit_Orders, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.PricePurchase_Orders, Me.Discount_Orders, Me.ProductName_Orders, Me.BarCode_Orders, Me.DiscountedPrice, Me.Discounttotal_Orders, Me.Tax, Me.TaxC, Me.Profits, Me.Subtotal_Orders, Me.PriceBase, Me.PriceIncTax, Me.ID, Me.fjson, Me.EDiscount, Me.EC, Me.Weight, Me.Remark, Me.DiscountO, Me.DiscountI, Me.DiscountII, Me.ColumnPIC, Me.UnitPrice_Orders_ReadOnly, Me.ColumnBarCode, Me.SupplierID_Order, Me.TotalFormat, Me.AccTax, Me.ProfitsED, Me.ETotal, Me.StockID, Me.StockName, Me.Stock_Orders, Me.subtotalCalc, Me.PriceBasePrint, Me.DiscountFinal})
        Me.Order_DetailsDataGridView.ContextMenuStrip = Me.ContextMenuStripProduct
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Order_DetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle25
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        Me.ProductID_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ProductID_Orders.Visible = False
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 80.0!
        resources.ApplyResources(Me.UserCode_Orders, "UserCode_Orders")
        Me.UserCode_Orders.Name = "UserCode_Orders"
        Me.UserCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bultos2nd
        '
        Me.Bultos2nd.DataPropertyName = "Bultos2nd"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bultos2nd.DefaultCellStyle = DataGridViewCellStyle26
        Me.Bultos2nd.FillWeight = 36.0!
        resources.ApplyResources(Me.Bultos2nd, "Bultos2nd")
        Me.Bultos2nd.Name = "Bultos2nd"
        Me.Bultos2nd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'QuantityPerUnit2nd
        '
        Me.QuantityPerUnit2nd.DataPropertyName = "QuantityPerUnit2nd"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.QuantityPerUnit2nd.DefaultCellStyle = DataGridViewCellStyle27
        Me.QuantityPerUnit2nd.FillWeight = 36.0!
        resources.ApplyResources(Me.QuantityPerUnit2nd, "QuantityPerUnit2nd")
        Me.QuantityPerUnit2nd.Name = "QuantityPerUnit2nd"
        Me.QuantityPerUnit2nd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'bultos_orders
        '
        Me.bultos_orders.DataPropertyName = "Bultos"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.bultos_orders.DefaultCellStyle = DataGridViewCellStyle28
        Me.bultos_orders.FillWeight = 36.0!
        resources.ApplyResources(Me.bultos_orders, "bultos_orders")
        Me.bultos_orders.Name = "bultos_orders"
        Me.bultos_orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'QuantityPerUnit_Orders
        '
        Me.QuantityPerUnit_Orders.DataPropertyName = "QuantityPerUnit"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.QuantityPerUnit_Orders.DefaultCellStyle = DataGridViewCellStyle29
        Me.QuantityPerUnit_Orders.FillWeight = 36.0!
        resources.ApplyResources(Me.QuantityPerUnit_Orders, "QuantityPerUnit_Orders")
        Me.QuantityPerUnit_Orders.Name = "QuantityPerUnit_Orders"
        Me.QuantityPerUnit_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Format = "N0"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.Quantity_Orders.DefaultCellStyle = DataGridViewCellStyle30
        Me.Quantity_Orders.FillWeight = 63.0!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        Me.Quantity_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle31
        Me.UnitPrice_Orders.FillWeight = 64.0!
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        Me.UnitPrice_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PricePurchase_Orders
        '
        Me.PricePurchase_Orders.DataPropertyName = "UnitPricePuchase"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PricePurchase_Orders.DefaultCellStyle = DataGridViewCellStyle32
        Me.PricePurchase_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.PricePurchase_Orders, "PricePurchase_Orders")
        Me.PricePurchase_Orders.Name = "PricePurchase_Orders"
        Me.PricePurchase_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Format = "N0"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.Discount_Orders.DefaultCellStyle = DataGridViewCellStyle33
        Me.Discount_Orders.FillWeight = 64.0!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.MaxInputLength = 3
        Me.Discount_Orders.Name = "Discount_Orders"
        Me.Discount_Orders.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Discount_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 238.0!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        Me.ProductName_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BarCode_Orders
        '
        Me.BarCode_Orders.DataPropertyName = "BarCode"
        Me.BarCode_Orders.FillWeight = 180.0!
        resources.ApplyResources(Me.BarCode_Orders, "BarCode_Orders")
        Me.BarCode_Orders.Name = "BarCode_Orders"
        Me.BarCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountedPrice
        '
        Me.DiscountedPrice.DataPropertyName = "DiscountedPrice"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle34.Format = "N3"
        Me.DiscountedPrice.DefaultCellStyle = DataGridViewCellStyle34
        Me.DiscountedPrice.FillWeight = 67.0!
        resources.ApplyResources(Me.DiscountedPrice, "DiscountedPrice")
        Me.DiscountedPrice.Name = "DiscountedPrice"
        Me.DiscountedPrice.ReadOnly = True
        '
        'Discounttotal_Orders
        '
        Me.Discounttotal_Orders.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Format = "N3"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.Discounttotal_Orders.DefaultCellStyle = DataGridViewCellStyle35
        Me.Discounttotal_Orders.FillWeight = 63.0!
        resources.ApplyResources(Me.Discounttotal_Orders, "Discounttotal_Orders")
        Me.Discounttotal_Orders.Name = "Discounttotal_Orders"
        Me.Discounttotal_Orders.ReadOnly = True
        Me.Discounttotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Tax.DefaultCellStyle = DataGridViewCellStyle36
        Me.Tax.FillWeight = 44.0!
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        Me.Tax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TaxC
        '
        Me.TaxC.DataPropertyName = "TaxC"
        Me.TaxC.FillWeight = 44.0!
        resources.ApplyResources(Me.TaxC, "TaxC")
        Me.TaxC.Name = "TaxC"
        Me.TaxC.ReadOnly = True
        Me.TaxC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Profits
        '
        Me.Profits.DataPropertyName = "Profits"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Format = "N3"
        DataGridViewCellStyle37.NullValue = "0"
        Me.Profits.DefaultCellStyle = DataGridViewCellStyle37
        Me.Profits.FillWeight = 44.0!
        resources.ApplyResources(Me.Profits, "Profits")
        Me.Profits.Name = "Profits"
        Me.Profits.ReadOnly = True
        Me.Profits.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle38
        Me.Subtotal_Orders.FillWeight = 55.0!
        resources.ApplyResources(Me.Subtotal_Orders, "Subtotal_Orders")
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PriceBase
        '
        Me.PriceBase.DataPropertyName = "PriceBase"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PriceBase.DefaultCellStyle = DataGridViewCellStyle39
        Me.PriceBase.FillWeight = 44.0!
        resources.ApplyResources(Me.PriceBase, "PriceBase")
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.ReadOnly = True
        Me.PriceBase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PriceIncTax
        '
        Me.PriceIncTax.DataPropertyName = "PriceIncTax"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PriceIncTax.DefaultCellStyle = DataGridViewCellStyle40
        Me.PriceIncTax.FillWeight = 44.0!
        resources.ApplyResources(Me.PriceIncTax, "PriceIncTax")
        Me.PriceIncTax.Name = "PriceIncTax"
        Me.PriceIncTax.ReadOnly = True
        Me.PriceIncTax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 44.0!
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'fjson
        '
        Me.fjson.DataPropertyName = "fjson"
        resources.ApplyResources(Me.fjson, "fjson")
        Me.fjson.Name = "fjson"
        '
        'EDiscount
        '
        Me.EDiscount.DataPropertyName = "EDiscount"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.Format = "N2"
        DataGridViewCellStyle41.NullValue = "0"
        Me.EDiscount.DefaultCellStyle = DataGridViewCellStyle41
        Me.EDiscount.FillWeight = 50.0!
        resources.ApplyResources(Me.EDiscount, "EDiscount")
        Me.EDiscount.Name = "EDiscount"
        Me.EDiscount.ReadOnly = True
        '
        'EC
        '
        Me.EC.DataPropertyName = "EC"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Format = "N2"
        Me.EC.DefaultCellStyle = DataGridViewCellStyle42
        Me.EC.FillWeight = 50.0!
        resources.ApplyResources(Me.EC, "EC")
        Me.EC.Name = "EC"
        Me.EC.ReadOnly = True
        '
        'Weight
        '
        Me.Weight.DataPropertyName = "weight"
        Me.Weight.FillWeight = 50.0!
        resources.ApplyResources(Me.Weight, "Weight")
        Me.Weight.Name = "Weight"
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Remark.DefaultCellStyle = DataGridViewCellStyle43
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        '
        'DiscountO
        '
        Me.DiscountO.DataPropertyName = "DiscountO"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountO.DefaultCellStyle = DataGridViewCellStyle44
        Me.DiscountO.FillWeight = 50.0!
        resources.ApplyResources(Me.DiscountO, "DiscountO")
        Me.DiscountO.Name = "DiscountO"
        '
        'DiscountI
        '
        Me.DiscountI.DataPropertyName = "DiscountI"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountI.DefaultCellStyle = DataGridViewCellStyle45
        Me.DiscountI.FillWeight = 50.0!
        resources.ApplyResources(Me.DiscountI, "DiscountI")
        Me.DiscountI.Name = "DiscountI"
        '
        'DiscountII
        '
        Me.DiscountII.DataPropertyName = "DiscountII"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountII.DefaultCellStyle = DataGridViewCellStyle46
        Me.DiscountII.FillWeight = 50.0!
        resources.ApplyResources(Me.DiscountII, "DiscountII")
        Me.DiscountII.Name = "DiscountII"
        '
        'ColumnPIC
        '
        Me.ColumnPIC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.ColumnPIC, "ColumnPIC")
        Me.ColumnPIC.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnPIC.Name = "ColumnPIC"
        Me.ColumnPIC.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnPIC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'UnitPrice_Orders_ReadOnly
        '
        Me.UnitPrice_Orders_ReadOnly.ActiveLinkColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Format = "N2"
        Me.UnitPrice_Orders_ReadOnly.DefaultCellStyle = DataGridViewCellStyle47
        Me.UnitPrice_Orders_ReadOnly.FillWeight = 64.0!
        resources.ApplyResources(Me.UnitPrice_Orders_ReadOnly, "UnitPrice_Orders_ReadOnly")
        Me.UnitPrice_Orders_ReadOnly.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.UnitPrice_Orders_ReadOnly.LinkColor = System.Drawing.Color.Black
        Me.UnitPrice_Orders_ReadOnly.Name = "UnitPrice_Orders_ReadOnly"
        Me.UnitPrice_Orders_ReadOnly.ReadOnly = True
        Me.UnitPrice_Orders_ReadOnly.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UnitPrice_Orders_ReadOnly.TrackVisitedState = False
        Me.UnitPrice_Orders_ReadOnly.VisitedLinkColor = System.Drawing.Color.Black
        '
        'ColumnBarCode
        '
        resources.ApplyResources(Me.ColumnBarCode, "ColumnBarCode")
        Me.ColumnBarCode.Name = "ColumnBarCode"
        '
        'SupplierID_Order
        '
        resources.ApplyResources(Me.SupplierID_Order, "SupplierID_Order")
        Me.SupplierID_Order.Name = "SupplierID_Order"
        Me.SupplierID_Order.ReadOnly = True
        '
        'TotalFormat
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "N2"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.TotalFormat.DefaultCellStyle = DataGridViewCellStyle48
        Me.TotalFormat.FillWeight = 64.0!
        resources.ApplyResources(Me.TotalFormat, "TotalFormat")
        Me.TotalFormat.Name = "TotalFormat"
        Me.TotalFormat.ReadOnly = True
        Me.TotalFormat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AccTax
        '
        resources.ApplyResources(Me.AccTax, "AccTax")
        Me.AccTax.Name = "AccTax"
        Me.AccTax.ReadOnly = True
        '
        'ProfitsED
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.NullValue = "0"
        Me.ProfitsED.DefaultCellStyle = DataGridViewCellStyle49
        Me.ProfitsED.FillWeight = 55.0!
        resources.ApplyResources(Me.ProfitsED, "ProfitsED")
        Me.ProfitsED.Name = "ProfitsED"
        Me.ProfitsED.ReadOnly = True
        '
        'ETotal
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ETotal.DefaultCellStyle = DataGridViewCellStyle50
        Me.ETotal.FillWeight = 60.0!
        resources.ApplyResources(Me.ETotal, "ETotal")
        Me.ETotal.Name = "ETotal"
        Me.ETotal.ReadOnly = True
        '
        'StockID
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StockID.DefaultCellStyle = DataGridViewCellStyle51
        Me.StockID.FillWeight = 20.0!
        resources.ApplyResources(Me.StockID, "StockID")
        Me.StockID.Name = "StockID"
        Me.StockID.ReadOnly = True
        '
        'StockName
        '
        Me.StockName.FillWeight = 80.0!
        resources.ApplyResources(Me.StockName, "StockName")
        Me.StockName.Name = "StockName"
        Me.StockName.ReadOnly = True
        Me.StockName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Stock_Orders
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N0"
        Me.Stock_Orders.DefaultCellStyle = DataGridViewCellStyle52
        Me.Stock_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.Stock_Orders, "Stock_Orders")
        Me.Stock_Orders.Name = "Stock_Orders"
        Me.Stock_Orders.ReadOnly = True
        '
        'subtotalCalc
        '
        resources.ApplyResources(Me.subtotalCalc, "subtotalCalc")
        Me.subtotalCalc.Name = "subtotalCalc"
        Me.subtotalCalc.ReadOnly = True
        '
        'PriceBasePrint
        '
        resources.ApplyResources(Me.PriceBasePrint, "PriceBasePrint")
        Me.PriceBasePrint.Name = "PriceBasePrint"
        '
        'DiscountFinal
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountFinal.DefaultCellStyle = DataGridViewCellStyle53
        Me.DiscountFinal.FillWeight = 50.0!
        resources.ApplyResources(Me.DiscountFinal, "DiscountFinal")
        Me.DiscountFinal.Name = "DiscountFinal"
        Me.DiscountFinal.ReadOnly = True
        '
        'ContextMenuStripProduct
        '
        Me.ContextMenuStripProduct.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem1, Me.察看详细资料ToolStripMenuItem, Me.ToolStripSeparator10, Me.选择成品条码ToolStripMenuItem, Me.查看关联条码ToolStripMenuItem, Me.ToolStripSeparator9, Me.库位查询ToolStripMenuItem, Me.ToolStripSeparator14, Me.颜色尺寸选择器ToolStripMenuItem, Me.临时设置为特殊商品ToolStripMenuItem, Me.ToolStripSeparator28, Me.Menu设置为不打折商品, Me.显示折扣折扣I折扣IIToolStripMenuItem})
        Me.ContextMenuStripProduct.Name = "ContextMenuStripProduct"
        resources.ApplyResources(Me.ContextMenuStripProduct, "ContextMenuStripProduct")
        '
        '删除ToolStripMenuItem1
        '
        Me.删除ToolStripMenuItem1.Name = "删除ToolStripMenuItem1"
        resources.ApplyResources(Me.删除ToolStripMenuItem1, "删除ToolStripMenuItem1")
        '
        '察看详细资料ToolStripMenuItem
        '
        Me.察看详细资料ToolStripMenuItem.Name = "察看详细资料ToolStripMenuItem"
        resources.ApplyResources(Me.察看详细资料ToolStripMenuItem, "察看详细资料ToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        '选择成品条码ToolStripMenuItem
        '
        Me.选择成品条码ToolStripMenuItem.Name = "选择成品条码ToolStripMenuItem"
        resources.ApplyResources(Me.选择成品条码ToolStripMenuItem, "选择成品条码ToolStripMenuItem")
        '
        '查看关联条码ToolStripMenuItem
        '
        Me.查看关联条码ToolStripMenuItem.Name = "查看关联条码ToolStripMenuItem"
        resources.ApplyResources(Me.查看关联条码ToolStripMenuItem, "查看关联条码ToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '库位查询ToolStripMenuItem
        '
        Me.库位查询ToolStripMenuItem.Name = "库位查询ToolStripMenuItem"
        resources.ApplyResources(Me.库位查询ToolStripMenuItem, "库位查询ToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        '颜色尺寸选择器ToolStripMenuItem
        '
        Me.颜色尺寸选择器ToolStripMenuItem.Name = "颜色尺寸选择器ToolStripMenuItem"
        resources.ApplyResources(Me.颜色尺寸选择器ToolStripMenuItem, "颜色尺寸选择器ToolStripMenuItem")
        '
        '临时设置为特殊商品ToolStripMenuItem
        '
        Me.临时设置为特殊商品ToolStripMenuItem.Name = "临时设置为特殊商品ToolStripMenuItem"
        resources.ApplyResources(Me.临时设置为特殊商品ToolStripMenuItem, "临时设置为特殊商品ToolStripMenuItem")
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        resources.ApplyResources(Me.ToolStripSeparator28, "ToolStripSeparator28")
        '
        'Menu设置为不打折商品
        '
        Me.Menu设置为不打折商品.Name = "Menu设置为不打折商品"
        resources.ApplyResources(Me.Menu设置为不打折商品, "Menu设置为不打折商品")
        '
        '显示折扣折扣I折扣IIToolStripMenuItem
        '
        Me.显示折扣折扣I折扣IIToolStripMenuItem.Name = "显示折扣折扣I折扣IIToolStripMenuItem"
        resources.ApplyResources(Me.显示折扣折扣I折扣IIToolStripMenuItem, "显示折扣折扣I折扣IIToolStripMenuItem")
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.TabStop = False
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.OrderDateLabel1, "OrderDateLabel1")
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4"), resources.GetString("StatusComboBox.Items5"), resources.GetString("StatusComboBox.Items6")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'TextBoxVISA
        '
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
        '
        'TextBoxOthers
        '
        resources.ApplyResources(Me.TextBoxOthers, "TextBoxOthers")
        Me.TextBoxOthers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayOthers", True))
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.TabStop = False
        '
        'TextBoxPay
        '
        resources.ApplyResources(Me.TextBoxPay, "TextBoxPay")
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Cash", True))
        Me.TextBoxPay.Name = "TextBoxPay"
        '
        'TextBoxPayMode
        '
        resources.ApplyResources(Me.TextBoxPayMode, "TextBoxPayMode")
        Me.TextBoxPayMode.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.TabStop = False
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.SupplierID, Me.ReorderLevel, Me.UserCode, Me.ProductName4, Me.BarCode, Me.ProductName, Me.QuantityPerUnit2, Me.QuantityPerUnit, Me.PricePurchase, Me.Discontinued, Me.UnitPrice, Me.UnitPrice2, Me.UnitPrice3, Me.UnitPrice4, Me.UnitPrice5, Me.UnitPrice6, Me.UnitPrice7, Me.UnitPrice8, Me.Discount, Me.Tax888, Me.Units2InStockP, Me.ColumnPurchaseTotal, Me.UnitsInStock, Me.ColumnCurAlmacen, Me.ProductName3})
        Me.ProductsDataGridView.DataSource = Me.ProductsLiteBindingSource
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductsDataGridView.DefaultCellStyle = DataGridViewCellStyle55
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        resources.ApplyResources(Me.SupplierID, "SupplierID")
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        '
        'ReorderLevel
        '
        Me.ReorderLevel.DataPropertyName = "ReorderLevel"
        resources.ApplyResources(Me.ReorderLevel, "ReorderLevel")
        Me.ReorderLevel.Name = "ReorderLevel"
        Me.ReorderLevel.ReadOnly = True
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.FillWeight = 120.0!
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName4
        '
        Me.ProductName4.DataPropertyName = "ProductName4"
        resources.ApplyResources(Me.ProductName4, "ProductName4")
        Me.ProductName4.Name = "ProductName4"
        Me.ProductName4.ReadOnly = True
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 300.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'QuantityPerUnit2
        '
        Me.QuantityPerUnit2.DataPropertyName = "QuantityPerUnit2nd"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.QuantityPerUnit2.DefaultCellStyle = DataGridViewCellStyle56
        resources.ApplyResources(Me.QuantityPerUnit2, "QuantityPerUnit2")
        Me.QuantityPerUnit2.Name = "QuantityPerUnit2"
        Me.QuantityPerUnit2.ReadOnly = True
        '
        'QuantityPerUnit
        '
        Me.QuantityPerUnit.DataPropertyName = "QuantityPerUnit"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.QuantityPerUnit.DefaultCellStyle = DataGridViewCellStyle57
        resources.ApplyResources(Me.QuantityPerUnit, "QuantityPerUnit")
        Me.QuantityPerUnit.Name = "QuantityPerUnit"
        Me.QuantityPerUnit.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'Discontinued
        '
        Me.Discontinued.DataPropertyName = "Discontinued"
        resources.ApplyResources(Me.Discontinued, "Discontinued")
        Me.Discontinued.Name = "Discontinued"
        Me.Discontinued.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "N2"
        DataGridViewCellStyle58.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle58
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'UnitPrice2
        '
        Me.UnitPrice2.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.UnitPrice2.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.UnitPrice2, "UnitPrice2")
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.ReadOnly = True
        '
        'UnitPrice3
        '
        Me.UnitPrice3.DataPropertyName = "UnitPrice3"
        resources.ApplyResources(Me.UnitPrice3, "UnitPrice3")
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.ReadOnly = True
        '
        'UnitPrice4
        '
        Me.UnitPrice4.DataPropertyName = "UnitPrice4"
        resources.ApplyResources(Me.UnitPrice4, "UnitPrice4")
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.ReadOnly = True
        '
        'UnitPrice5
        '
        Me.UnitPrice5.DataPropertyName = "UnitPrice5"
        resources.ApplyResources(Me.UnitPrice5, "UnitPrice5")
        Me.UnitPrice5.Name = "UnitPrice5"
        Me.UnitPrice5.ReadOnly = True
        '
        'UnitPrice6
        '
        Me.UnitPrice6.DataPropertyName = "UnitPrice6"
        resources.ApplyResources(Me.UnitPrice6, "UnitPrice6")
        Me.UnitPrice6.Name = "UnitPrice6"
        Me.UnitPrice6.ReadOnly = True
        '
        'UnitPrice7
        '
        Me.UnitPrice7.DataPropertyName = "UnitPrice7"
        resources.ApplyResources(Me.UnitPrice7, "UnitPrice7")
        Me.UnitPrice7.Name = "UnitPrice7"
        Me.UnitPrice7.ReadOnly = True
        '
        'UnitPrice8
        '
        Me.UnitPrice8.DataPropertyName = "UnitPrice8"
        resources.ApplyResources(Me.UnitPrice8, "UnitPrice8")
        Me.UnitPrice8.Name = "UnitPrice8"
        Me.UnitPrice8.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Tax888
        '
        Me.Tax888.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax888, "Tax888")
        Me.Tax888.Name = "Tax888"
        Me.Tax888.ReadOnly = True
        '
        'Units2InStockP
        '
        Me.Units2InStockP.DataPropertyName = "Units3InStock"
        resources.ApplyResources(Me.Units2InStockP, "Units2InStockP")
        Me.Units2InStockP.Name = "Units2InStockP"
        Me.Units2InStockP.ReadOnly = True
        '
        'ColumnPurchaseTotal
        '
        resources.ApplyResources(Me.ColumnPurchaseTotal, "ColumnPurchaseTotal")
        Me.ColumnPurchaseTotal.Name = "ColumnPurchaseTotal"
        Me.ColumnPurchaseTotal.ReadOnly = True
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnitsInStock.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.UnitsInStock, "UnitsInStock")
        Me.UnitsInStock.Name = "UnitsInStock"
        Me.UnitsInStock.ReadOnly = True
        '
        'ColumnCurAlmacen
        '
        resources.ApplyResources(Me.ColumnCurAlmacen, "ColumnCurAlmacen")
        Me.ColumnCurAlmacen.Name = "ColumnCurAlmacen"
        Me.ColumnCurAlmacen.ReadOnly = True
        '
        'ProductName3
        '
        Me.ProductName3.DataPropertyName = "ProductName3"
        resources.ApplyResources(Me.ProductName3, "ProductName3")
        Me.ProductName3.Name = "ProductName3"
        Me.ProductName3.ReadOnly = True
        '
        'ProductsLiteBindingSource
        '
        Me.ProductsLiteBindingSource.DataSource = GetType(DORVOLIO.Models.Dto.ProductsOrder)
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'BindingNavigatorOrder_Details
        '
        Me.BindingNavigatorOrder_Details.AddNewItem = Me.ToolStripButtonOrder_DetailsAdd
        Me.BindingNavigatorOrder_Details.BindingSource = Me.Order_DetailsBindingSource
        Me.BindingNavigatorOrder_Details.CountItem = Nothing
        Me.BindingNavigatorOrder_Details.CountItemFormat = "{0}"
        Me.BindingNavigatorOrder_Details.DeleteItem = Me.BindingDetailsNavigatorDeleteItem
        resources.ApplyResources(Me.BindingNavigatorOrder_Details, "BindingNavigatorOrder_Details")
        Me.BindingNavigatorOrder_Details.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonOrder_DetailsAdd, Me.BindingDetailsNavigatorDeleteItem})
        Me.BindingNavigatorOrder_Details.MoveFirstItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveLastItem = Nothing
        Me.BindingNavigatorOrder_Details.MoveNextItem = Nothing
        Me.BindingNavigatorOrder_Details.MovePreviousItem = Nothing
        Me.BindingNavigatorOrder_Details.Name = "BindingNavigatorOrder_Details"
        Me.BindingNavigatorOrder_Details.PositionItem = Nothing
        '
        'ToolStripButtonOrder_DetailsAdd
        '
        Me.ToolStripButtonOrder_DetailsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonOrder_DetailsAdd, "ToolStripButtonOrder_DetailsAdd")
        Me.ToolStripButtonOrder_DetailsAdd.Name = "ToolStripButtonOrder_DetailsAdd"
        '
        'BindingDetailsNavigatorDeleteItem
        '
        Me.BindingDetailsNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingDetailsNavigatorDeleteItem, "BindingDetailsNavigatorDeleteItem")
        Me.BindingDetailsNavigatorDeleteItem.Name = "BindingDetailsNavigatorDeleteItem"
        '
        'ReceivdTextBox
        '
        Me.ReceivdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Receivd", True))
        resources.ApplyResources(Me.ReceivdTextBox, "ReceivdTextBox")
        Me.ReceivdTextBox.Name = "ReceivdTextBox"
        Me.ReceivdTextBox.ReadOnly = True
        '
        'TextBoxProfits
        '
        resources.ApplyResources(Me.TextBoxProfits, "TextBoxProfits")
        Me.TextBoxProfits.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Profits", True))
        Me.TextBoxProfits.Name = "TextBoxProfits"
        Me.TextBoxProfits.ReadOnly = True
        '
        'PanelHide
        '
        resources.ApplyResources(Me.PanelHide, "PanelHide")
        Me.PanelHide.Controls.Add(Me.LabelOrdersDtoLevel)
        Me.PanelHide.Name = "PanelHide"
        '
        'LabelOrdersDtoLevel
        '
        resources.ApplyResources(Me.LabelOrdersDtoLevel, "LabelOrdersDtoLevel")
        Me.LabelOrdersDtoLevel.ForeColor = System.Drawing.Color.Red
        Me.LabelOrdersDtoLevel.Name = "LabelOrdersDtoLevel"
        '
        'Timer_NewTicket
        '
        Me.Timer_NewTicket.Interval = 50
        '
        'LabelStrTax
        '
        resources.ApplyResources(Me.LabelStrTax, "LabelStrTax")
        Me.LabelStrTax.ForeColor = System.Drawing.Color.Blue
        Me.LabelStrTax.Name = "LabelStrTax"
        '
        'TextBoxTax
        '
        Me.TextBoxTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TaxC", True))
        resources.ApplyResources(Me.TextBoxTax, "TextBoxTax")
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.ReadOnly = True
        Me.TextBoxTax.TabStop = False
        '
        'LabelStrBase
        '
        resources.ApplyResources(Me.LabelStrBase, "LabelStrBase")
        Me.LabelStrBase.Name = "LabelStrBase"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceBase", True))
        resources.ApplyResources(Me.TextBoxBase, "TextBoxBase")
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.ReadOnly = True
        Me.TextBoxBase.TabStop = False
        '
        'PanelTax
        '
        resources.ApplyResources(Me.PanelTax, "PanelTax")
        Me.PanelTax.Controls.Add(Me.TextBoxAttachTax)
        Me.PanelTax.Controls.Add(Me.LabelStrExtTac)
        Me.PanelTax.Controls.Add(Me.TextBoxPriceIncTax)
        Me.PanelTax.Controls.Add(Me.LabelStrTotalWithTax)
        Me.PanelTax.Controls.Add(Me.TextBoxTax)
        Me.PanelTax.Controls.Add(Me.LabelSalsman)
        Me.PanelTax.Controls.Add(Me.LabelStrTax)
        Me.PanelTax.Controls.Add(Me.TextBoxBase)
        Me.PanelTax.Controls.Add(Me.LabelStrBase)
        Me.PanelTax.Name = "PanelTax"
        '
        'TextBoxAttachTax
        '
        Me.TextBoxAttachTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AttachTax", True))
        resources.ApplyResources(Me.TextBoxAttachTax, "TextBoxAttachTax")
        Me.TextBoxAttachTax.Name = "TextBoxAttachTax"
        Me.TextBoxAttachTax.ReadOnly = True
        Me.TextBoxAttachTax.TabStop = False
        '
        'LabelStrExtTac
        '
        resources.ApplyResources(Me.LabelStrExtTac, "LabelStrExtTac")
        Me.LabelStrExtTac.Name = "LabelStrExtTac"
        '
        'TextBoxPriceIncTax
        '
        Me.TextBoxPriceIncTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PriceIncTax", True))
        resources.ApplyResources(Me.TextBoxPriceIncTax, "TextBoxPriceIncTax")
        Me.TextBoxPriceIncTax.Name = "TextBoxPriceIncTax"
        Me.TextBoxPriceIncTax.ReadOnly = True
        Me.TextBoxPriceIncTax.TabStop = False
        '
        'LabelStrTotalWithTax
        '
        resources.ApplyResources(Me.LabelStrTotalWithTax, "LabelStrTotalWithTax")
        Me.LabelStrTotalWithTax.Name = "LabelStrTotalWithTax"
        '
        'LabelSalsman
        '
        Me.LabelSalsman.BackColor = System.Drawing.SystemColors.Window
        Me.LabelSalsman.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSalsman.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.LabelSalsman, "LabelSalsman")
        Me.LabelSalsman.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelSalsman.Name = "LabelSalsman"
        '
        'TextBoxEDGProfits
        '
        resources.ApplyResources(Me.TextBoxEDGProfits, "TextBoxEDGProfits")
        Me.TextBoxEDGProfits.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "EDGProfits", True))
        Me.TextBoxEDGProfits.Name = "TextBoxEDGProfits"
        Me.TextBoxEDGProfits.ReadOnly = True
        '
        'TaxTypeComboBox
        '
        resources.ApplyResources(Me.TaxTypeComboBox, "TaxTypeComboBox")
        Me.TaxTypeComboBox.DisplayMember = "TaxType"
        Me.TaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxTypeComboBox.FormattingEnabled = True
        Me.TaxTypeComboBox.Items.AddRange(New Object() {resources.GetString("TaxTypeComboBox.Items"), resources.GetString("TaxTypeComboBox.Items1"), resources.GetString("TaxTypeComboBox.Items2"), resources.GetString("TaxTypeComboBox.Items3"), resources.GetString("TaxTypeComboBox.Items4")})
        Me.TaxTypeComboBox.Name = "TaxTypeComboBox"
        Me.TaxTypeComboBox.ValueMember = "TaxType"
        '
        'CheckBoxAttachTax
        '
        resources.ApplyResources(Me.CheckBoxAttachTax, "CheckBoxAttachTax")
        Me.CheckBoxAttachTax.Name = "CheckBoxAttachTax"
        Me.CheckBoxAttachTax.UseVisualStyleBackColor = True
        '
        'GroupBoxPayStatus
        '
        resources.ApplyResources(Me.GroupBoxPayStatus, "GroupBoxPayStatus")
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxBank)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrBank)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxPayMode)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxPay)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxOthers)
        Me.GroupBoxPayStatus.Controls.Add(Me.TextBoxVISA)
        Me.GroupBoxPayStatus.Controls.Add(ReceivdLabel)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrPay)
        Me.GroupBoxPayStatus.Controls.Add(Me.ReceivdTextBox)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrVisa)
        Me.GroupBoxPayStatus.Controls.Add(LabelStrOthers)
        Me.GroupBoxPayStatus.Name = "GroupBoxPayStatus"
        Me.GroupBoxPayStatus.TabStop = False
        '
        'TextBoxBank
        '
        resources.ApplyResources(Me.TextBoxBank, "TextBoxBank")
        Me.TextBoxBank.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Bank", True))
        Me.TextBoxBank.Name = "TextBoxBank"
        Me.TextBoxBank.TabStop = False
        '
        'RequiredDateLabel
        '
        resources.ApplyResources(Me.RequiredDateLabel, "RequiredDateLabel")
        Me.RequiredDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RequiredDateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "RequiredDate", True))
        Me.RequiredDateLabel.ForeColor = System.Drawing.Color.DimGray
        Me.RequiredDateLabel.Name = "RequiredDateLabel"
        '
        'CheckBoxFac
        '
        resources.ApplyResources(Me.CheckBoxFac, "CheckBoxFac")
        Me.CheckBoxFac.Name = "CheckBoxFac"
        Me.CheckBoxFac.UseVisualStyleBackColor = True
        '
        'TextBoxRemark
        '
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Remark", True))
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'LabelPaid
        '
        resources.ApplyResources(Me.LabelPaid, "LabelPaid")
        Me.LabelPaid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPaid.ForeColor = System.Drawing.Color.Gray
        Me.LabelPaid.Name = "LabelPaid"
        Me.LabelPaid.Tag = "noTrans"
        '
        'LabelCustomer
        '
        Me.LabelCustomer.AutoEllipsis = True
        Me.LabelCustomer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LabelCustomer, "LabelCustomer")
        Me.LabelCustomer.Name = "LabelCustomer"
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.OrderDateDateTimePicker, "OrderDateDateTimePicker")
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        '
        'TextBoxPuchaseTotal
        '
        resources.ApplyResources(Me.TextBoxPuchaseTotal, "TextBoxPuchaseTotal")
        Me.TextBoxPuchaseTotal.Name = "TextBoxPuchaseTotal"
        Me.TextBoxPuchaseTotal.ReadOnly = True
        '
        'LabelMSG
        '
        resources.ApplyResources(Me.LabelMSG, "LabelMSG")
        Me.LabelMSG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMSG.ForeColor = System.Drawing.Color.Black
        Me.LabelMSG.Name = "LabelMSG"
        Me.LabelMSG.Tag = "noTrans"
        '
        'LabelStrStockName
        '
        resources.ApplyResources(Me.LabelStrStockName, "LabelStrStockName")
        Me.LabelStrStockName.Name = "LabelStrStockName"
        '
        'ComboBoxAlmacen
        '
        Me.ComboBoxAlmacen.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "ShipVia", True))
        Me.ComboBoxAlmacen.DataSource = Me.StockNameBindingSource
        Me.ComboBoxAlmacen.DisplayMember = "stock_ID"
        resources.ApplyResources(Me.ComboBoxAlmacen, "ComboBoxAlmacen")
        Me.ComboBoxAlmacen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxAlmacen.FormattingEnabled = True
        Me.ComboBoxAlmacen.Name = "ComboBoxAlmacen"
        Me.ComboBoxAlmacen.TabStop = False
        Me.ComboBoxAlmacen.ValueMember = "id"
        '
        'StockNameBindingSource
        '
        Me.StockNameBindingSource.DataMember = "StockName"
        Me.StockNameBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'LabelDTO
        '
        resources.ApplyResources(Me.LabelDTO, "LabelDTO")
        Me.LabelDTO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipName", True))
        Me.LabelDTO.Name = "LabelDTO"
        '
        'TimerPriceTotal
        '
        Me.TimerPriceTotal.Interval = 1000
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Order.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        Me.SaveFileDialog.RestoreDirectory = True
        '
        'ShipAddressTextBox
        '
        resources.ApplyResources(Me.ShipAddressTextBox, "ShipAddressTextBox")
        Me.ShipAddressTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShipAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipAddress", True))
        Me.ShipAddressTextBox.Name = "ShipAddressTextBox"
        Me.ShipAddressTextBox.ReadOnly = True
        '
        'Label_CID
        '
        Me.Label_CID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerID", True))
        resources.ApplyResources(Me.Label_CID, "Label_CID")
        Me.Label_CID.Name = "Label_CID"
        '
        'TimerPaste
        '
        Me.TimerPaste.Interval = 2500
        '
        'PictureBoxInDB
        '
        resources.ApplyResources(Me.PictureBoxInDB, "PictureBoxInDB")
        Me.PictureBoxInDB.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInDB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxInDB.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PictureBoxInDB.Name = "PictureBoxInDB"
        Me.PictureBoxInDB.TabStop = False
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.AllowNew = True
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'PictureBoxNoInDB
        '
        resources.ApplyResources(Me.PictureBoxNoInDB, "PictureBoxNoInDB")
        Me.PictureBoxNoInDB.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxNoInDB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxNoInDB.Name = "PictureBoxNoInDB"
        Me.PictureBoxNoInDB.TabStop = False
        '
        'LabelMsgProductNameAndPrice
        '
        resources.ApplyResources(Me.LabelMsgProductNameAndPrice, "LabelMsgProductNameAndPrice")
        Me.LabelMsgProductNameAndPrice.AutoEllipsis = True
        Me.LabelMsgProductNameAndPrice.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsgProductNameAndPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMsgProductNameAndPrice.Name = "LabelMsgProductNameAndPrice"
        '
        'LabelPRemark
        '
        resources.ApplyResources(Me.LabelPRemark, "LabelPRemark")
        Me.LabelPRemark.BackColor = System.Drawing.Color.Transparent
        Me.LabelPRemark.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Products1BindingSource, "Remark", True))
        Me.LabelPRemark.Name = "LabelPRemark"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Status", True))
        resources.ApplyResources(Me.TextBoxStatus, "TextBoxStatus")
        Me.TextBoxStatus.Name = "TextBoxStatus"
        '
        'TaxIncludeCheckBox
        '
        resources.ApplyResources(Me.TaxIncludeCheckBox, "TaxIncludeCheckBox")
        Me.TaxIncludeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrdersBindingSource, "TaxInclude", True))
        Me.TaxIncludeCheckBox.ForeColor = System.Drawing.Color.SlateGray
        Me.TaxIncludeCheckBox.Name = "TaxIncludeCheckBox"
        Me.TaxIncludeCheckBox.UseVisualStyleBackColor = True
        '
        'Label_Status
        '
        Me.Label_Status.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Status", True))
        resources.ApplyResources(Me.Label_Status, "Label_Status")
        Me.Label_Status.Name = "Label_Status"
        '
        'FacturaID2TextBox
        '
        Me.FacturaID2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID2", True))
        resources.ApplyResources(Me.FacturaID2TextBox, "FacturaID2TextBox")
        Me.FacturaID2TextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaID2TextBox.Name = "FacturaID2TextBox"
        Me.FacturaID2TextBox.ReadOnly = True
        Me.FacturaID2TextBox.TabStop = False
        '
        'LabelFacOffice
        '
        Me.LabelFacOffice.ContextMenuStrip = Me.ContextMenuStripF2F3modify
        resources.ApplyResources(Me.LabelFacOffice, "LabelFacOffice")
        Me.LabelFacOffice.Name = "LabelFacOffice"
        '
        'ContextMenuStripF2F3modify
        '
        Me.ContextMenuStripF2F3modify.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Factura2ToolStripMenuItem, Me.Factura3ToolStripMenuItem, Me.FacturaToolStripMenuItem, Me.ToolStripSeparator27, Me.menuInvoiceA, Me.menuInvoiceB, Me.menuInvoiceC})
        Me.ContextMenuStripF2F3modify.Name = "ContextMenuStripF2F3modify"
        resources.ApplyResources(Me.ContextMenuStripF2F3modify, "ContextMenuStripF2F3modify")
        '
        'Factura2ToolStripMenuItem
        '
        Me.Factura2ToolStripMenuItem.Name = "Factura2ToolStripMenuItem"
        resources.ApplyResources(Me.Factura2ToolStripMenuItem, "Factura2ToolStripMenuItem")
        '
        'Factura3ToolStripMenuItem
        '
        Me.Factura3ToolStripMenuItem.Name = "Factura3ToolStripMenuItem"
        resources.ApplyResources(Me.Factura3ToolStripMenuItem, "Factura3ToolStripMenuItem")
        '
        'FacturaToolStripMenuItem
        '
        Me.FacturaToolStripMenuItem.Name = "FacturaToolStripMenuItem"
        resources.ApplyResources(Me.FacturaToolStripMenuItem, "FacturaToolStripMenuItem")
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        resources.ApplyResources(Me.ToolStripSeparator27, "ToolStripSeparator27")
        '
        'menuInvoiceA
        '
        Me.menuInvoiceA.Name = "menuInvoiceA"
        resources.ApplyResources(Me.menuInvoiceA, "menuInvoiceA")
        '
        'menuInvoiceB
        '
        Me.menuInvoiceB.Name = "menuInvoiceB"
        resources.ApplyResources(Me.menuInvoiceB, "menuInvoiceB")
        '
        'menuInvoiceC
        '
        Me.menuInvoiceC.Name = "menuInvoiceC"
        resources.ApplyResources(Me.menuInvoiceC, "menuInvoiceC")
        '
        'CheckBoxAttachTaxInc
        '
        resources.ApplyResources(Me.CheckBoxAttachTaxInc, "CheckBoxAttachTaxInc")
        Me.CheckBoxAttachTaxInc.Name = "CheckBoxAttachTaxInc"
        Me.CheckBoxAttachTaxInc.UseVisualStyleBackColor = True
        '
        'LabelEmployeeName
        '
        Me.LabelEmployeeName.BackColor = System.Drawing.SystemColors.Control
        Me.LabelEmployeeName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEmployeeName.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.LabelEmployeeName, "LabelEmployeeName")
        Me.LabelEmployeeName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelEmployeeName.Name = "LabelEmployeeName"
        Me.LabelEmployeeName.UseMnemonic = False
        '
        'LabelLabelEmployeeID
        '
        resources.ApplyResources(Me.LabelLabelEmployeeID, "LabelLabelEmployeeID")
        Me.LabelLabelEmployeeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "EmployeeID", True))
        Me.LabelLabelEmployeeID.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabelLabelEmployeeID.Name = "LabelLabelEmployeeID"
        '
        'TimerPIDSerial
        '
        Me.TimerPIDSerial.Interval = 1000
        '
        'TimerPay
        '
        Me.TimerPay.Interval = 200
        '
        'LabelPrintRow
        '
        Me.LabelPrintRow.BackColor = System.Drawing.Color.White
        Me.LabelPrintRow.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipPostalCode", True))
        Me.LabelPrintRow.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.LabelPrintRow, "LabelPrintRow")
        Me.LabelPrintRow.Name = "LabelPrintRow"
        '
        'LabelFac3
        '
        resources.ApplyResources(Me.LabelFac3, "LabelFac3")
        Me.LabelFac3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID3", True))
        Me.LabelFac3.Name = "LabelFac3"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "Menu.txt"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        Me.OpenFileDialog.InitialDirectory = "Bakup"
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'TimerButtonToPay
        '
        Me.TimerButtonToPay.Interval = 500
        '
        'ProgressBarImportPu
        '
        resources.ApplyResources(Me.ProgressBarImportPu, "ProgressBarImportPu")
        Me.ProgressBarImportPu.Name = "ProgressBarImportPu"
        Me.ProgressBarImportPu.Step = 1
        '
        'Button折上折
        '
        resources.ApplyResources(Me.Button折上折, "Button折上折")
        Me.Button折上折.ForeColor = System.Drawing.Color.DarkRed
        Me.Button折上折.Name = "Button折上折"
        Me.Button折上折.UseVisualStyleBackColor = True
        '
        'NumericUpDown折上折I
        '
        resources.ApplyResources(Me.NumericUpDown折上折I, "NumericUpDown折上折I")
        Me.NumericUpDown折上折I.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "Discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        Me.NumericUpDown折上折I.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown折上折I.Name = "NumericUpDown折上折I"
        '
        'ButtonChgDate
        '
        Me.ButtonChgDate.BackColor = System.Drawing.Color.CornflowerBlue
        resources.ApplyResources(Me.ButtonChgDate, "ButtonChgDate")
        Me.ButtonChgDate.ForeColor = System.Drawing.Color.White
        Me.ButtonChgDate.Name = "ButtonChgDate"
        Me.ButtonChgDate.UseVisualStyleBackColor = False
        '
        'TimerShowInfo
        '
        Me.TimerShowInfo.Interval = 120
        '
        'LabelTaxType
        '
        resources.ApplyResources(Me.LabelTaxType, "LabelTaxType")
        Me.LabelTaxType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTaxType.Name = "LabelTaxType"
        '
        'TimerSetReadOnlyLine
        '
        Me.TimerSetReadOnlyLine.Interval = 200
        '
        'LabelVIP
        '
        resources.ApplyResources(Me.LabelVIP, "LabelVIP")
        Me.LabelVIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVIP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelVIP.Name = "LabelVIP"
        '
        'LabelWeight
        '
        resources.ApplyResources(Me.LabelWeight, "LabelWeight")
        Me.LabelWeight.Name = "LabelWeight"
        '
        'LabelMessage
        '
        resources.ApplyResources(Me.LabelMessage, "LabelMessage")
        Me.LabelMessage.ForeColor = System.Drawing.Color.Red
        Me.LabelMessage.Name = "LabelMessage"
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'StockNameTableAdapter
        '
        Me.StockNameTableAdapter.ClearBeforeFill = True
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'ProductsLiteTableAdapter
        '
        Me.ProductsLiteTableAdapter.ClearBeforeFill = True
        '
        'Label线程执行标记
        '
        resources.ApplyResources(Me.Label线程执行标记, "Label线程执行标记")
        Me.Label线程执行标记.Name = "Label线程执行标记"
        '
        'Label计算税率合计
        '
        resources.ApplyResources(Me.Label计算税率合计, "Label计算税率合计")
        Me.Label计算税率合计.Name = "Label计算税率合计"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'OrderIDLabel
        '
        resources.ApplyResources(Me.OrderIDLabel, "OrderIDLabel")
        Me.OrderIDLabel.Name = "OrderIDLabel"
        '
        '输出销售到输出ExcelIIToolStripMenuItem
        '
        Me.输出销售到输出ExcelIIToolStripMenuItem.Name = "输出销售到输出ExcelIIToolStripMenuItem"
        resources.ApplyResources(Me.输出销售到输出ExcelIIToolStripMenuItem, "输出销售到输出ExcelIIToolStripMenuItem")
        '
        '输出销售到输出ExcelIIIToolStripMenuItem
        '
        Me.输出销售到输出ExcelIIIToolStripMenuItem.Name = "输出销售到输出ExcelIIIToolStripMenuItem"
        resources.ApplyResources(Me.输出销售到输出ExcelIIIToolStripMenuItem, "输出销售到输出ExcelIIIToolStripMenuItem")
        '
        'FormOrders
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OrderIDLabel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.CheckBoxAttachTax)
        Me.Controls.Add(Me.CheckBoxAttachTaxInc)
        Me.Controls.Add(Me.LabelEmployeeName)
        Me.Controls.Add(Me.Label计算税率合计)
        Me.Controls.Add(Me.Label线程执行标记)
        Me.Controls.Add(Me.LabelMessage)
        Me.Controls.Add(Me.PanelHide)
        Me.Controls.Add(Me.TextBoxEDGProfits)
        Me.Controls.Add(Me.TextBoxProfits)
        Me.Controls.Add(Me.LabelWeight)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.LabelPaid)
        Me.Controls.Add(Me.NumericUpDown折上折I)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.Button折上折)
        Me.Controls.Add(Me.LabelTaxType)
        Me.Controls.Add(Me.ProgressBarImportPu)
        Me.Controls.Add(Me.CheckBoxFac)
        Me.Controls.Add(Me.ShipAddressTextBox)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.ButtonChgDate)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.RequiredDateLabel)
        Me.Controls.Add(Me.LabelDTO)
        Me.Controls.Add(Me.LabelFacOffice)
        Me.Controls.Add(Me.Label_CID)
        Me.Controls.Add(Me.PictureBoxNoInDB)
        Me.Controls.Add(Me.TextBoxPuchaseTotal)
        Me.Controls.Add(LabelStrProfit)
        Me.Controls.Add(Me.GroupBoxPayStatus)
        Me.Controls.Add(Me.PanelTax)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Controls.Add(LabelStrAlbaranID)
        Me.Controls.Add(Me.LabelCustomer)
        Me.Controls.Add(LabelStrFacturaID)
        Me.Controls.Add(Me.OrderDateDateTimePicker)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(Me.BindingNavigatorOrder_Details)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.PictureBoxInDB)
        Me.Controls.Add(Me.LabelMsgProductNameAndPrice)
        Me.Controls.Add(SubtotalLabel)
        Me.Controls.Add(Me.LabelPRemark)
        Me.Controls.Add(Me.LabelStrStockName)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.TaxTypeComboBox)
        Me.Controls.Add(Me.TaxIncludeCheckBox)
        Me.Controls.Add(Me.LabelLabelEmployeeID)
        Me.Controls.Add(Me.LabelPrintRow)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.LabelFac3)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.FacturaID2TextBox)
        Me.Controls.Add(Label成本)
        Me.Controls.Add(Me.LabelVIP)
        Me.Controls.Add(Me.ComboBoxAlmacen)
        Me.Controls.Add(LabelStrDto)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(CustomerIDLabel)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.Name = "FormOrders"
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripProduct.ResumeLayout(False)
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsLiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorOrder_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorOrder_Details.ResumeLayout(False)
        Me.BindingNavigatorOrder_Details.PerformLayout()
        Me.PanelHide.ResumeLayout(False)
        Me.PanelTax.ResumeLayout(False)
        Me.PanelTax.PerformLayout()
        Me.GroupBoxPayStatus.ResumeLayout(False)
        Me.GroupBoxPayStatus.PerformLayout()
        CType(Me.StockNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNoInDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripF2F3modify.ResumeLayout(False)
        CType(Me.NumericUpDown折上折I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
