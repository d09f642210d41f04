' A WinForms window that lists mini-program orders from a shared data service and acts on the
' selected order. The constructor receives the service, global settings and session state. The
' Load handlers bind controls to service and setting properties, lay out both grids, and then
' await the service's Init. Clicking or editing a row in the order grid stores that row in
' objOneItem2, and the edit, WMS and forward actions read it from there. Several actions finish by
' calling Reset on the service and then showing a success or failure message.
Imports DORVOLIO.DataGridViewExtensions
Imports DORVOLIO.winformCtrl
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports DORVOLIO.Translate
Imports DORVOLIO.EntityBaseStaticClass

Namespace tienda_Sql
Public Class FormMiniWebAPP
    ''' <summary>
    ''' Keeps the injected service, settings and session in fields so the event handlers can use
    ''' them, then runs the HiDpi helper over the form.
    ''' </summary>
    Public Sub New(ByVal dataService As DORVOLIO.Services.MiniProgramOrderDataService, ByVal 公共 As GlobalValue, _state As SessionState)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.dataService = dataService
        Me._公共 = 公共
        Me._state = _state
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Protected dataService As DORVOLIO.Services.MiniProgramOrderDataService
    Protected _公共 As GlobalValue
    Protected _state As SessionState

    Private Sub ButtonReload_Click(sender As Object, e As EventArgs) Handles ButtonReload.Click
        ' After Reset, the service's SelectedStatus is copied back into the status combo so the
        ' combo shows the status the service holds.
        dataService.Reset()
        UcSelectDate1.ComboBox1.Text = dataService.SelectedStatus
    End Sub
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        dataService.后一页()
    End Sub
    Private Sub ButtonMore_Click(sender As Object, e As EventArgs) Handles ButtonMore.Click
        Me.dataService.LoadMore()
    End Sub
    Private Sub dgv商品_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv单据.CellClick
        获得Item()
    End Sub
    Private Sub dgv商品_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv单据.CellBeginEdit
        获得Item()
    End Sub
    ''' <summary>
    ''' Remembers the order whose details were last requested, so reselecting the same order does
    ''' not reload them. For example, clicking rows of order 7 twice loads its details once.
    ''' </summary>
    Private lastMiniOrderId As Integer = 0
    Public Sub 获得Item()
        ' With no current row, the method returns early and objOneItem2 and the details grid keep
        ' their previous state.
        If dgv单据.CurrentRow Is Nothing Then Return
        Dim crow As DataGridViewRow = dgv单据.CurrentRow
        ' TryCast yields Nothing when the bound item is not a MiniOrders, so objOneItem2 is only
        ' overwritten by a real order.
        Dim row As MiniOrders = TryCast(crow.DataBoundItem, MiniOrders)
        If row IsNot Nothing Then
            dataService.objOneItem2 = row
        End If

        If _公共.appSetting.FormMiniWebAppAutoLoadOrderDetails Then
            If row IsNot Nothing AndAlso lastMiniOrderId <> row.MiniOrderId Then
                dataService.小程序销售记录详单(row)
                lastMiniOrderId = row.MiniOrderId
            End If
            ' The details grid is shown only while the current row holds an order.
            dgv详单.Visible = row IsNot Nothing

        Else
            dgv详单.Visible = False
        End If

    End Sub
    Private Sub ButtonWMS_Click(sender As Object, e As EventArgs) Handles ButtonWMS.Click
        单据转WMS(dataService.objOneItem2)
    End Sub
    Private Sub Button编辑_Click(sender As Object, e As EventArgs) Handles Button编辑.Click
        编辑()
    End Sub
    Public Sub 编辑()
        ' Opens the editor without a modal wait, and nothing here reloads the list when the editor
        ' closes.
        If dataService.objOneItem2 Is Nothing Then Return
        Dim frm = New FormMiniOrderEdit(dataService.objOneItem2)
        frm.Show()
    End Sub
    Private Sub 导出()
        Try
            ' Export errors are shown in a message box.
            DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", dgv单据, String.Format("导出_{0}_", Me.Text) & Now(), 1, False, False, False, False, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FormMiniWebAPP_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' DoubleBuffered is not public on DataGridView, so reflection is used to set it on the
        ' order grid.
        dgv单据.GetType().GetProperty("DoubleBuffered",
                                              Reflection.BindingFlags.Instance Or
                                              Reflection.BindingFlags.NonPublic).SetValue(dgv单据, True, Nothing)
        ' Both export buttons share one handler. VB relaxed delegates allow the parameterless 导出
        ' to handle Click.
        AddHandler UcSelectDate1.btnExportExcel.Click, AddressOf 导出
        AddHandler UcSearchBar1.btnExportExcel.Click, AddressOf 导出
        新绑定()
    End Sub
    Public Sub 新绑定()
        Try
            绑定设置项(Me.CheckBox1, NameOf(_公共.appSetting.FormMiniWebAPPWindowMax))
            绑定设置项(Me.CheckBox2, NameOf(_公共.appSetting.FormMiniWebAppAutoLoadOrderDetails))

        Finally

        End Try

        ' The window-max setting is applied once, when the window loads.
        If _公共.appSetting.FormMiniWebAPPWindowMax Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub
    ''' <summary>
    ''' A second Load handler. Because it is an Async Sub, the form stays responsive while Init is
    ''' awaited, and the column setup below runs only after Init completes.
    ''' </summary>
    Private Async Sub FormMiniWebAPP_LoadAsync(sender As Object, e As EventArgs) Handles Me.Load
        ' Months are one-based and combo indices are zero-based, so March selects index 2.
        UcSelectDate1.ComboBoxMes.SelectedIndex = Now.Month() - 1
        UcSelectDate1.ComboBox1.DataSource = [Enum].GetValues(GetType(销售单状态))
        UcSelectDate1.ComboBox1.Visible = True

        绑定设置项(UcSelectDate1.ComboBox1, NameOf(dataService.SelectedStatus), propertyName绑定.Text, dataService)
        UcSelectDate1.ComboBox2.DataSource = dataService.Options
        UcSelectDate1.ComboBox2.Visible = True
        绑定设置项(UcSelectDate1.ComboBox2, "排序字段", propertyName绑定.Text, dataService)
        UcSelectDate1.CheckBox1.Text = "逆序"
        UcSelectDate1.CheckBox1.Visible = True
        绑定设置项Bool(UcSelectDate1.CheckBox1, "逆序", dataService)
        UcSelectDate1.btnApply.Visible = True

        绑定设置项String(Me, "Title", dataService)

        绑定设置项String(textBox_Search, NameOf(dataService.SearchText), dataService)
        绑定设置项String(Menu记录, NameOf(dataService.Ctrl记录), dataService)

        绑定DataSource(dgv单据, "_itemList", dataService)
        绑定DataSource(dgv详单, "_miniOrderDetailsList", dataService)

        ' The default status is set on the service and written into the combo before Init is
        ' awaited.
        dataService.SelectedStatus = "发送成功"
        UcSelectDate1.ComboBox1.Text = dataService.SelectedStatus
        Await dataService.Init(_state.fsql, 进入窗体时自动搜索:=True, 创建自定义字段:=False, 创建自定义工具菜单:=False, 由基类创建表并添加字段:=True)

        ' Each entry names a bound column, and some carry a '|' suffix that is passed to
        ' MethodTransGridViewTitle.
        Dim strings As String() =
            {"Status",
             "MiniOrderId",
             "OrderDate|150",
             "CustomerName",
             "TaxNumber",
             "LinkmanPhone",
             "Adder|300",
             "Zip",
             "Qty|80",
             "Amount",
             "Remark|120",
             "PayMode"}
        Dim decimalColumns As String() = {"Qty", "Amount"}
        ' Adds the btn编辑, btnWMS and btn导入 columns that 单据按钮Click looks up by name. Programmatic
        ' sort mode leaves header-click sorting to 自定义排序.
        dgv单据 = dgv单据.MethodTransGridViewTitle(, strings, decimalColumns, {"btn编辑", "btnWMS", "btn导入"},,
                                        sortMode:=DataGridViewColumnSortMode.Programmatic)
        dgv单据.DGV点击排序()
        dgv单据.DGV点击排序Handler(AddressOf 自定义排序)

        strings =
            {"UserCode|100",
             "ProductName|120",
             "UnitPrice|70",
             "Remark|70",
             "QuantityII|50",
             "Quantity|60",
             "Total|90"}
        decimalColumns = {"UnitPrice", "Quantity", "Total"}
        dgv详单 = dgv详单.MethodTransGridViewTitle(, strings, decimalColumns)

        ' Hides the details grid when Init produced no detail rows.
        If dataService._miniOrderDetailsList.Count = 0 Then
            dgv详单.Visible = False
        End If


        ' Handlers are attached only after setup, so the combo changes made while loading do not
        ' trigger Apply.
        AddHandler UcSelectDate1.btnSearch.Click, AddressOf 搜索Click
        ' The Handles-based CellClick handler was attached earlier and runs first, so objOneItem2
        ' already holds the clicked row's order when this dispatch runs.
        AddHandler dgv单据.CellClick, AddressOf 单据按钮Click

        AddHandler UcSelectDate1.ComboBox1.SelectedIndexChanged, AddressOf 状态Changed
        AddHandler UcSelectDate1.ComboBox2.SelectedIndexChanged, AddressOf 排序字段Changed

    End Sub

    Private Sub 搜索Click(sender As Object, e As EventArgs)
        ' Apply returns the start date at index 0 and the end date at index 1. The range filter is
        ' turned off when "all dates" is checked.
        Dim range As List(Of Date) = UcSelectDate1.Apply()
        dataService.起始日期 = range(0)
        dataService.结束日期 = range(1)
        dataService.日期范围 = Not UcSelectDate1.CheckBoxAllDates.Checked
        dataService.搜索()
    End Sub
    Private Sub 单据按钮Click(sender As Object, e As DataGridViewCellEventArgs)
        If dgv单据.RowCount = 0 Then Exit Sub
        ' Any exception raised here is shown in a message box.
        Try
            If dgv单据.CurrentCell.ColumnIndex = dgv单据.Columns("btn编辑").Index Then
                编辑()
            ElseIf dgv单据.CurrentCell.ColumnIndex = dgv单据.Columns("btnWMS").Index Then
                单据转WMS(dataService.objOneItem2)
            ElseIf dgv单据.CurrentCell.ColumnIndex = dgv单据.Columns("btn导入").Index Then
                连接并发送单据(dataService.objOneItem2)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub 状态Changed(sender As Object, e As EventArgs)
        ' A status or sort-field change applies the filter by clicking Apply in code.
        UcSelectDate1.btnApply.PerformClick()
    End Sub
    Private Sub 排序字段Changed(sender As Object, e As EventArgs)
        UcSelectDate1.btnApply.PerformClick()
    End Sub
    Private Sub 自定义排序(columnBindingName As String, sortMode As String, dgv As DataGridView)
        ' "asc" sorts ascending and any other value sorts descending. The grid is rebound to the
        ' sorted result built from _itemList.
        dgv.DataSource = ReportService.CustomSort(Of MiniOrders)(columnBindingName, sortMode = "asc", dataService._itemList)
    End Sub
    Private Async Sub dgv商品_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv单据.CellEndEdit
        获得Item()
        ' The current row is re-read before saving, so SaveItem works on the edited order.
        Await dataService.SaveItem
    End Sub
    Private Async Sub Button转发_Click(sender As Object, e As EventArgs) Handles Button转发.Click
        Dim restlt = Await dataService.连接并转发单据Reserve()
        ' The Boolean result decides the message, and Reset runs whether the call succeeded or
        ' failed.
        MsgBox(If(restlt, "成功", "失败"))
        dataService.Reset()
    End Sub
    ''' <summary>
    ''' 单据转WMS
    ''' </summary>
    ''' <param name="item"></param>
    Public Overloads Async Sub 单据转WMS(item As MiniOrders)
        If item Is Nothing Then Exit Sub
        ' Only orders whose Status is "发送成功" can go to WMS. Any other order gets a warning toast
        ' and nothing is sent.
        If item.Status.Equals("发送成功") = False Then
            Dim frm As Form = Me
            frm.ToastWarning("不符合转WMS条件.")
            Exit Sub
        End If
        Dim rtn = Await dataService.单据转WMS(item, "WMS")

        ''分单显示====
        If dataService.ShowMergeOrders Then
            Dim frm As New FormShowMergeOrders(dataService)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            End If
            frm.Dispose()
        Else
            MsgBox(If(rtn, "成功", "失败"))
        End If
        dataService.Reset()
    End Sub
    Public Overloads Async Sub 连接并发送单据(item As MiniOrders)
        ' Uses the same "发送成功" status gate as the WMS transfer.
        If item.Status.Equals("发送成功") = False Then
            Dim frm As Form = Me
            frm.ToastWarning("不符合转发条件.")
            Exit Sub
        End If
        ' Passes Nothing as the first argument, and the three strings are status values handed to
        ' the service along with the order.
        Dim rtn = Await dataService.连接并发送单据(Nothing, item, "已接收", "新网络订单", "服务中")
        MsgBox(If(rtn, "成功", "失败"))
        dataService.Reset()
    End Sub



End Class
End Namespace
