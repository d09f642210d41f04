' Shows salesperson commission figures for a date range chosen in UcSelectDatetime1. Tab index 1
' shows one employee's orders and totals; the other tab shows per-employee totals and a grand
' total. Load binds the four grid fields to designer grids, wires the context menu, fills the
' employee list, runs a feature check and then the first query. Date changes, tab switches and
' employee clicks all lead to 按时间段查询 through ButtonOrderMonthF. If the feature check fails, a
' timer counts down and then disables the tabs.
Imports DORVOLIO
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormEmployeeComisions3ed
    Inherits Form

    ''' <summary>
    ''' Resolved from App.serviceProvider when the form is constructed; GetRequiredService throws if
    ''' POSLogService is not registered.
    ''' </summary>
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()

    ''' <summary>
    ''' Set by 按时间段查询 from the current row of dgvEmployeeList when tab index 1 is shown.
    ''' </summary>
    Dim empid As String

    Dim empName As String

    ''' <summary>
    ''' Countdown shown in the title in demo mode; each timer tick subtracts 5, so 60 reaches 0 on
    ''' the 12th tick.
    ''' </summary>
    Dim AutoCloseCount As Integer = 60
    ''' <summary>
    '''推销员合计表
    ''' </summary>
    Dim 推销员合计 As DataGridView
    ''' <summary>
    '''单个推销员的合计
    ''' </summary>
    Dim 单个推销员合计 As DataGridView
    ''' <summary>
    '''所有推销员的总合计
    ''' </summary>
    Dim 推销员总合计 As DataGridView
    ''' <summary>
    ''' Main Table
    ''' </summary>
    Dim 单据表 As DataGridView
    ''' <summary>
    ''' HiDpi adjustment runs after InitializeComponent because the controls it walks must already
    ''' exist.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    Private Sub FormEmployeeComisions3ed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A logging failure is swallowed so the form still opens.
            _log.sale(0, $"--------------{PCNameAndUid()}[系统操作] 打开销售员提成2", 9999)
        Catch ex As Exception

        End Try
        '后续
        推销员合计 = _EmployeeCommissionTotalDataGridView
        推销员总合计 = _EmployeeCommissionGranTotalDataGridView
        单个推销员合计 = dgvOneEmployeeCommissionTotal
        单据表 = EmployeeCommissionDataGridView

        ' The grid aliases above must be set before 按时间段查询 runs at the end of Load, since it fills
        ' those grids.
        Call 绑定右键菜单按钮()
        ' The second argument is True when AuthoritysOld.ReportMonth is False.
        Me.UcSelectDatetime1.Reload(ButtonOrderMonthF, AuthoritysOld.ReportMonth = False)
        ' Confirming a range in the date control re-runs the query directly.
        AddHandler Me.UcSelectDatetime1.someone.Click,
            Sub()
                Call 按时间段查询()
            End Sub
        ' Only Config rows whose fjson has nonzero length are listed; a NULL fjson gives NULL from
        ' datalength and is excluded.
        Dim Sql = "SELECT    EmployeeID,  UserID from Config where datalength(fjson)>0"
        Call dgv填充数据并翻译(dgvEmployeeList, Sql, "", Nothing, False)
        Dim verInfo As 高级功能
        verInfo = 付费接口.checkVer("", "105")

        Try
            ' A missing or non-date expiry, or one earlier than today, gives demo mode. For
            ' example, an expiry of yesterday appends ":ver demo 60" and starts the timer. A valid
            ' future expiry replaces the title with 功能. Any exception here also falls back to demo
            ' mode.
            If IsDate(verInfo.过期日) = False Then
                Me.Text = Me.Text & ":ver demo " & AutoCloseCount
                TimerAutoClose.Enabled = True
            ElseIf IsDate(verInfo.过期日) AndAlso verInfo.过期日.Value < Now().Date Then
                Me.Text = Me.Text & ":ver demo " & AutoCloseCount
                TimerAutoClose.Enabled = True
            Else
                Me.Text = verInfo.功能
            End If
        Catch ex As Exception
            Me.Text = Me.Text & ":ver demo " & AutoCloseCount
            TimerAutoClose.Enabled = True
        End Try
        Call 按时间段查询()

    End Sub
    Private Sub TimerAutoClose_Tick(sender As Object, e As EventArgs) Handles TimerAutoClose.Tick
        AutoCloseCount -= 5
        Me.Text = "销售员提成:ver demo " & AutoCloseCount
        If AutoCloseCount = 0 Then
            TimerAutoClose.Enabled = False
            ' Disabling TabControl1 locks the grids inside it; controls outside it stay usable, as
            ' the message says.
            TabControl1.Enabled = False
            MsgBox("锁定网格，你可以点击其他功能按钮返回操作界面")
        End If
    End Sub
    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Call 按时间段查询()
    End Sub
    Private Sub 按时间段查询()
        Try

            Dim 时间 As String = ""
            Dim Sql2 As String = ""
            ' Apply returns the range; items 0 and 1 are the start and end passed to every query
            ' below.
            Dim d = Me.UcSelectDatetime1.Apply(True)
            Dim 起始时间 = d(0)
            Dim 结束时间 = d(1)
            'only one employee
            If TabControl1.SelectedIndex = 1 Then
                empid = 当前单元格(dgvEmployeeList, "EmployeeID").ToString()
                empName = 当前单元格(dgvEmployeeList, "UserID").ToString()
                dgv填充数据并翻译(单据表, Report.OrderByEmployeeTableAdapter.EmployeeComisions3edOne(起始时间, 结束时间, empid), "", Nothing, False)
                dgv填充数据并翻译(单个推销员合计, Report.OrderByEmployeeTableAdapter.EmployeeComisions3edOneTotal(起始时间, 结束时间, empid), "", Nothing, False)
            Else
                dgv填充数据并翻译(推销员合计, Report.OrderByEmployeeTableAdapter.EmployeeComisions3edTotal(起始时间, 结束时间), "", Nothing, False)
                dgv填充数据并翻译(推销员总合计, Report.OrderByEmployeeTableAdapter.EmployeeComisions3edGranTotal(起始时间, 结束时间), "", Nothing, False)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Re-runs the query so the newly selected tab is filled for the current range.
        ButtonOrderMonthF.PerformClick()
    End Sub
    Private Sub dgvEmployeeList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvEmployeeList.CellClick
        ButtonOrderMonthF.PerformClick()
    End Sub
    Private Sub 单据表_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles EmployeeCommissionDataGridView.CellClick
        Try
            ' Only rows with a numeric OrderID enable ButtonOrders, so rows without an order
            ' cannot be opened.
            If IsNumeric(当前单元格(单据表, "OrderID"), False) Then
                ButtonOrders.Enabled = True
            Else
                ButtonOrders.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonOrders_Click(sender As Object, e As EventArgs) Handles ButtonOrders.Click
        ' FormOrders is closed before Load_Order_ID changes. It is shown again only when
        ' IsLockOrder returns False for that order.
        If 单据表.RowCount = 0 Then Return
        FormOrders.Close()
        Load_Order_ID = 当前单元格(单据表, "OrderID")
        If ClassOrders.IsLockOrder(Load_Order_ID) = False Then FormOrders.Show()
    End Sub
#Region "右键菜单"
    ''' <summary>
    ''' The menu items take no arguments, so they are wrapped in lambdas. The export handler has the
    ''' sender/e signature and is attached with AddressOf.
    ''' </summary>
    Private Sub 绑定右键菜单按钮()
        AddHandler Me.右键菜单_付款.Click,
            Sub()
                '付款
                付款_Click()
            End Sub
        AddHandler Me.右键菜单_打开单据.Click,
            Sub()
                '打开单据
                打开单据_Click()
            End Sub
        AddHandler Me.右键菜单_客户资料.Click,
            Sub()
                '客户资料
                客户资料_Click()
            End Sub
        AddHandler Me.右键菜单_单据操作流程.Click,
            Sub()
                '单据操作流程
                单据操作流程_Click()
            End Sub
        AddHandler Me.右键菜单_商品经营历程.Click,
            Sub()
                '商品经营历程
                商品经营历程_Click()
            End Sub

        AddHandler Me.右键菜单_导出Excel.Click, AddressOf 导出Excel_Click
    End Sub
    Private Sub 付款_Click()
        Try
            If 单据表.RowCount = 0 Then Return
            ' Only rows with NeedPay above zero open the payment form. 客户付款 is called after Show,
            ' with the row's CustomerID.
            If 当前单元格(单据表, "NeedPay") > 0 Then
                Dim frm As New FormCustomerPay
                frm.Show()
                frm.客户付款(当前单元格(单据表, "CustomerID"))
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub 打开单据_Click()
        If 单据表.RowCount = 0 Then Return
        FormOrders.Close()
        Load_Order_ID = 当前单元格(单据表, "OrderID")
        If ClassOrders.IsLockOrder(Load_Order_ID) = False Then FormOrders.Show()
    End Sub
    Private Sub 客户资料_Click()
        Try
            If 单据表.RowCount = 0 Then Return
            Dim frm As New FormCustomerDetails
            frm.Edit_CustomerID = 当前单元格(单据表, "CustomerID").ToString()
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub 单据操作流程_Click()
        Try
            If 单据表.RowCount = 0 Then Return
            ' A non-numeric OrderID fails this conversion, and the exception is swallowed.
            Dim OID As Integer = 当前单元格(单据表, "OrderID")
            Dim frm As New FormSysLogAll_One_window
            frm.Show()
            frm.Text &= "  " & OID
            frm.lOID(OID)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub 商品经营历程_Click()
        If 单据表.RowCount = 0 Then Return
        Dim PID = 当前单元格(单据表, "ProductID")
        ' The product box is filled and updatePID2Usercode is set before FindHistory2 runs the
        ' lookup by integer ID.
        If PID Is Nothing Then Return
        FormHistoryProduct.Show()
        FormHistoryProduct.TextBoxFind.Text = PID.ToString
        FormHistoryProduct.updatePID2Usercode = True
        FormHistoryProduct.FindHistory2(Convert.ToInt32(PID))
    End Sub
#End Region


    ''' <summary>
    ''' The per-employee tab exports the order grid and that employee's totals. The other tab exports
    ''' only 推销员合计, not the grand-total grid.
    ''' </summary>
    Private Sub 导出Excel_Click(sender As Object, e As EventArgs)
        Try
            If TabControl1.SelectedIndex = 1 Then
                Call 导出Excel(Me.Text, 单据表, Nothing, Nothing)
                Call 导出Excel(Me.Text & "- 合计", 单个推销员合计, Nothing, Nothing)
            Else
                Call 导出Excel(Me.Text & " - 总表", 推销员合计, Nothing, Nothing)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the context-menu export, choosing grids by the selected tab.
    ''' </summary>
    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        Try
            If TabControl1.SelectedIndex = 1 Then
                Call 导出Excel(Me.Text, 单据表, Nothing, Nothing)
                Call 导出Excel(Me.Text & "- 合计", 单个推销员合计, Nothing, Nothing)
            Else
                Call 导出Excel(Me.Text & " - 总表", 推销员合计, Nothing, Nothing)
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
