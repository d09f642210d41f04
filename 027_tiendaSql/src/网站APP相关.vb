' Handles a sales order form's color tag menu, stock location picking per row, pickup order
' export, menu caption refresh, and the splitting of order lines into per-location pick lines. It
' works on the form and grid held in _销售. It reads and writes the order's fjson JSON through MsSQL
' and SQL_quiry1. It hands follow-up work such as saving or reloading back to the form by raising
' Event执行. The color tag flow runs in this order: hover, a background thread, a marshal to the UI
' thread, then the click. Pickup generation checks the order, has the form save, then rewrites the
' order's [Order Details] rows.
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Threading
Imports System.Text
Imports DORVOLIO
Imports DORVOLIO.vb
Imports DORVOLIO.winformCtrl
Imports DORVOLIO.Enums

Namespace tienda_Sql
''' <summary>
''' Each instance serves one sales form: the constructor takes the form and the shared static state
''' from the options object, and the events let that form run its own handlers.
''' </summary>
Public Class 网站APP相关
    Implements I销售流程

    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售
    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息
    Public Sub New(ByVal 销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub

    ''' <summary>
    ''' The menu item last hovered. The hover handler, the UI-thread fill and the click handler all
    ''' share it, and the click handler ignores items no longer under it.
    ''' </summary>
    Private Menu标签 As ToolStripMenuItem
    ''' <summary>
    ''' 初始化标签  Tag 内容 与  标签MenuItem 的 名称
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Friend Sub Menu标签_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        ' Stored before the thread starts, because the thread reads this field rather than
        ' receiving the item.
        Menu标签 = sender
        'DropDownItems
        If Menu标签.DropDownItems.Count = 0 Then
            ' The fill runs only while the dropdown is empty, so a menu that already holds items
            ' is left alone. Work starts on a background thread and is marshalled back, so the
            ' hover event returns at once.
            Dim 初始化颜色标签 As New Thread(AddressOf Me.初始化颜色标签)
            初始化颜色标签.IsBackground = True
            初始化颜色标签.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs twice when started from the worker thread. The first call sees InvokeRequired on the
    ''' grid and re-enters itself through the delegate on the grid's UI thread, where the second
    ''' call does the fill.
    ''' </summary>
    Private Sub 初始化颜色标签()
        'DropDownItems 竟然被invoked过之后 永远只能在这个线程设置
        If _销售.单据DGV.InvokeRequired Then
            ' VB's relaxed delegate conversion lets this parameterless method stand behind the
            ' two-argument delegate, so the menu item and order ID passed to Invoke are discarded
            ' and the fill reads Menu标签 directly.
            Dim ComboBoxF As New 委托_InitTagColor(AddressOf 初始化颜色标签)
            _销售.单据DGV.Invoke(ComboBoxF, Menu标签, _销售.OrderIDTextBox.Text)
        Else
            Filllistboxwithcolors(Menu标签)
        End If


    End Sub

    ''' <summary>
    ''' Signature used only for the marshalled call above; its arguments are never read.
    ''' </summary>
    Private Delegate Sub 委托_InitTagColor(arg2 As ToolStripMenuItem, ByVal arg1 As String)

    ''' <summary>
    ''' Moves the shared color items into the hovered menu and opens its dropdown.
    ''' </summary>
    Private Sub Filllistboxwithcolors(ComboB As ToolStripMenuItem)
        ' Any failure is dropped without a message; the timing log below still runs.
        Try
            For Each item In 全局缓存.颜色标签
                ComboB.DropDownItems.Add(item)
                ' Removing before adding keeps this instance from subscribing twice when the same
                ' shared item is added again later, so one click saves the tag once.
                RemoveHandler item.Click, AddressOf MyTag_TextChanged
                AddHandler item.Click, AddressOf MyTag_TextChanged
            Next
            ComboB.DropDown.Show()
        Catch ex As Exception
        End Try
        全局调试.Log("初始化颜色标签 完成", ModuleMain.花费时间(_销售.starttime), CType(0, 调试级别))
    End Sub
    ''' <summary>
    ''' Click handler for a color item: colors the hovered menu and the 单据类型 menu, then stores the
    ''' item's Tag as myTag in the order's fjson.
    ''' </summary>
    Private Sub MyTag_TextChanged(sender As Object, e As EventArgs)
        Try
            ' A shared item belongs to one menu at a time; a handler from a menu that no longer
            ' owns it detaches itself.
            If sender.OwnerItem IsNot Menu标签 Then
                RemoveHandler CType(sender, ToolStripItem).Click, AddressOf MyTag_TextChanged
                Exit Sub
            End If

            Menu标签.BackColor = sender.BackColor
            _销售.单据类型ToolStripMenuItem.BackColor = sender.BackColor
            ' Read-modify-write: the existing fjson is loaded so that only myTag changes, and an
            ' order with no fjson yet starts from an empty model.
            Dim _orderfJson = MsSQL.GetOrdersfjson(_销售.OrderIDTextBox.Text)
            If _orderfJson Is Nothing Then _orderfJson = New Models.OrdersfJson()
            _orderfJson.myTag = sender.Tag
            MsSQL.SetOrdersfjson(_orderfJson, _销售.OrderIDTextBox.Text)
        Catch ex As Exception
            ' Database errors reach the user through the form's echo line instead of escaping the
            ' click event.
            RaiseEvent Event屏幕回显信息(ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' When the setting is on and the StockName or StockID column is clicked, opens the
    ''' stock-location picker for the current row and writes the chosen location back to the row.
    ''' </summary>
    Friend Sub CellContentClick_StockCheck(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        If My.Settings.OrderCheckStockInDefaultAlmacen Then
            Try
                ' The row comes from CurrentRow and the column from CurrentCell, not from e, so
                ' the check follows the current cell.
                Dim rt As Integer = _销售.单据DGV.CurrentRow.Index
                With _销售.单据DGV
                    If .Columns(.CurrentCell.ColumnIndex).Name = "StockName" OrElse .Columns(.CurrentCell.ColumnIndex).Name = "StockID" Then
                        If .Rows(rt).Cells("ProductID_Orders").Value IsNot DBNull.Value Then 'WEB 工具 不SCAN 直接生成新订单 row  ProductID_Orders  为空

                            ' A null quantity makes Convert.ToInt32 throw; the empty Catch below
                            ' then skips the dialog without a message.
                            FormStockCheck.qty = Convert.ToInt32(.Rows(rt).Cells("Quantity_Orders").Value)
                            FormStockCheck.ProductID1 = Convert.ToInt32(.Rows(rt).Cells("ProductID_Orders").Value)
                            'ComboBoxAlmacen.Enabled 订单为审核过的订单 就不允许修改 库位
                            FormStockCheck.SelectStockId = Convert.ToInt32(_销售.ComboBoxAlmacen.SelectedValue)
                            ' Modal, so its result can be read right after it closes.
                            FormStockCheck.ShowDialog()
                            ' A read-only grid still shows the picker, but its row is not changed.
                            If FormStockCheck.DialogResult = DialogResult.OK And Not .ReadOnly Then
                                .Rows(rt).Cells("StockID").Value = FormStockCheck.Se_StockID
                                .Rows(rt).Cells("StockName").Value = FormStockCheck.Se_StockName
                            End If
                            ' Disposed after each use; the next click sets all three inputs again
                            ' before showing it.
                            FormStockCheck.Dispose()
                        End If
                    End If
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Resets 提货单数据存在 and rescans every row, so the flag ends True only if at least one row's fjson
    ''' has SQL_QtyOrg. When the setting is off, the flag and the rows are left as they are.
    ''' </summary>
    Friend Sub StockManage()
        If My.Settings.OrderCheckStockInDefaultAlmacen Then
            _销售.提货单数据存在 = False
            For index = 0 To _销售.单据DGV.RowCount - 1
                StockManage1(index)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies StockID and StockName from a row's fjson into its visible cells and sets the 提货单数据存在
    ''' flag when SQL_QtyOrg has a value. Rows with a null fjson cell, or for which
    ''' CellToOrderDetailsfJson returns Nothing, are left unchanged, and all errors are swallowed.
    ''' </summary>
    Friend Sub StockManage1(ByVal RowID As Integer)
        Try
            With _销售.单据DGV.Rows(RowID)
                If .Cells("fjson").IsNull Then Exit Sub
                Dim _OrderDetailsfjson = CellToOrderDetailsfJson(_销售.单据DGV.Rows(RowID))
                If _OrderDetailsfjson IsNot Nothing Then
                    .Cells("StockID").Value = _OrderDetailsfjson.StockID
                    .Cells("StockName").Value = _OrderDetailsfjson.StockName
                    Try
                        If _OrderDetailsfjson.SQL_QtyOrg.HasValue Then
                            _销售.提货单数据存在 = True
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After two dialogs, assigns a new UKEY and STEP, may replace the delivery details with the
    ''' selected customer's, saves fjson, then asks the form to save the whole order.
    ''' </summary>
    Friend Sub 输出提货单ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' A read-only order cannot be exported.
        If _销售.单据DGV.ReadOnly Then Exit Sub
        If MsgBoxDS("确认把单据输出【提货单】供终端用户做提货操作吗？", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") <> 对话框结果.OK Then Exit Sub
        ' The second dialog chooses the end user, with buttons carrying the logged-in UidPublic
        ' and the order's employee name. An OK result assigns the logged-in user's EmployeeID; any
        ' other result keeps the employee ID already on the form.
        If MsgBoxDS("终端用户：" & vbCrLf &
                    "本机登录用户" & vbCrLf & " " & 当前用户.UidPublic & " " & vbCrLf &
                    " 或 " & vbCrLf & _销售.LabelEmployeeName.Text,
                    "POS",
                    "",
                    "",
                    False,
                    "",
                    "",
                    "",
                    "",
                    232,
                    "",
                    当前用户.UidPublic,
                    _销售.LabelEmployeeName.Text,
                    "",
                    "",
                    "OK",
                    "Cancelar",
                    "",
                    "",
                    "OK",
                    "Cancel",
                    "",
                    False,
                    ""
                    ) = 对话框结果.OK Then
            _销售.LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString
        End If

        ' Logged before the database writes, so the log entry exists even if they fail.
        _销售._log.sale(_销售.OrderIDTextBox.Text, "" & PCNameAndUid() & "输出【提货单】.指定用户 " & _销售.LabelLabelEmployeeID.Text, 9999)

        Try
            Dim _orders = MsSQL.GetOrdersfjson(_销售.OrderIDTextBox.Text)
            If _orders Is Nothing Then _orders = New Models.OrdersfJson()
            ' A fresh reference on each export, replacing any previous UKEY.
            _orders.UKEY = 新参考号("S")
            _orders.STEP = "输出【提货单】" & 当前用户.UidPublic
            ' STEP and cName are read from the stored fjson before the in-memory model is saved,
            ' so they describe the order as it was, not the STEP just set above.
            Dim 步骤 As String = SQL_quiry1("Select dbo.fn_parsejson(fjson, N'STEP') as 步骤 FROM [Orders] WHERE  datalength(fjson)>0 and OrderID =" & 整数SQL值(_销售.OrderIDTextBox.Text), False, False)
            Dim cName As String = SQL_quiry1("SELECT dbo.fn_parsejson(fjson, N'cName') as cName FROM [Orders] WHERE  datalength(fjson)>0 and OrderID =" & 整数SQL值(_销售.OrderIDTextBox.Text), False, False)
            ' Customer ID 1 skips the address copy, so the stored delivery details stay as they
            ' are.
            If _销售.Label_CID.Text <> "1" Then
                Dim bAddress As Boolean = True
                ' The overwrite question is asked only when the stored step is VIP【生成网络订单】 or the
                ' stored recipient differs from the selected customer; otherwise the copy happens
                ' without asking. Example: stored cName A and selected customer B shows the
                ' dialog, while an empty stored cName with another step copies at once.
                If 步骤 = "VIP【生成网络订单】" OrElse (cName.Length > 0 AndAlso cName <> _销售.LabelCustomer.Text) Then
                    ' An OK result keeps the stored recipient; only other results let the copy
                    ' below run.
                    If MsgBoxDS("按【改写】确定改写 【Web生成的网络订单】收货客户(" & cName & ")信息为本单据选择客户(" & _销售.LabelCustomer.Text & ")的收货信息", "POS", "", "", False, "", "", "", "", 232, "", "保留原信息", "改写", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = 对话框结果.OK Then
                        bAddress = False
                    End If
                End If

                If bAddress Then
                    ' Goes through 整数SQL值, so a non-numeric label becomes NULL and the lookups
                    ' below match no customer.
                    Dim cid As String = 整数SQL值(_销售.Label_CID.Text)
                    _orders.cPhone = ReplaceStringSQL(SQL_quiry1("SELECT   [Phone] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cName = ReplaceStringSQL(_销售.LabelCustomer.Text)
                    _orders.cAdress = ReplaceStringSQL(SQL_quiry1("SELECT   [Address] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cAdressNo = ReplaceStringSQL(SQL_quiry1("SELECT  [AddressNumber] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cAdress2 = ReplaceStringSQL(SQL_quiry1("SELECT  [Address2] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cPostcode = ReplaceStringSQL(SQL_quiry1("SELECT  [PostalCode] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cCity = ReplaceStringSQL(SQL_quiry1("SELECT  [City] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cCountry = ReplaceStringSQL(SQL_quiry1("SELECT  [Region] FROM Customers WHERE   (CustomerID = " & cid & ")", False, False))
                    _orders.cRef = ""
                End If
            End If
            ' Written once, after every field is set, so an exception in a lookup above leaves the
            ' stored fjson untouched.
            MsSQL.SetOrdersfjson(_orders, _销售.OrderIDTextBox.Text)
        Catch ex As Exception
            RaiseEvent Event屏幕回显信息(ex.Message, True)
            ' On failure, neither save event is raised.
            Exit Sub
        End Try
        ' The form receives handler value 12 with a description, then 保存单据引发, in that order; the
        ' saving itself is done by the form's handlers.
        RaiseEvent Event执行(CType(12, 销售Handler), "输出提货单,保存单据")
        RaiseEvent Event执行(销售Handler.保存单据引发, 0)

    End Sub

    ''' <summary>
    ''' Non-modal, bound to the order ID at the moment of the click.
    ''' </summary>
    Friend Sub 关联文件ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        FormOrderFiles.OrderID = _销售.OrderIDTextBox.Text
        FormOrderFiles.Show()
    End Sub

    ''' <summary>
    ''' Refreshes the item captions on each click: UKEY and STEP come from the form's in-memory
    ''' fjson, and the distribution text and the invoice check come from the database. Missing
    ''' values show as [空].
    ''' </summary>
    Friend Sub 单据类型ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The ?. operator yields Nothing when fjson itself is missing, which the If turns into [空]
        ' just like a missing key.
        _销售.输出提货单ToolStripMenuItem.Text = "输出提货单 | 参考号:" & If(_销售._orders.fjson?.UKEY Is Nothing, "[空]", _销售._orders.fjson?.UKEY)
        _销售.步骤ToolStripMenuItem.Text = "步骤:" & If(_销售._orders.fjson?.STEP Is Nothing, "[空]", _销售._orders.fjson?.STEP)

        ' Returns text shaped like [disEmployeeID] followed by the matching Config.UserID and, if
        ' DIS_NO exists, SN: with its value. Only orders whose distribute value is the string True
        ' produce anything.
        Dim _dis_no = SQL_quiry1("SELECT  '['+dbo.fn_parsejson(Orders.fjson, N'disEmployeeID')+']'+ Config.UserID  + (case when dbo.fn_parsejson(Orders.fjson, N'DIS_NO') is null then '' else '  SN:' + dbo.fn_parsejson(Orders.fjson, N'DIS_NO') end )
FROM      Orders LEFT OUTER JOIN
                Config ON dbo.fn_parsejson(Orders.fjson, N'disEmployeeID') = Config.EmployeeID
WHERE   (dbo.fn_parsejson(Orders.fjson, N'distribute') = 'True') and OrderID =" & 整数SQL值(_销售.OrderIDTextBox.Text), False, False)
        _dis_no = If(_dis_no.Length = 0, "[空]", _dis_no)
        _销售.ToolStripMenuItem分发配货单据.Text = "分发配货单据:" & _dis_no.ToString

        ' Only with this setting does the menu reflect Type19; otherwise the check mark keeps
        ' whatever state it had.
        If My.Settings.ManualActivateFacturaID3 Then
            Dim SQLs As String = "select Type19  from Orders where OrderID=" & 整数SQL值(_销售.OrderIDTextBox.Text)
            SQLs = SQL_quiry1(SQLs, False, False)

            ' Only the exact text 1 checks the item; any other result clears it.
            If SQLs = "1" Then
                _销售.正式发票ToolStripMenuItem.Checked = True
            Else
                _销售.正式发票ToolStripMenuItem.Checked = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same confirmation and user choice as the export, then builds per-location pick lines through
    ''' 生成提货单. Generation runs even when the second dialog is not OK, keeping the current employee.
    ''' </summary>
    Friend Sub 生成新的库位提货单ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If _销售.单据DGV.ReadOnly Then Exit Sub
        If MsgBoxDS("确认把单据【生成新的库位提货单】供终端用户做提货操作吗？", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") <> 对话框结果.OK Then Exit Sub
        If MsgBoxDS("终端用户：" & vbCrLf &
                    "本机登录用户" & vbCrLf & " " & 当前用户.UidPublic & " " & vbCrLf &
                    " 或 " & vbCrLf & _销售.LabelEmployeeName.Text & " ",
                    "POS",
                    "",
                    "",
                    False,
                    "",
                    "",
                    "",
                    "",
                    232,
                    "",
                    当前用户.UidPublic,
                    _销售.LabelEmployeeName.Text,
                    "",
                    "",
                    "OK",
                    "Cancelar",
                    "",
                    "",
                    "OK",
                    "Cancel",
                    "",
                    False,
                    ""
                    ) = 对话框结果.OK Then
                _销售.LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString
                ' Logged only when the employee was switched to the logged-in user.
                _销售._log.sale(_销售.OrderIDTextBox.Text, "" & PCNameAndUid() & "生成新的库位提货单：关联推销员 :  " & 当前用户.EmployeeID)
        End If
        生成提货单()

    End Sub


    ''' <summary>
    ''' Splits each barcode of the order across stock locations. If any line already has SQL_QtyOrg
    ''' it stops. Otherwise it inserts one line per location used plus a remainder line, deletes the
    ''' replaced source lines and asks the form to reload the pick list.
    ''' </summary>
    Private Sub 生成提货单()
        Try
            ' Load_Order_ID is read by both check functions and by every query below, so it must
            ' be set first.
            Load_Order_ID = _销售.OrderIDTextBox.Text
            If Not 检查流水号() Then Exit Sub
            If Not 检查单据() Then Exit Sub
            _销售._log.sale(_销售.OrderIDTextBox.Text, "" & PCNameAndUid() & "生成新的库位提货单.指定用户 " & _销售.LabelLabelEmployeeID.Text, 9999)
            ' These events reach the form before any [Order Details] query below runs.
            RaiseEvent Event执行(CType(12, 销售Handler), "生成提货单,保存单据")
            RaiseEvent Event执行(CType(20, 销售Handler), 0)


            Dim SQL As String
            Dim T_Check_Org As String =
                SQL_quiry1("SELECT count(*)" & vbCrLf &
                            "FROM      [Order Details]" & vbCrLf &
                            "WHERE   (OrderID = " & Load_Order_ID & " ) AND   (dbo.fn_parsejson(fjson, N'SQL_QtyOrg')   is not   NULL)", True, False)

            ' T_Check_Org is text compared with a number through VB's implicit conversion. Any
            ' line already holding SQL_QtyOrg means a pick list exists, so generation stops rather
            ' than splitting lines twice.
            If T_Check_Org > 0 Then

                RaiseEvent Event屏幕回显信息(If(My.Settings.Language = "es-ES", "No esta localizado ,no se repite la tarea, hay que Borrar lista de entrada.",
                                        "提货单数据存在，不可重复生成提货单！如需重新操作，请先[清空提货单]."), True)
                Exit Sub
            Else
                ' UKEY is set in memory and written together with STEP through Fjsonadd, which is
                ' given the read query and an update template containing the fjsonnew marker.
                _销售._orders.fjson.UKEY = 新参考号("S")
                Fjsonadd("UKEY", _销售._orders.fjson?.UKEY, "SELECT fjson FROM Orders where  OrderID =" & _销售.OrderIDTextBox.Text,
                                                                   " UPDATE Orders SET fjson = N'fjsonnew'  WHERE ([OrderID] = " & _销售.OrderIDTextBox.Text & ")", "STEP", "输出【提货单】" & 当前用户.UidPublic)


                _销售._log.sale(_销售.OrderIDTextBox.Text.ToString(), "" & PCNameAndUid() & "web生成提货单", 9999)

                ' One row per barcode among lines without SQL_QtyOrg, with quantities summed;
                ' 计划提货数 is returned empty and never read below.
                SQL = "SELECT  BarCode as 条码  ,sum(cast([Quantity] as int)) as 数量,'' as 计划提货数    FROM  [Order Details]   where OrderID=" & Load_Order_ID & "  and dbo.fn_parsejson(fjson, N'SQL_QtyOrg') is null group by BarCode order by 条码"

                Dim sqlstrINSERT_Org_upd As New StringBuilder()
                ' Counts stock rows read since the last flush and is compared with StepSaveDates
                ' to send inserts in batches.
                Dim Stepsave As Integer = 0
                ' Barcodes whose source lines must survive the final DELETE: those with no
                ' positive stock and those whose processing threw.
                Dim 保留条码 As New List(Of String)
                ' Two connections are needed because the outer reader keeps sqlConnection1 busy. A
                ' SqlConnection cannot run a second command while a reader is open on it unless
                ' MARS is enabled.
                Dim strCon As String = ConPublic.ConnectionString
                Dim sqlConnection1 As New SqlConnection(strCon)
                Dim sqlConnectionStock As New SqlConnection(strCon)

                Try
                sqlConnection1.Open()

                Dim reader As SqlDataReader = Nothing
                SQL = AdvJSON(SQL, True)
                Try
                    reader = New SqlCommand(SQL, sqlConnection1).ExecuteReader
                Catch ex As Exception
                    RaiseEvent Event屏幕回显信息("Unable to connect to the database原单.", True)
                End Try
                Dim 是否找的到Stock As Boolean = False
                Dim 已处理数量 As Integer = 0
                Dim 已处理数量_Org As Integer = 0
                Dim 处理描述 As String = ""
                While reader.Read 'check order detail
                    Dim 本条码SQL As New StringBuilder()
                    是否找的到Stock = False
                    已处理数量 = 0
                    已处理数量_Org = 0
                    处理描述 = ""
                    Try
                        Dim num = 0, num1 = 1, num_act = 2, num_stock = 3 '订单数量

                        Dim code = reader.GetString(num)
                        ' 已处理数量 was just reset to 0, so count_ORDER always starts as the full
                        ' ordered quantity; after that it holds what is still unallocated.
                        Dim count_ORDER As Integer = If(已处理数量 <> 0, 已处理数量, reader.GetInt32(num1))
                        ' The original total, kept unchanged as SQL_QtyOrg in every line written
                        ' for this barcode.
                        Dim count_ORDERorg As Integer = reader.GetInt32(num1)

                        If 是否找的到Stock = False And count_ORDER <> 0 Then
                            ' Opened for each barcode and closed once its locations have been
                            ' read.
                            sqlConnectionStock.Open()
                            Dim t_num_stock As Integer = 0, t_StockName As Integer = 1, t_StockQty As Integer = 2, t_NAME As Integer = 3
                            ' Stock per location for products whose BarCode or UserCode matches
                            ' the code, ordered by two slices of stock_ID, then by quantity
                            ' ascending, then by location ID. Allocation follows this order.
                            Dim SQLstock As String =
                                "Select   Stock.StockId As 库位ID, StockName.stock_ID As 库位, SUM(Stock.Units) AS 库存,Products.BarCode " &
                                "FROM Stock INNER JOIN " &
                                " Products ON Stock.ProductID = Products.ProductID RIGHT OUTER JOIN" &
                                " StockName ON Stock.StockId = StockName.id WHERE (Products.BarCode = @code) or (Products.UserCode = @code) GROUP BY Stock.StockId, StockName.stock_ID, Products.BarCode   " &
                                 "ORDER BY  SUBSTRING (StockName.stock_ID,7,2),SUBSTRING (StockName.stock_ID,3,4),SUM(Stock.Units) ,库位ID"
                            Dim readerstock As SqlDataReader = Nothing
                            SQLstock = AdvJSON(SQLstock, True)
                            Try
                                Dim cmdStock As New SqlCommand(SQLstock, sqlConnectionStock)
                                cmdStock.Parameters.AddWithValue("@code", code)
                                readerstock = cmdStock.ExecuteReader

                            Catch ex As Exception
                                RaiseEvent Event屏幕回显信息("Unable to connect to the database库位.", True)
                            End Try
                            ' Takes from each location with positive stock until the order is
                            ' covered. Example: with 10 ordered and locations holding 3, 0, 4 and
                            ' 8, lines of 3, 4 and 3 are written and nothing remains; with only 3
                            ' and 4 available, 3 units are left for the remainder line.
                            While readerstock.Read 'check stock 
                                ' Every stock row counts toward the next batch flush, whether it
                                ' is used or not.
                                Stepsave += 1
                                Dim StockQty = If(IsNumeric(readerstock.GetInt32(t_StockQty)), readerstock.GetInt32(t_StockQty), 0)
                                If StockQty > 0 Then
                                    '按Stock 已拣货数量 StockQty>0 优先分配提货
                                    '如果Stock库存数量大于还需提货数,则这一条记录表示的Stock库存全部用于提货.
                                    'stock 库存大于订单还需提货数 ,则 运用 订单数量  = 订单数量-  库存数量--记录记录状态=0-悬挂中--记录描述部分提货
                                    是否找的到Stock = True

                                    ' This location covers the rest: one line for the remaining
                                    ' count, then the search stops.
                                    If StockQty >= count_ORDER Then
                                        已处理数量_Org = count_ORDER
                                        已处理数量 = 0
                                        处理描述 = "全" & count_ORDER
                                        Dim t_num_stock_int = readerstock.GetInt32(t_num_stock)
                                        Dim t_StockName_String = readerstock.GetString(t_StockName)
                                        Dim t_StockQty_int = count_ORDER
                                        Dim t_NAME_String = readerstock.GetString(t_NAME)

                                        ' Builds the line's fjson: location ID and name, the
                                        ' quantity taken here, the original total as SQL_QtyOrg,
                                        ' and auto 1. Single quotes in the name are doubled for
                                        ' the SQL literal.
                                        Dim SQLjsoon = "'{"
                                        SQLjsoon &= """StockID"":""" & t_num_stock_int
                                        SQLjsoon &= """,""StockName"":""" & t_StockName_String.Replace("'", "''")
                                        SQLjsoon &= """,""SQL_StockQty"":""" & t_StockQty_int
                                        SQLjsoon &= """,""SQL_QtyOrg"":""" & count_ORDERorg
                                        SQLjsoon &= """,""auto"":""1"
                                        SQLjsoon &= """}'"

                                        ' Every other column is copied from the first source line
                                        ' with this barcode, so all pick lines take prices and
                                        ' taxes from that one line. BarCode comes from the stock
                                        ' row, and the fjson placeholder is swapped for the JSON
                                        ' literal afterwards.
                                        sql =
                                            String.Format(_销售.sqlstrINSERT_Org & "  select top 1 [OrderID], [ProductID],'{0} ' as  [BarCode], [UserCode], [ProductName],  [UnitPricePuchase], [UnitPrice], [Discount],[EDiscount],{1} as [Quantity],[QuantityPerUnit2nd],[QuantityPerUnit],[Bultos2nd],[Bultos] ,[Tax], [TaxC],[PriceBase],[PriceIncTax],{2} as fjson,EC   FROM  [Order Details]  where OrderID={3} and  BarCode=N'{4}'; ", t_NAME_String.Replace("'", "''"), count_ORDER, "'fjson'", Load_Order_ID, code.Replace("'", "''"))
                                        sql = sql.Replace("'fjson'", SQLjsoon)
                                        本条码SQL.Append(sql)
                                        Exit While
                                    Else
                                        ' This location is used up: the line takes its whole
                                        ' stock, and the rest carries on to the next location.
                                        Dim m = StockQty
                                        已处理数量_Org = StockQty
                                        count_ORDER -= StockQty
                                        已处理数量 = count_ORDER
                                        处理描述 = "部分" & count_ORDERorg - 已处理数量
                                        Dim t_num_stock_int = readerstock.GetInt32(t_num_stock)
                                        Dim t_StockName_String = readerstock.GetString(t_StockName)
                                        Dim t_StockQty_int = StockQty
                                        Dim t_NAME_String = readerstock.GetString(t_NAME)

                                        Dim SQLjsoon = "'{"
                                        SQLjsoon &= """StockID"":""" & t_num_stock_int
                                        SQLjsoon &= """,""StockName"":""" & t_StockName_String.Replace("'", "''")
                                        SQLjsoon &= """,""SQL_StockQty"":""" & t_StockQty_int
                                        SQLjsoon &= """,""SQL_QtyOrg"":""" & count_ORDERorg
                                        SQLjsoon &= """,""auto"":""1"
                                        SQLjsoon &= """}'"

                                        sql =
                                            String.Format(_销售.sqlstrINSERT_Org & "  select top 1 [OrderID], [ProductID],'{0} ' as  [BarCode], [UserCode], [ProductName],  [UnitPricePuchase], [UnitPrice], [Discount],[EDiscount],{1} as [Quantity],[QuantityPerUnit2nd],[QuantityPerUnit],[Bultos2nd],[Bultos] ,[Tax], [TaxC],[PriceBase],[PriceIncTax],{2} as fjson,EC   FROM  [Order Details]  where OrderID={3} and  BarCode=N'{4}'; ", t_NAME_String.Replace("'", "''"), m, "'fjson'", Load_Order_ID, code.Replace("'", "''"))
                                        sql = sql.Replace("'fjson'", SQLjsoon)
                                        本条码SQL.Append(sql)

                                    End If
                                End If

                            End While
                            sqlConnectionStock.Close()

                        End If
                        ' A barcode with stock gets its pick lines and one line without a location
                        ' for what the locations lack; one without stock keeps its original lines.
                        If 是否找的到Stock Then
                            ' The remainder line has no location, only SQL_QtyOrg and auto, and
                            ' its quantity is what is left after the last location.
                            If 已处理数量 <> 0 Then
                                本条码SQL.Append(String.Format(_销售.sqlstrINSERT_Org & "  select top 1 [OrderID], [ProductID],[BarCode], [UserCode], [ProductName],  [UnitPricePuchase], [UnitPrice], [Discount],[EDiscount],{0} as [Quantity],[QuantityPerUnit2nd],[QuantityPerUnit],[Bultos2nd],[Bultos] ,[Tax], [TaxC],[PriceBase],[PriceIncTax],'{{""SQL_QtyOrg"":""{1}"",""auto"":""1""}}' as fjson,EC   FROM  [Order Details]  where OrderID={2} and  BarCode=N'{3}'; ", 已处理数量, count_ORDERorg, Load_Order_ID, code.Replace("'", "''")))
                            End If
                            ' A barcode's lines are queued only here, so an exception partway
                            ' through queues none of them and its source lines are kept.
                            sqlstrINSERT_Org_upd.Append(本条码SQL.ToString)
                        ElseIf count_ORDER <> 0 Then
                            保留条码.Add(code)
                        End If

                    Catch ex As Exception
                        ' Closes the stock connection in case the failure left it open, so the
                        ' next barcode can reopen it.
                        sqlConnectionStock.Close()
                        保留条码.Add(Convert.ToString(reader.GetValue(0)))
                        RaiseEvent Event屏幕回显信息(ex.Message, True)
                    End Try

                    ' Once more stock rows than StepSaveDates have been read, the queued inserts
                    ' are sent and the buffer restarts. The last partial batch goes out after the
                    ' loop.
                    If Stepsave > StepSaveDates Then ' 写入临时表 
                        Stepsave = 0
                        Dim sqlupd As String = sqlstrINSERT_Org_upd.ToString

                        SQL_quiry1(sqlupd, False, False)
                        sqlstrINSERT_Org_upd = New StringBuilder()
                    End If

                End While
                sqlConnection1.Close()
                Finally
                ' Both connections are disposed even when the loop throws. The outer Catch then
                ' reports the error, the steps after this block are skipped, and batches already
                ' sent stay written.
                sqlConnection1.Dispose()
                sqlConnectionStock.Dispose()
                End Try

                Dim sqlfinal As String = sqlstrINSERT_Org_upd.ToString
                ' The order's employee becomes the current user in the same call as the last
                ' inserts.
                sqlfinal &= ";update Orders set EmployeeID=" & 当前用户.EmployeeID & " where OrderID=" & Load_Order_ID

                SQL_quiry1(sqlfinal, False, False)
                Dim 保留条件 As New StringBuilder()
                ' Adds one exclusion per kept barcode; with none kept, the DELETE removes every
                ' line of the order without SQL_QtyOrg.
                For Each 条码 In 保留条码
                    保留条件.Append(" and BarCode<>N'" & 条码.Replace("'", "''") & "'")
                Next
                ' Removes only the source lines that carry no SQL_QtyOrg, except those of barcodes
                ' without stock or that failed, so this must run after
                ' the batched inserts have been executed.
                SQL_quiry1("DELETE FROM  [Order Details]  where OrderID=" & Load_Order_ID & " and dbo.fn_parsejson(fjson, N'SQL_QtyOrg') is null" & 保留条件.ToString, False, False)


                全局调试.Log(Now & " 执行sql完毕", "", CType(0, 调试级别))

                ' The form is asked first to save and then to load the stock pick list, in that
                ' order.
                RaiseEvent Event执行(销售Handler.載入Stock提貨單到DG2_保存Order, 0)

                RaiseEvent Event执行(销售Handler.載入Stock提貨單到DG2, 0)


            End If
        Catch ex As Exception
            RaiseEvent Event屏幕回显信息(ex.Message, True)
        End Try

    End Sub
    ''' <summary>
    ''' Accepts only a numeric Load_Order_ID. On success it also clears the echo line and runs 检查单据,
    ''' whose result is not used here.
    ''' </summary>
    Private Function 检查流水号() As Boolean
        If Not IsNumeric(Load_Order_ID) Then
            RaiseEvent Event屏幕回显信息(If(My.Settings.Language = "es-ES", "Número de serie inválido", "流水号无效！"), True)
            Return False
        End If

        RaiseEvent Event屏幕回显信息("", True)
        检查单据()

        Return True
    End Function
    ''' <summary>
    ''' True when the query for this order returns non-empty text. Because AND binds before OR, the
    ''' WHERE admits orders whose Status starts with 锁定中, or 服务中 orders at step VIP【新建网络订单】 that
    ''' have a UKEY. The selected value is UKEY itself.
    ''' </summary>
    Private Function 检查单据() As Boolean
        Dim SQLs As String = "SELECT dbo.fn_parsejson(fjson, N'UKEY')  FROM [Orders] 
            WHERE   ([Status] like '锁定中%' or ([Status]=N'服务中' and dbo.fn_parsejson(fjson, N'STEP') like 'VIP【新建网络订单】')
             and dbo.fn_parsejson(fjson, N'UKEY')   is not   NULL ) and [OrderID] =" & Load_Order_ID

        SQLs = SQL_quiry1(SQLs, True, False)

        If SQLs.Length = 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Turns text into an invariant-culture integer literal for SQL, or NULL when it does not
    ''' parse. Example: " 42" gives 42, since spaces and a sign are allowed, while "4.2" gives NULL,
    ''' so a clause such as OrderID =NULL matches no rows.
    ''' </summary>
    Private Shared Function 整数SQL值(ByVal 文本 As String) As String
        Dim n As Long
        If Long.TryParse(文本, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, n) Then
            Return n.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return "NULL"
    End Function
End Class
End Namespace
