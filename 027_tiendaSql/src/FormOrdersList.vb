' Declares the fields of a Windows Forms order-list form as one part of a partial class. These are
' declarations only: nothing here assigns them or runs code. The fields group into a typed dataset
' with two table adapters, two binding sources and two grids; toolbar, context-menu, status-strip
' and filter controls; and service, logger and list fields held outside the dataset. Each control
' field is WithEvents, so handler methods can subscribe to its events through Handles clauses.
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Logging
Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormOrdersList
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The typed dataset instance that the two generated table adapters below are typed against;
    ''' its value stays Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents JalvitiaDataSet As Global.tienda_Sql.jalvitiaDataSet
    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches every Handles-bound handler from the
    ''' old object and reattaches it to the new one, so replacing a binding source keeps its event
    ''' handlers working.
    ''' </summary>
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    ''' <summary>
    ''' The orders grid and the detail grid below are separate fields, so each can be bound and
    ''' handled on its own.
    ''' </summary>
    Friend WithEvents OrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Order_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_DetailsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StatusComboBox As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelTotal As Label
    ''' <summary>
    ''' The context menu whose items are declared as separate WithEvents fields, so each item can
    ''' carry its own Click handler.
    ''' </summary>
    Friend WithEvents ContextMenuStripR As ContextMenuStrip
    Friend WithEvents 客户资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打开单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelCustomer As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents 复制到草稿ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButtonClient As ToolStripButton
    Friend WithEvents ToolStripButtonOrders As ToolStripButton
    Friend WithEvents ToolStripTextBoxFind As ToolStripTextBox
    Friend WithEvents ToolStripButtonFind As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStrip1 As ToolStrip
    ''' <summary>
    ''' A ToolStripSplitButton has a button part with its own Click event and a drop-down part that
    ''' holds menu items.
    ''' </summary>
    Friend WithEvents ToolStripButtonDel As ToolStripSplitButton
    Friend WithEvents 去除未开单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 去除已注销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 去除服务中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ButtonClient As Button
    Friend WithEvents ButtonOrderMonthF As Button
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents TaxIncludeCheckBox As CheckBox
    Friend WithEvents 分开单据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 查看单据操作流程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 服务中转已注销ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As ToolStripDropDownButton
    Friend WithEvents 销售员ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 流水号ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 机器名ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlbToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 备注ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 保存窗口位置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 保存销售窗口位置ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' These grid column fields let code reach a column directly instead of looking it up by name
    ''' in the grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents Discount As DataGridViewTextBoxColumn
    Friend WithEvents Quantity As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents PriceIncTax As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The date range control comes from the DORVOLIO.uc.nf library rather than Windows Forms, so
    ''' its events and properties are defined there.
    ''' </summary>
    Friend WithEvents UcTwoDates1 As DORVOLIO.uc.nf.UcTwoDates
    Friend WithEvents ComboBox多点数据 As ComboBox
    Friend WithEvents 仅空箱ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents 空箱Label As ToolStripStatusLabel
    Friend WithEvents 空箱Label0 As ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents 外部订单资料ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 欠款ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 备注IIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 支票ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Declaring these order grid columns as fields means renaming one in code breaks compilation
    ''' instead of failing at run time through a string lookup.
    ''' </summary>
    Friend WithEvents EmployeeID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents RequiredDate As DataGridViewTextBoxColumn
    Friend WithEvents OrderID As DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As DataGridViewTextBoxColumn
    Friend WithEvents CustomerStar As DataGridViewTextBoxColumn
    Friend WithEvents AlbaranID As DataGridViewTextBoxColumn
    Friend WithEvents FacturaID3 As DataGridViewTextBoxColumn
    Friend WithEvents FacturaID2 As DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As DataGridViewTextBoxColumn
    Friend WithEvents InvoiceA As DataGridViewTextBoxColumn
    Friend WithEvents InvoiceB As DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents NeedPay As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents ShipAddress As DataGridViewTextBoxColumn
    Friend WithEvents ETotal As DataGridViewTextBoxColumn
    Friend WithEvents UserID As DataGridViewTextBoxColumn
    Friend WithEvents FreePosRemark As DataGridViewTextBoxColumn
    Friend WithEvents CheckRemark As DataGridViewTextBoxColumn
    Friend WithEvents TaxType As DataGridViewTextBoxColumn
    Friend WithEvents 计税类型ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComboBoxTaxType As ComboBox

    ''' <summary>
    ''' A Boolean field starts as False, so any check on it reads False until code sets it.
    ''' </summary>
    Private load_ok As Boolean
    ''' <summary>
    ''' A String field starts as Nothing, not an empty string, so comparisons and string methods on
    ''' it need a Nothing check until it is assigned.
    ''' </summary>
    Private 查找类型 As String
    ''' <summary>
    ''' These Protected fields are readable and replaceable by any form that derives from this
    ''' class, not only by this class.
    ''' </summary>
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _logger As ILogger(Of FormOrdersList)

    ''' <summary>
    ''' Like the other reference fields, the service and the two lists start as Nothing; code that
    ''' enumerates the lists before they are assigned throws NullReferenceException.
    ''' </summary>
    Protected _dataService As ReportService
    Protected _ordersList As List(Of OrdersLite)
    Protected _ordersDetailsList As List(Of OrderListDetailsDto)
    ''' <summary>
    ''' Starts as Nothing like the other String field above.
    ''' </summary>
    Private sqlOrg0 As String
    ''' <summary>
    ''' Starts as False; being Private, only this class can set or read it.
    ''' </summary>
    Private isTransing As Boolean
    ''' <summary>
    ''' Friend access makes this field reachable from any code in the same assembly, wider than the
    ''' Private flags around it.
    ''' </summary>
    Friend _log As POSLogService
    ''' <summary>
    ''' A Private Boolean that starts as False.
    ''' </summary>
    Private 多选 As Boolean
End Class
End Namespace
