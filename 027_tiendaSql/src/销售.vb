' Holds the state and service handles for one sales order screen. When an instance is created,
' every service field is resolved from App.serviceProvider, and then the constructor loads the
' product-search WHERE template from local config. The order itself is kept in _orders,
' _orderDetails and _customer. Many Decimal and Integer fields keep running totals, and Boolean
' fields keep flags for editing, paying, printing and validation. The form controls and binding
' sources are plain fields assigned from outside, so methods that touch them, such as 查询并填充商品信息,
' need those fields set first.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Text
Imports System.Data.SQLite
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports tienda_Sql
Imports Microsoft.Extensions.Logging
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class 销售 : Implements I销售流程
    ''' <summary>
    ''' Each service is resolved with GetRequiredService in its field initializer, so creating a 销售
    ''' throws InvalidOperationException if App.serviceProvider lacks any of these registrations;
    ''' the logger uses FormOrders as its category type.
    ''' </summary>
    Friend _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
    Friend _logger As ILogger(Of FormOrders) = App.serviceProvider.GetRequiredService(Of ILogger(Of FormOrders))()
    Friend _connector As DORVOLIO.Services.Connector = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)()
    Friend _reportService As DORVOLIO.Services.ReportService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.ReportService)()
    Friend _vipCardService As DORVOLIO.Services.VIPCardService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.VIPCardService)()
    Friend _externalDatasService As DORVOLIO.Services.ExternalDatasService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.ExternalDatasService)()
    Friend _restService As DORVOLIO.API.AppResService = App.serviceProvider.GetRequiredService(Of DORVOLIO.API.AppResService)()
    Friend _couponDataService As DORVOLIO.Services.CouponDataService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.CouponDataService)()
    Friend _customersDataService As DORVOLIO.Services.CustomersDataService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.CustomersDataService)()
    Friend _productsDataService As DORVOLIO.Services.ProductsDataService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.ProductsDataService)()
    Friend _printService As DORVOLIO.Services.PrintService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.PrintService)()
    Friend _log As DORVOLIO.Services.POSLogService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
    Friend _classOrdersORM As ClassOrdersORM = App.serviceProvider.GetRequiredService(Of ClassOrdersORM)()
    Friend _lazyService As LazyService = App.serviceProvider.GetRequiredService(Of LazyService)()
    Friend _wxUserDataService As DORVOLIO.Services.WxUserDataService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.WxUserDataService)()
    Friend _orderDetailsDataService As DORVOLIO.Services.OrderDetailsDataService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.OrderDetailsDataService)()
    ''' <summary>
    ''' _orders and _listProduct start as empty objects, while _orderDetails, _customer and _repos
    ''' stay Nothing until something assigns them.
    ''' </summary>
    Friend _orders As New OrdersLite
    Friend _orderDetails As List(Of OrderDetailsLite)
    Friend _customer As CustomersLite
    Friend _repos As FreeSql.IBaseRepository(Of OrderDetailsLite)
    Friend _listProduct As New List(Of ProductsOrder)()
    Friend _公共 As DORVOLIO.Services.GlobalValue = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
    ''' <summary>
    ''' 方式 starts as the 更新 member of 保存方式, and 提货单数据存在 starts False.
    ''' </summary>
    Friend 方式 As DORVOLIO.Enums.保存方式 = DORVOLIO.Enums.保存方式.更新
    Friend 提货单数据存在 As Boolean = False

    '销售流程开始事件
    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    '销售流程执行事件
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    '屏幕回显信息事件
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息
    '保存单据事件
    Public Event Event保存单据 As Event保存单据EventHandler
    ''' <summary>
    ''' Raised with no arguments, unlike Event保存单据, which passes a message string through the
    ''' delegate declared further down.
    ''' </summary>
    Public Event Event计算合计()
    ''' <summary>
    ''' Returns False when the NoCloseProductFormWhenOrdering key is absent from
    ''' ConfigLocalOld.cfgs. Otherwise the value's text goes through CBool: "True" gives True,
    ''' "False" gives False, and text that CBool cannot convert throws InvalidCastException.
    ''' </summary>
    Public Function 开单不关闭商品选择界面() As Boolean
        If ConfigLocalOld.cfgs("NoCloseProductFormWhenOrdering") Is Nothing Then Return False
        Return CBool(ConfigLocalOld.cfgs("NoCloseProductFormWhenOrdering").ToString)
    End Function
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    ''' <summary>
    ''' Typed as this same class, so the interface exposes a 销售 instance through this property,
    ''' which may or may not be the current one.
    ''' </summary>
    Public Property _销售 As 销售 Implements I销售流程._销售
    ''' <summary>
    ''' Replaces _listProduct with the list that Products_FillOrderForm returns for the given
    ''' command text, then rebinds ProductsLiteBindingSource to that new list.
    ''' ProductsLiteBindingSource must already be assigned, or setting DataSource throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub 查询并填充商品信息(CommandText As String)
        _listProduct = _reportService.Products_FillOrderForm(CommandText)
        ProductsLiteBindingSource.DataSource = _listProduct
    End Sub
    ''' <summary>
    ''' Field initializers, including the service lookups and the empty
    ''' CommandTextOrderFormSearchProductWhere, run before this body, so the loaded text replaces
    ''' the empty string. The template compares one {0} placeholder with BarCode, UserCode and
    ''' ProductName2; with {0} replaced by abc it reads (BarCode = N'abc') OR (UserCode = N'abc') OR
    ''' (ProductName2 = N'abc'), where the N prefix marks a Unicode literal.
    ''' </summary>
    Sub New()
        CommandTextOrderFormSearchProductWhere = ConfigLocalOld.load_configLocalStr("CommandTextOrderFormSearchProductWhere", "自定义销售界面商品搜索语句(请在专业技术人员指导下填写)", "(BarCode = N'{0}') OR (UserCode = N'{0}') OR (ProductName2 = N'{0}')", "configLocal")
    End Sub
    Friend 调试级别 As Integer = 5

    ''' <summary>
    ''' Running totals and counts for the current order; they start at zero until the totals code
    ''' fills them.
    ''' </summary>
    Friend total_Quantity As Integer
    Friend total_Quantity2nd As Integer
    Friend total_discunt As Decimal
    Friend 总利润 As Decimal
    Friend TaxTotal As Decimal
    Friend BaseTotal As Decimal
    Friend AttTaxTotal As Decimal
    Friend 不带星号合计 As Decimal
    Friend 总井号行合计 As Decimal
    Friend 总井号行数 As Integer
    Friend 总星号行合计 As Decimal
    Friend 总星号行数 As Integer
    ''' <summary>
    ''' Two independent ToolTip instances are created for each 销售, so each can show its own tip.
    ''' </summary>
    Friend tooltip As New ToolTip()
    Friend tooltip2 As New ToolTip()

    Friend BGcolor As Color
    ''' <summary>
    ''' Created stopped, so it measures nothing until Start is called.
    ''' </summary>
    Friend watchPay As New Stopwatch
    Friend filename As String = ""
    Friend cancel_row As Boolean = False
    Friend print_ok As Boolean
    Friend prn_string_head As String = ""
    Friend prn_string_head2 As String = ""

    Friend prn_string As String = ""
    Friend title2 As String = ""
    Friend ExporteTXT As New StringBuilder()
    Friend loadok As Boolean = False
    Friend re_prn As Boolean = False
    Friend IsEdit As Boolean = False
    Friend 不验证重复 As Boolean = False
    Friend now_pic_row As Integer = 0
    Friend IsTest As Boolean = False
    Friend re_tax As Boolean = False
    Friend msg1 As String = "msg1"
    Friend msg2 As String = "msg2"
    ''' <summary>
    ''' Signature for Event保存单据: each handler receives one message string.
    ''' </summary>
    Public Delegate Sub Event保存单据EventHandler(ByVal msg As String)   '定义事件名称
    Friend oid As Integer = 0
    Friend noSave As Boolean = False
    Friend isupdatePriceType As Boolean = False
    Friend Bultos1 As String = ""
    Friend isBusy_计算税率 As Boolean

    Friend isBusy_计算合计 As Boolean
    Friend 刷新折扣001 As Boolean = False

    Friend print_ok1 As Boolean
    Friend Paying As Boolean = False

    Friend init_ok As Boolean = False

    Friend vippunto As Boolean = False
    Friend EditIng As Boolean = False
    ''' <summary>
    ''' A new 15-point Arial Black font is built for each instance; Font implements IDisposable, so
    ''' its handle is released only when it is disposed.
    ''' </summary>
    Friend EditIngColor As Color = Color.Red
    Friend EditIngFont As Font = New Font("Arial Black", 15)
    Friend EditIngModelLite As Boolean = False
    Friend EditCancelAndDeleted As Boolean = False
    Friend CalcAttInc As Boolean = False
    Friend Load_Product_Deatills As Boolean = False
    Friend FindCount As Integer = 0
    ''' <summary>
    ''' newRowId and Rowid_from_nemu start at -1, which is below every zero-based DataGridView row
    ''' index.
    ''' </summary>
    Friend newRowId As Integer = -1
    Friend CellValidating_Select_Product As Boolean = False
    Friend CellValidating_Times As Long = 0
    Friend NoNeedValidatingAgainCode As String = ""
    Friend NoNeedValidatingAgainBarCode As String = ""
    Friend pub_DGlastTime As String = "0"
    Friend finishOneOrder As Boolean = True
    Friend 利润II合计 As Decimal = 0
    Friend 付款打印完成 As Boolean = True
    Friend orderByDenssen1 As Boolean = False
    Friend Rowid_from_nemu As Integer = -1
    Friend last_dto_customer As Integer = 0
    Friend pub_Total As Decimal
    Friend 推销员提成合计 As Decimal = 0
    Friend pub_level_DG As String = "0"
    Friend MeDeactivate As Boolean = False
    Friend TestAutoCheck As Boolean = False
    Friend isSavingFlag As Boolean = False

    Friend super检查号码中 As Boolean = False

    ''' <summary>
    ''' Holds only the INSERT prefix, listing 20 bracketed columns of [Order Details], with no
    ''' VALUES clause. Any values appended must follow exactly this column order, and the brackets
    ''' are required because the table name contains a space.
    ''' </summary>
    Friend sqlstrINSERT_Org As String = "INSERT INTO [Order Details] ([OrderID], [ProductID], [BarCode], [UserCode], [ProductName], " &
                                        " [UnitPricePuchase], [UnitPrice], [Discount],[EDiscount],[Quantity],[QuantityPerUnit2nd],[QuantityPerUnit],[Bultos2nd],[Bultos] ,[Tax], [TaxC],[PriceBase],[PriceIncTax],[fjson],EC )  "

    ''' <summary>
    ''' Set once, to the moment the instance is created, because field initializers run during
    ''' construction.
    ''' </summary>
    Public starttime As DateTime = Now

    '销售主窗体控件

    Friend CommandTextOrderFormSearchProductWhere As String = ""

    Friend 窗口标题 As String = "空白"
    Friend 临时单号 As Integer = 0
    ''' <summary>
    ''' These control and binding fields have no initializer and stay Nothing until the hosting form
    ''' assigns them, so any method using them depends on that assignment happening first.
    ''' </summary>
    Friend 商品 As DataGridViewColumnCollection
    Friend 单据 As DataGridViewColumnCollection
    Friend 单据DGV As DataGridView
    Friend Order_DetailsBindingSource As BindingSource
    Friend 商品DGV As DataGridView
    Friend StatusComboBox As ComboBox
    Friend ComboBoxAlmacen As ComboBox
    Friend TimerShowInfo As Timer
    Friend CheckBoxFac As CheckBox
    Friend TaxTypeComboBox As ComboBox
    Friend CheckBoxAttachTax As CheckBox
    Friend PanelTax As Panel
    Friend TaxIncludeCheckBox As CheckBox

    Friend CheckBoxAttachTaxInc As CheckBox
    Friend ProductsLiteBindingSource As BindingSource
    Friend ToolStripButtonToPay As ToolStripButton
    Friend 出票类型为调货单进价售价为空ToolStripMenuItem As ToolStripMenuItem
    Friend 以下商品不显示价格ToolStripMenuItem As ToolStripMenuItem
    Friend ToolStripButtonDiscunt As ToolStripButton
    Friend 合计II00ToolStripMenuItem As ToolStripMenuItem
    Friend 单据类型ToolStripMenuItem As ToolStripMenuItem
    Friend 输出提货单ToolStripMenuItem As ToolStripMenuItem
    Friend 步骤ToolStripMenuItem As ToolStripMenuItem
    Friend ToolStripMenuItem分发配货单据 As ToolStripMenuItem
    Friend 正式发票ToolStripMenuItem As ToolStripMenuItem

    Friend Label_CID As Label
    Friend TextBoxRemark As TextBox
    Friend OrderIDTextBox As Label
    Friend FacturaIDTextBox As TextBox
    Friend TextBoxAttachTax As TextBox
    Friend TextBoxBase As TextBox
    Friend TextBoxEDGProfits As TextBox
    Friend TextBoxPriceIncTax As TextBox
    Friend TextBoxProfits As TextBox
    Friend TextBoxPuchaseTotal As TextBox
    Friend TextBoxTax As TextBox
    Friend LabelDTO As Label

    Friend Label计算税率合计 As Label
    Friend OrderDateLabel1 As Label
    Friend QuantityTotalLabel1 As Label
    Friend LabelOrdersDtoLevel As Label
    Friend SubtotalLabel1 As Label
    Friend LabelLabelEmployeeID As Label
    Friend LabelEmployeeName As Label
    Friend LabelCustomer As Label
    Friend NumericUpDown折上折I As NumericUpDown
    Friend OrderDateDateTimePicker As DateTimePicker
End Class
End Namespace
