' Handles the discount-group (DG) choice for an open sales order. A submenu offers "none" plus
' groups 1 to 8. Clicking an item stores the group in _静态.DG, tags the customer label and the
' discount column header, and raises Event折扣组DG改变. Recalculation can start on the caller's thread
' or a background thread, but the work always runs on the grid's UI thread through Invoke. It
' walks the rows, picks each product's discount from its category JSON or its own setting, merges
' that with _静态.dto_customer, and writes it into the cell. It keeps isBusy_计算合计 set while doing so
' and raises Event折扣组DG完成改变 at the end.
Imports System.Threading
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.i18nExtensions
Imports DORVOLIO.winformCtrl

Namespace tienda_Sql
Public Class 折扣组DG
    Implements I销售流程
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售

    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息


    Public Sub New(销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub

    Private Delegate Sub 委托_折扣菜单(obj As Object)

    ''' <summary>A product name that starts with an excluded prefix (ProductCanNotDto, or the forced one) keeps its
    ''' discount; an empty prefix excludes nothing.</summary>
    Friend Shared Function 不打折的商品(商品名 As String, 强制前缀 As String) As Boolean
        Return (Not String.IsNullOrEmpty(My.Settings.ProductCanNotDto) AndAlso 商品名.StartsWith(My.Settings.ProductCanNotDto)) OrElse (Not String.IsNullOrEmpty(强制前缀) AndAlso 商品名.StartsWith(强制前缀))
    End Function

    ''' <summary>
    ''' Waits 300 ms, then builds the submenu on the grid's UI thread. obj must be a
    ''' ToolStripMenuItem.
    ''' </summary>
    Friend Sub 委托延时初始化_价格列表(obj As Object)
        Thread.Sleep(300)
        _销售.单据DGV.Invoke(New 委托_折扣菜单(AddressOf 延时初始化_价格列表), obj)
    End Sub

    ''' <summary>
    ''' When 同步 is False, a background thread makes the call, so the caller is not blocked while
    ''' Invoke waits for the UI thread.
    ''' </summary>
    Friend Sub 折扣组DG计算接口(Optional 同步 As Boolean = False)
        If 同步 Then
            Call Start_折扣组DG计算()
        Else
            Dim A As New Thread(AddressOf Start_折扣组DG计算)
            A.IsBackground = True
            A.Start()
        End If
    End Sub

    ''' <summary>
    ''' Any failure while adding items is swallowed, and the end event is still raised.
    ''' </summary>
    Friend Sub 延时初始化_价格列表(tagMenuItem0 As Object)
        Dim tagMenuItem1 As ToolStripMenuItem = DirectCast(tagMenuItem0, ToolStripMenuItem)
        Try

            ' The "none" item has no Tag, so clicking it leaves DG at "0".
            Dim addtoolitem As ToolStripMenuItem = New ToolStripMenuItem(翻译标签("无", ""))
            tagMenuItem1.DropDownItems.Add(addtoolitem)
            AddHandler addtoolitem.Click, AddressOf toolMenuClick
            For x As Integer = 1 To 8
                addtoolitem = New ToolStripMenuItem(翻译标签("折扣组", "") & x)
                addtoolitem.Tag = x
                tagMenuItem1.DropDownItems.Add(addtoolitem)
                AddHandler addtoolitem.Click, AddressOf toolMenuClick
            Next
        Catch ex As Exception
        End Try
        Dim str As String = NameOf(延时初始化_价格列表)
        RaiseEvent Event执行(销售Handler.Event函数结束, str)
    End Sub


    Private Sub toolMenuClick(sender As Object, e As EventArgs)
        Try
            _销售.pub_DGlastTime = _静态.DG
            ' A missing Tag yields Nothing, which fails IsNumeric and falls back to "0".
            _静态.DG = sender.tag?.ToString()

            If IsNumeric(_静态.DG) Then
                If CInt(_静态.DG) > 0 Then
                    If _销售.LabelCustomer.Text.IndexOf("[DG") >= 0 Then
                        ' Strips a five-character prefix before a new one is added, e.g.
                        ' "[DG3]Ana" becomes "Ana" and then "[DG5]Ana".
                        _销售.LabelCustomer.Text = _销售.LabelCustomer.Text.Substring(5, _销售.LabelCustomer.Text.Length - 5)
                    End If
                    _销售.LabelCustomer.Text = "[DG" & _静态.DG & "]" & _销售.LabelCustomer.Text
                    _销售.单据("Discount_Orders").HeaderText = multi_leng_str.FROM_DG & _静态.DG
                    If _销售.SubtotalLabel1.Text.Length = 0 Then _销售.SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(0)
                    _销售._log.sale(_销售.OrderIDTextBox.Text, String.Format("{0}选择客户折扣组:", PCNameAndUid()) & _静态.DG, Convert.ToDecimal(_销售.SubtotalLabel1.Text))
                Else
                    _静态.DG = "0"
                    _销售.单据("Discount_Orders").HeaderText = multi_leng_str.FROM_Dto
                End If
            Else
                _静态.DG = "0"
                _销售.单据("Discount_Orders").HeaderText = multi_leng_str.FROM_Dto
            End If
            ' The recalculation request is raised when the group changed, whenever any customer
            ' discount is set, or when the customer discount differs from the last one.
            If _静态.DG <> _销售.pub_DGlastTime Or _静态.dto_customer <> 0 Or _销售.last_dto_customer <> _静态.dto_customer Then
                '需要强制重设
                RaiseEvent Event执行(销售Handler.Event折扣组DG改变, 0)
            End If
        Catch ex As Exception
        End Try
    End Sub




    Private Sub Start_折扣组DG计算()
        Try
            If Me Is Nothing Then
                Exit Sub
            End If
            If Form_Ordering = False Then
                Exit Sub
            End If
            If _销售.单据DGV Is Nothing Then Exit Sub
            If _销售.单据DGV.IsDisposed Then Exit Sub

            ' Invoke blocks this thread until 折扣组DG计算 finishes on the UI thread.
            _销售.单据DGV.Invoke(Sub()
                                       Call 折扣组DG计算()
                                   End Sub)


        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub

    Private Sub 折扣组DG计算()
        If _销售.loadok = False Then
            Exit Sub
        End If
        ' A grid with a single row is left unchanged.
        If _销售.单据DGV.RowCount = 1 Then
            Exit Sub
        End If
        _销售._log.sale(_销售.OrderIDTextBox.Text, String.Format("{0}刷新折扣组:", PCNameAndUid()) & _静态.DG, Convert.ToDecimal(_销售.SubtotalLabel1.Text))
        ToastOrders("刷新折扣组", Rookie.Component.AlertType.Success)

        If _静态.DG <> "0" Then
            ' Val keeps only the numeric part of the group and the order ID in the SQL text. The
            ' group is stored on the order only when it is not "0".
            SQL_quiry1(" UPDATE Orders SET DG=" & Val(_静态.DG) & " WHERE ([OrderID] = " & Val(_销售.OrderIDTextBox.Text) & ")", True, False)
        End If
        ' The flag stays set for the whole loop. Errors are caught per row, so it is cleared at
        ' the end.
        _销售.isBusy_计算合计 = True
        For i As Integer = 0 To _销售.单据DGV.RowCount - 1
            Dim R As DataGridViewCellCollection = _销售.单据DGV.Rows(i).Cells
            Try
                If R("ProductName_Orders").IsNull() Then Continue For
                If 折扣组DG.不打折的商品(R("ProductName_Orders").ToString_(""), _销售._公共.appSetting.ForciblyNotDtoIDtoII) Then
                    Continue For
                End If
                ' A row without a barcode ends the loop, so later rows keep their discounts.
                If R("BarCode_Orders").IsNull() Then Exit For
                Dim DtoCURRENT As Decimal = R("Discount_Orders").ToDecimal(0D)
                Dim dto_N_string As String = "0"
                Dim dto_N_int As Integer
                If _静态.DG <> "0" Then
                    ' Quotes in the barcode are doubled before it goes into the query.
                    Dim P_cat_json As String = SQL_quiry1($"SELECT Categories.fjson FROM Categories INNER JOIN Products ON Categories.CategoryID = Products.CategoryID where  datalength(Categories.fjson)>0 and  Products.CategoryID  is not null and Products.BarCode=N'{Convert.ToString(R("BarCode_Orders").Value).Replace("'", "''")}'", False, False)
                    ' Reads the key for the active group, e.g. "DG3". A non-numeric result falls
                    ' back to the product's own discount.
                    dto_N_string = Tools.解释JSON(P_cat_json, $"DG{_静态.DG}")
                    If Not IsNumeric(dto_N_string) Then
                        dto_N_string = _销售._reportService.ProductDiscount(R("BarCode_Orders").Value.ToString()).ToString
                    End If
                Else
                    dto_N_string = _销售._reportService.ProductDiscount(R("BarCode_Orders").Value.ToString()).ToString
                End If
                If IsNumeric(dto_N_string) Then dto_N_int = Convert.ToInt32(dto_N_string)
                If _静态.DG <> "0" Then
                    '折扣组模式2020-12-26__
                Else
                    ' The forced setting makes the customer discount replace the product's.
                    ' Otherwise the larger one wins, e.g. product 10 and customer 15 gives 15.
                    If My.Settings.OrdersForceCusDto And _静态.dto_customer <> 0 Then
                        dto_N_int = _静态.dto_customer
                    Else
                        If _静态.dto_customer <> 0 Then '有设定客户折扣,则前台数据是按照最大折扣计算的 2021-2-15__
                            dto_N_int = If(dto_N_int > _静态.dto_customer, dto_N_int, _静态.dto_customer)
                        End If
                    End If
                End If
                ' An existing nonzero discount is kept unless a group is active or the customer
                ' discount is forced. For example, with DG "0", a cell value of 5 and a product
                ' discount of 10, the cell stays 5.
                If _静态.DG <> "0" Or DtoCURRENT = 0 Or My.Settings.OrdersForceCusDto Then
                    '修正2021-9-27_如果客户选择的时候处于排除在外的状态，就被完全放过了，现在对于用户无法取消排除和使用客户折扣
                    DtoCURRENT = dto_N_int
                End If
                设置CELL(R("Discount_Orders"), DtoCURRENT, False, False)
            Catch ex As Exception
                ' A failing row is logged, and the loop goes on with the next row.
                Call 全局调试.Log("DGOrder-ERR:" & ex.Message, "", 调试级别.低)
                If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            End Try
        Next
        _销售.isBusy_计算合计 = False
        RaiseEvent Event执行(销售Handler.Event折扣组DG完成改变, 0)


    End Sub
End Class
End Namespace
