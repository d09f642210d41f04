' Declares the state of a Windows Forms product screen: a typed data set with its table adapters
' and binding sources, a product grid and its columns, toolbar, menu and context-menu items,
' timers, a report viewer and a web browser, plus service references and private flags and
' strings. Only force_find has an initialiser, and it is explicitly False. Every other reference
' therefore starts as Nothing, every Boolean as False, every Integer as 0 and every Date as
' Date.MinValue until assigned. Because the class is Partial, any other Partial FormProduct
' declaration in tienda_Sql shares these same fields on each instance. The Imports only bring
' names into scope for this file.
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.ObjectSelectorEditor
Imports System.IO
Imports System.Threading
Imports System.Windows
Imports System.Windows.Forms.AxHost
Imports DORVOLIO.Extensions.Data
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports FreeSql
Imports FreeSql.Internal
Imports FreeSql.Internal.CommonProvider
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json
Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormProduct
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Holds Date.MinValue until assigned. Subtracting it from Now before the first assignment
    ''' gives an elapsed time of about two thousand years.
    ''' </summary>
    Dim starttime As Date
    ''' <summary>
    ''' Starts False for each new form instance, and every method of that instance that reads or
    ''' writes it sees the same single value.
    ''' </summary>
    Dim AllThreadLoadFinish As Boolean '搜索时切换标签的几个线程全部完成标记

    ''' <summary>
    ''' Nothing until assigned. Reading Count or looping over it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim Items As List(Of DORVOLIO.Models.Dto.ProductsList)

    ''' <summary>
    ''' Nothing until assigned. When a Container is assigned, disposing it also disposes each
    ''' component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are WithEvents fields, so any handler declared with Handles on one follows whatever
    ''' instance is assigned to it. Setting a field to Nothing detaches those handlers, and renaming
    ''' a field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    ''' <summary>
    ''' A BindingSource hands its Filter and Sort strings on to an underlying list that supports
    ''' them, such as a DataView. Changing Filter therefore changes which rows bound controls show
    ''' without fetching the data again.
    ''' </summary>
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    ''' <summary>
    ''' When the navigator's MoveFirstItem, AddNewItem, DeleteItem and similar properties point at
    ''' the items declared below, those buttons act on the navigator's BindingSource without any
    ''' handler code.
    ''' </summary>
    Friend WithEvents ProductsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingNavigator writes the list count into its CountItem through CountItemFormat, which
    ''' defaults to "of {0}". With 25 rows, the label reads "of 25".
    ''' </summary>
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Used as the navigator's PositionItem, it shows a one-based position. BindingSource.Position
    ''' 0 appears as 1, and typing 3 moves to Position 2.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Despite the button-like name, this is a ToolStripSeparator, so it only divides neighbouring
    ''' items and cannot be selected.
    ''' </summary>
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonImport As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Also a ToolStripSeparator under a button-like name.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonConfig As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms a name. FileName is
    ''' meaningful as the chosen path only after that result.
    ''' </summary>
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' For data-bound columns, the DataPropertyName of each column, not the name of the field that
    ''' holds it, decides which property a column displays.
    ''' </summary>
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSqlType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMsg As System.Windows.Forms.Label
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPrice As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Value must stay between Minimum and Maximum or an ArgumentOutOfRangeException is thrown.
    ''' With the default range of 0 to 100, setting 150 throws instead of showing a full bar.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripDropDownButton opens its DropDownItems when clicked instead of performing one
    ''' action itself.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' The Chinese names are ordinary identifiers. Handles clauses and any code referring to these
    ''' menu items use them exactly as spelled, so they must stay character for character the same.
    ''' </summary>
    Friend WithEvents 新添ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 倒入ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Appears on right-click only over controls whose ContextMenuStrip property refers to it. Its
    ''' items then act on whatever those controls currently hold.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 导出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 筛选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop. Their handlers
    ''' can touch controls directly, but the form stays unresponsive while a handler runs, and no
    ''' Tick fires while the UI thread is blocked.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 打印单个标签ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPrn As System.Windows.Forms.Button
    Friend WithEvents 商品名称替换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价格走向分析ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打折商品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 滞销商品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 畅销商品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Tick repeats every Interval milliseconds until Enabled is set False or Stop is called. A
    ''' timer meant to fire once must therefore stop itself inside its handler.
    ''' </summary>
    Friend WithEvents TimerFind As System.Windows.Forms.Timer
    Friend WithEvents 使用ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Independent of TimerShowPic2. Each has its own Interval and Enabled state, so stopping one
    ''' leaves the other running.
    ''' </summary>
    Friend WithEvents TimerShowPic As System.Windows.Forms.Timer
    ''' <summary>
    ''' Assigning a new Image leaves the previous Image object undisposed. Releasing it is up to the
    ''' code that replaces it.
    ''' </summary>
    Friend WithEvents PicturePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Products1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Products1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter
    Friend WithEvents 导出图片betaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加测试数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelStockTotal As Label
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 存放管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 存放查询ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Checked is True for both CheckState.Checked and CheckState.Indeterminate. With ThreeState
    ''' on, only CheckState tells the two apart.
    ''' </summary>
    Friend WithEvents CheckBoxStockFill As CheckBox
    ''' <summary>
    ''' Value is a Decimal and must lie between Minimum and Maximum. With the defaults of 0 and 100,
    ''' setting 101 throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    ''' <summary>
    ''' A third BindingSource alongside ProductsBindingSource and Products1BindingSource. Each keeps
    ''' its own Position, Filter and Sort, so moving or filtering one leaves the others unchanged.
    ''' </summary>
    Friend WithEvents ProductsRemoteBindingSource As BindingSource
    Friend WithEvents ProductsRemoteTableAdapter As jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
    Friend WithEvents 查找重复记录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Google商品ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected. SelectedIndexChanged also fires when code
    ''' changes the selection, not only when the user does.
    ''' </summary>
    Friend WithEvents ComboBoxStatus As System.Windows.Forms.ComboBox
    Friend WithEvents 批量打印条码ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 商品经营历程ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 批量设置折扣ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品经营历程ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents 列表所有价格ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 成品条码管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents 成品条码库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents 成品条码库ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 查找重复记录2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents 中讯商品图片附加程序ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 服装PlusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 联合查询远程库存ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents 按供应商自动分类图片目录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣功能ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣日期查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 折扣日期今天ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 去掉过期折扣ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 批量设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuItem批量打印条码 As ToolStripMenuItem
    Friend WithEvents MenuItem批量设置折扣 As ToolStripMenuItem
    Friend WithEvents MenuItem批量设置库存下限 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MenuItem批量用序号替换条码 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents MenuItem批量改状态 As ToolStripMenuItem
    Friend WithEvents 食品过期查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents MenuItem上传到网站 As ToolStripMenuItem
    ''' <summary>
    ''' Navigation is asynchronous. Document content is complete only once DocumentCompleted has
    ''' fired, and the control must be used from the UI thread that created it.
    ''' </summary>
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents MenuItem批量替换价格 As ToolStripMenuItem
    Friend WithEvents 按类别自动分类图片目录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimerShowPic2 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem查找带http序号商品 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripButtonIMPBARCODE As ToolStripButton
    Friend WithEvents MenuItem批量设置类别 As ToolStripMenuItem
    Friend WithEvents MenuItem批量设置供应商 As ToolStripMenuItem
    Friend WithEvents ButtonExp As Button
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents MenuItem批量打印条码数量为库存 As ToolStripMenuItem
    Friend WithEvents MenuItem批量更新商品供应商为最后一张进货单供应商 As ToolStripMenuItem
    Friend WithEvents 显示列ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProductList_Name2 As ToolStripMenuItem
    Friend WithEvents 折扣过期日ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 类别IDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 供应商IDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents 无图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 有图片ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CategoriesTableAdapter As jalvitiaDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents CategoriesBindingSource As BindingSource
    ''' <summary>
    ''' When bound through DataSource, DisplayMember and ValueMember, SelectedValue returns the
    ''' ValueMember of the chosen item and is Nothing when no item is selected.
    ''' </summary>
    Friend WithEvents CategoryIDComboBox As ComboBox
    Friend WithEvents Button显示隐藏类别供应商选择器 As Button
    Friend WithEvents Suppliers1BindingSource As BindingSource
    ''' <summary>
    ''' Setting Panel1Collapsed or Panel2Collapsed gives the whole area to the other panel.
    ''' Collapsing one panel uncollapses the other, so both are never hidden together.
    ''' </summary>
    Friend WithEvents SplitContainer总容器 As SplitContainer
    Friend WithEvents SplitContainer类别供应商 As SplitContainer
    Friend WithEvents Suppliers1TableAdapter As jalvitiaDataSetTableAdapters.Suppliers1TableAdapter
    ''' <summary>
    ''' User clicks on the link text raise LinkClicked, which is the event a handler for this
    ''' control would normally name.
    ''' </summary>
    Friend WithEvents LinkLabel类别排序 As LinkLabel
    Friend WithEvents LinkLabel供应商排序 As LinkLabel
    Friend WithEvents SupplierIDComboBox As ComboBox
    Friend WithEvents ButtonAWSSHOW As Button
    Friend WithEvents 税率ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuItem批量输出序列到销售 As ToolStripMenuItem
    Friend WithEvents 折扣ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 备注ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents 存放位置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDtoStartDate As ToolStripMenuItem
    Friend WithEvents ButtonRefresh As Button
    Friend WithEvents ButtonCaBack As Button
    Friend WithEvents ComboBoxFillDates As ComboBox
    Friend WithEvents MenuItem批量设置名称2序号 As ToolStripMenuItem
    Friend WithEvents MenuItem批量替换价格2 As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents MenuItem设置存放位置 As ToolStripMenuItem
    Friend WithEvents MenuItem批量设置价格2x价格1 As ToolStripMenuItem
    ''' <summary>
    ''' Like the other Windows Forms timers here, it keeps ticking until stopped. A single delayed
    ''' action requires the handler to disable it first.
    ''' </summary>
    Friend WithEvents TimerEnableFindBtn As System.Windows.Forms.Timer
    Friend WithEvents MenuItem批量反冲数量新建进货单 As ToolStripMenuItem
    Friend WithEvents ProductList_Status As ToolStripMenuItem
    Friend WithEvents MenuItem批量打印条码旧版 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemFillBy As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents MenuItem批量打印条码2 As ToolStripMenuItem
    Friend WithEvents 按类别名称自动分类图片目录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuItem批量替换名称 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents ButtonHtml As Button
    Friend WithEvents MenuItem批量替换价格3 As ToolStripMenuItem
    Friend WithEvents MenuItem批量替换价格4 As ToolStripMenuItem
    Friend WithEvents MenuItem自定义批量设置 As ToolStripMenuItem
    Friend WithEvents 预定ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 服务中锁定ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents 销售量ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer后台进度 As System.Windows.Forms.Timer
    Friend WithEvents Chkbox组合条件 As CheckBox
    Friend WithEvents MenuItem批量输出序列到销售数量为库存 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents 分类图片目录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 图片文件名改为编号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 图片文件名改为条码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menu显示列 As ToolStripMenuItem
    Friend WithEvents 原生数据ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProductsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButtonCategory As ToolStripMenuItem
    Friend WithEvents ToolStripButtonSupllier As ToolStripMenuItem
    Friend WithEvents CheckBox日期优先 As CheckBox
    Friend WithEvents ToolStripButton打印标签 As ToolStripButton
    ''' <summary>
    ''' Each of these column fields holds a DataGridViewTextBoxColumn. Renaming a field does not
    ''' change which data a column shows, because binding follows DataPropertyName.
    ''' </summary>
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents ReorderLevel As DataGridViewTextBoxColumn
    Friend WithEvents SupplierID As DataGridViewTextBoxColumn
    Friend WithEvents CategoryID As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents BarCode As DataGridViewTextBoxColumn
    Friend WithEvents ProductName As DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As DataGridViewTextBoxColumn
    Friend WithEvents ProductName4 As DataGridViewTextBoxColumn
    Friend WithEvents Discount As DataGridViewTextBoxColumn
    Friend WithEvents DtoStartDate As DataGridViewTextBoxColumn
    Friend WithEvents DtoExipDate As DataGridViewTextBoxColumn
    Friend WithEvents Tax As DataGridViewTextBoxColumn
    Friend WithEvents Units3InStock As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit2nd As DataGridViewTextBoxColumn
    Friend WithEvents Units2InStock As DataGridViewTextBoxColumn
    Friend WithEvents QuantityPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents HisPuchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice3 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice4 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice5 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice6 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice7 As DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice8 As DataGridViewTextBoxColumn
    Friend WithEvents ProductName3 As DataGridViewTextBoxColumn
    Friend WithEvents Remark As DataGridViewTextBoxColumn
    Friend WithEvents Leng2Remark As DataGridViewTextBoxColumn
    Friend WithEvents Leng3Remark As DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As DataGridViewTextBoxColumn
    Friend WithEvents MarketingNO As DataGridViewTextBoxColumn
    Friend WithEvents UnitsOnPurchase As DataGridViewTextBoxColumn
    Friend WithEvents UnitsOnOrder As DataGridViewTextBoxColumn
    ''' <summary>
    ''' For Column1 to Column4, only DataPropertyName and HeaderText reveal what each column shows,
    ''' so check them before reusing or removing one.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Leng5Remark As DataGridViewTextBoxColumn
    Friend WithEvents OptionS2 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButtonExport As ToolStripDropDownButton
    ''' <summary>
    ''' Despite the name, this is a ToolStripMenuItem inside the drop-down button above, so its
    ''' Click fires from the opened menu.
    ''' </summary>
    Friend WithEvents ButtonExportTxt As ToolStripMenuItem

    ''' <summary>
    ''' Protected members can be reached from any class derived from this form. Changing their type
    ''' or meaning affects those classes too.
    ''' </summary>
    Protected _公共 As GlobalValue

    ''' <summary>
    ''' The logger category comes from the FormProduct type name, so entries written through this
    ''' field are grouped under that type.
    ''' </summary>
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormProduct)
    Protected _state As SessionState
    Protected _connector As Connector

    ''' <summary>
    ''' Friend makes this reachable from anywhere in the same assembly, not only from this form.
    ''' </summary>
    Friend _log As POSLogService

    Protected _ImportExportService As ImportExportsService
    ''' <summary>
    ''' Written with its full namespace, so the field stays bound to DORVOLIO.Models.Entity.Products
    ''' even if another type named Products is in scope.
    ''' </summary>
    Private _objOne As DORVOLIO.Models.Entity.Products '倒入的时候自动填写编辑栏


    ''' <summary>
    ''' This is a String, separate from the Form's own DialogResult property. The value returned by
    ''' ShowDialog does not appear here.
    ''' </summary>
    Public DialogResult1 As String
    ''' <summary>
    ''' Public. A caller that reads it without writing it first gets Date.MinValue.
    ''' </summary>
    Public DATE1 As Date

    ''' <summary>
    ''' Both start False for every new instance of the form.
    ''' </summary>
    Private isBusy As Boolean
    Private isClosing As Boolean
    ''' <summary>
    ''' Nothing until assigned. VB string comparison treats Nothing as equal to "", so strOutputData
    ''' = "" is True before any assignment.
    ''' </summary>
    Private strOutputData As String

    '条码返回值
    Dim CRLF2 As String


    ''' <summary>
    ''' Starts False on every new instance, so it reads as the not-True case described beside it
    ''' until some code sets it.
    ''' </summary>
    Private editadd As Boolean '添加条码为新建价格 ，并重新载入商品表
    '共享条码的价格都从共享条码的商品获取，不存在共享条码的单独价格 2014年4月10日
    'true==新增创建价格，

    Private stop_update As Boolean 'FillDataGridView() 强制停止正在ReloadData()快速操作 


    '强制停止FillDataGridView() 彻底停止数据缓存表刷新，用于切换库存告急备货

    Private c_fill As Boolean '停用

    ''' <summary>
    ''' Nothing until assigned. Taking Length or indexing into it before then throws.
    ''' </summary>
    Private parameters As String()
    ''' <summary>
    ''' Also Nothing until assigned.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Starts at 0, the first index of a zero-based IList.
    ''' </summary>
    Private m_currentPageIndex As Integer

    ''' <summary>
    ''' Starts False on every new instance, like the other Boolean switches here.
    ''' </summary>
    Private Fill_By_Date As Boolean

    '全局变量保证刷新菜单切换的时候也要不清空查询框

    Private force_find As Boolean = False '查找过程中用这个
    ''' <summary>
    ''' Starts at 0, so an unset value cannot be told apart from a stored 0.
    ''' </summary>
    Private showPic_RowID As Integer


    '没有查到错误投诉
    Private msg1 As String
    ''' <summary>
    ''' msg1 and msg2 both start as Nothing. Comparing either with "" in VB yields True until text
    ''' is assigned.
    ''' </summary>
    Private msg2 As String


    ''' <summary>
    ''' The {0} in the example is a String.Format placeholder. The % signs around it make a LIKE
    ''' contains-match in the expression syntax that BindingSource.Filter passes to the underlying
    ''' DataView.
    ''' </summary>
    Private FindTJ As String 'bindingsource.filter = "ProductName like ""%{0}%""  City like ""%{0}%"""

    ''' <summary>
    ''' Starts False, so nothing is marked as entered this way until code sets it.
    ''' </summary>
    Private SmAdded As Boolean '标记通过小秤录入价格
    ''' <summary>
    ''' A single Boolean holds only two sort states. Each toggle can only flip between them.
    ''' </summary>
    Private cataAZ As Boolean '类别排序
    ''' <summary>
    ''' Kept separate from cataAZ, so the supplier sort direction changes independently of the
    ''' category one.
    ''' </summary>
    Private SupAZ As Boolean '供应商排序

    ''' <summary>
    ''' Starts False on every new instance.
    ''' </summary>
    Private isCataTop As Boolean '是否 是类别显示了置顶和底线的

    ''' <summary>
    ''' Nothing until assigned, as are the three string fields after it.
    ''' </summary>
    Private CataStr As String '记录类别排序文本
    Private CataCompleteStr As String '记录完整类别排序查询结构
    Private findTxt As String '记录全文 类别查询条件
    ''' <summary>
    ''' As a field rather than a local, its value survives between searches on the same form
    ''' instance. A second search can therefore start from the previous condition.
    ''' </summary>
    Private CommandTextOrderFormSearchProductWhere As String '记录订单产品搜索的where 方便二次搜索

    ''' <summary>
    ''' An Integer with Friend access, so it starts at 0 and can be set from elsewhere in the
    ''' assembly before the form reads it.
    ''' </summary>
    Friend 折扣过期类型 As Integer

    ''' <summary>
    ''' Starts False on every new instance, so the form runs its queries unless a caller sets this
    ''' first.
    ''' </summary>
    Private 不主动查询 As Boolean '在快速导航或行情界面 传递不筛选信息
    ''' <summary>
    ''' Nothing until assigned, like the other list fields here.
    ''' </summary>
    Private _directDto As List(Of DirectDto)
    ''' <summary>
    ''' Starts False on every new instance, and like the other private switches it can only be
    ''' changed from inside FormProduct.
    ''' </summary>
    Private 销售开单不关闭商品选择界面 As Boolean


End Class
End Namespace
