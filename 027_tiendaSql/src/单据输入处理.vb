' Handles Enter and F2 key presses in the order-entry grid of a sale. ProcessCmdKey picks the cell
' the cursor moves to next from the current column and the user settings, and checks a newly typed
' code in column 1. When a code is not found, or F2 is pressed, 打开查找商品 opens the product window.
' Shown modally, that window's chosen UserCode is written back into the row; shown non-modally, it
' is only sent the query. Both methods share state through the _销售 object (the grid, FindCount,
' the validation flags) and report through the Event执行 event, which brackets a product search with
' 已经全部选择 False and then True.
Imports System.Data.SQLite
Imports System.Threading
Imports DORVOLIO.Enums
Imports Microsoft.Extensions.Logging
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.API
Imports DORVOLIO.Extensions

Namespace tienda_Sql
Partial Public Class 单据输入处理
    Implements I销售流程

    '统一执行交互
    '使用本地队列
    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售
    ''' <summary>
    ''' These services come from the application's service provider when each instance is created,
    ''' and GetRequiredService throws if one is not registered.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()
    Protected _logger As ILogger(Of 单据输入处理) = App.serviceProvider.GetRequiredService(Of ILogger(Of 单据输入处理))()
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()

    Private 即时队列 As New Queue
    ''' <summary>
    ''' Takes the sale and its static values from the options object; both are exposed through the
    ''' interface properties that the methods below read.
    ''' </summary>
    Sub New(销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub
    Shared cloneLockObject As New Object
    ' This thread procedure performs the task.
    Shared Sub ThreadProc(ByVal stateInfo As [Object])


        System.Console.WriteLine("Hello from the thread pool.")
    End Sub

    ''' <summary>
    ''' Returns True when the key has been handled here and False to let normal key processing run;
    ''' any exception that escapes is swallowed and also yields False. Only Enter and F2 are acted
    ''' on, and Right falls through with no action.
    ''' </summary>
    Friend Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' With free-style editing switched on, the grid keeps its own key handling.
        If My.Settings.OrdersFreeStyleEdit Then Return False
        Try


            Select Case keyData
                Case Keys.Right

                Case Keys.Enter, Keys.F2

                    Dim dgv As DataGridView = _销售.单据DGV

                    ' Enter on a locked grid, or while the orders form is unavailable, does no
                    ' editing: it raises 新建点击 and reports the key as handled.
                    If keyData = Keys.Enter AndAlso (dgv.ReadOnly OrElse FormOrders.界面可用 = False) Then

                        Config_log(" ProcessCmdKey Enter  BindingNavigatorAddNewItem.PerformClick()", True, 0)
                        RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.新建点击, 0)

                        Return True
                    End If
                    ' F2 in the same state is consumed with no action.
                    If dgv.ReadOnly OrElse FormOrders.界面可用 = False Then
                        Return True
                    End If
                    If _销售.StatusComboBox.SelectedIndex = 0 Then
                        RaiseEvent Event屏幕回显信息("", True)
                    End If


                    ' Navigation runs only when the grid owns the focus and has a current cell;
                    ' otherwise the key falls through to the final False.
                    If (dgv.ContainsFocus) AndAlso dgv.CurrentCell IsNot Nothing Then
                        Dim currentCell = dgv.CurrentCell
                        Try
                            ' The target starts as the current column; if no rule below changes
                            ' it, the cursor later goes to column 1 of the next row instead.
                            Dim targetCellIndex = currentCell.ColumnIndex '目标单元格
                            Const codeColIndex As Integer = 1 '条码
                            Const unitsColIndex2 As Integer = 2 '单位2
                            Const unitsColIndex3 As Integer = 3 '单位3
                            Const 多箱条码 As Integer = 4 '多箱条码
                            Const 产品名称 As Integer = 5 '产品名称
                            Const qtyColIndex As Integer = 6 '单位1数量
                            Const priceColIndex As Integer = 7 '单价
                            Const discountColIndex1 As Integer = 8 '折扣1
                            Const discountColIndex As Integer = 9 '折扣

                            Const lastColIndex As Integer = 22 '刚修改了单价和数量,列索引22 删除箭开关
                            Dim IsLastCol As Boolean = False
                            Select Case currentCell.ColumnIndex

                                ' From the code column the cursor skips to the first enabled stop
                                ' in the order unit 2, multi-box code, quantity, price, discount.
                                ' For example, with both unit columns hidden and Quantity on, the
                                ' target becomes 6; with no setting on it stays 1, so the cursor
                                ' goes to the next row.
                                Case codeColIndex
                                    If dgv.Columns("Bultos2nd").Visible AndAlso My.Settings.OrderStopUse3Units Then
                                        targetCellIndex = unitsColIndex2
                                    ElseIf dgv.Columns("bultos_orders").Visible AndAlso My.Settings.OrderStopDoubleUnits Then
                                        targetCellIndex = 多箱条码
                                    ElseIf My.Settings.Quantity Then
                                        targetCellIndex = qtyColIndex
                                    ElseIf My.Settings.UnitPrice Then
                                        targetCellIndex = priceColIndex
                                    ElseIf My.Settings.Discount Then
                                        targetCellIndex = discountColIndex
                                    End If
                                Case unitsColIndex2
                                    If dgv.Columns("bultos_orders").Visible AndAlso My.Settings.OrderStopDoubleUnits Then
                                        targetCellIndex = 多箱条码
                                    ElseIf My.Settings.Quantity Then
                                        targetCellIndex = qtyColIndex
                                    ElseIf My.Settings.UnitPrice Then
                                        targetCellIndex = priceColIndex
                                    ElseIf My.Settings.Discount Then
                                        targetCellIndex = discountColIndex
                                    End If

                                Case 多箱条码
                                    If My.Settings.Quantity Then
                                        targetCellIndex = qtyColIndex
                                    ElseIf My.Settings.UnitPrice Then
                                        targetCellIndex = priceColIndex
                                    ElseIf My.Settings.Discount Then
                                        targetCellIndex = discountColIndex
                                    End If
                                Case qtyColIndex
                                    If My.Settings.UnitPrice Then
                                        targetCellIndex = priceColIndex
                                    ElseIf My.Settings.Discount Then
                                        targetCellIndex = discountColIndex
                                    End If
                                Case priceColIndex
                                    If My.Settings.Discount Then
                                        targetCellIndex = discountColIndex
                                    End If
                                ' At the discount column, CheckBoxFixYDiscount hands the key back
                                ' unprocessed; otherwise the target stays 9 and the row is
                                ' finished.
                                Case discountColIndex
                                    If My.Settings.CheckBoxFixYDiscount Then
                                        Return False
                                    End If
                                ' Every other column, including 5 and 8, ends the row.
                                Case Else
                                    IsLastCol = True

                            End Select


                            ' cell holds what is typed in the code column and FF what it displays;
                            ' when they differ, a new code has been entered. A null edit value is
                            ' treated as empty.
                            Dim cell = dgv(1, dgv.CurrentRow.Index).EditedFormattedValue
                            Dim FF = dgv(1, dgv.CurrentRow.Index).FormattedValue

                            If cell Is Nothing Then cell = ""
                            ' F2 forces the code column into edit mode and passes the key to the
                            ' product search, so the list opens even when
                            ' ShowPListWhen2SameBarcode is off.
                            If (keyData = Keys.F2) Then
                                '当前单元格为F2中。。。。
                                dgv.CurrentCell = _销售.单据DGV(1, currentCell.RowIndex)
                                dgv.BeginEdit(True)
                                ' An empty result with a code still in the cell means nothing was
                                ' picked from a modal list, or the list stays open; the text is
                                ' selected for retyping unless the product window is meant to stay
                                ' open.
                                If 打开查找商品(currentCell, cell, targetCellIndex, dgv.CurrentRow.IsNewRow, keyData) = "" AndAlso dgv(1, dgv.CurrentRow.Index).EditedFormattedValue IsNot Nothing AndAlso Not String.IsNullOrEmpty(dgv(1, dgv.CurrentRow.Index).EditedFormattedValue.ToString) Then
                                    If Not _销售.开单不关闭商品选择界面() Then
                                        SendKeys.SendWait("^a")
                                    End If
                                Else
                                    ' A picked product is committed to the binding source, and a
                                    ' failed commit is ignored. Without a quantity stop, an Enter
                                    ' is sent to move on.
                                    Try
                                        _销售.Order_DetailsBindingSource.EndEdit()
                                    Catch ex As Exception
                                    End Try
                                    If Not My.Settings.Quantity Then
                                        SendKeys.SendWait("{Enter}")
                                    End If
                                End If

                            ElseIf (Not currentCell.IsInEditMode AndAlso cell = "") Then
                                ' Enter outside edit mode on a row with no code returns to the
                                ' code column of the same row.
                                dgv.CurrentCell = _销售.单据DGV(1, currentCell.RowIndex)

                            ElseIf IsLastCol Then
                                ' A finished row moves to column 1 of the next row, or stays on
                                ' the same row when it is the new row.
                                dgv.CurrentCell = _销售.单据DGV(1, If(dgv.CurrentRow.IsNewRow, currentCell.RowIndex, currentCell.RowIndex + 1))
                            ElseIf currentCell.ColumnIndex + 1 >= dgv.Columns.Count Then
                                ' The same applies when the current column is the grid's last one.
                                dgv.CurrentCell = _销售.单据DGV(1, If(dgv.CurrentRow.IsNewRow, currentCell.RowIndex, currentCell.RowIndex + 1))
                            ElseIf currentCell.ColumnIndex = 1 AndAlso currentCell.IsInEditMode AndAlso (cell <> FF) Then
                                '当前单元格在编辑中，且非F2进入编辑，输入内容是否与显示内容相同。
                                验证号码II(cell.ToString)
                                ' 验证号码II sets FindCount for the typed code; a positive count
                                ' accepts the code, and the cursor moves on as it would from any
                                ' other column.
                                If _销售.FindCount > 0 Then
                                    Dim rowIndex = currentCell.RowIndex '记录一下，出事点，应该是 新行取消后，current row lost
                                    If targetCellIndex = currentCell.ColumnIndex Then
                                        ' Moving to the next row can throw when that row no longer
                                        ' exists, so the saved row index is used instead.
                                        Try
                                            dgv.CurrentCell = _销售.单据DGV(1, If(dgv.CurrentRow.IsNewRow, currentCell.RowIndex, currentCell.RowIndex + 1))
                                        Catch ex As Exception
                                            dgv.CurrentCell = _销售.单据DGV(1, rowIndex)
                                        End Try

                                    Else
                                        dgv.CurrentCell = _销售.单据DGV(targetCellIndex, currentCell.RowIndex)
                                    End If
                                    ' A current cell whose row index has become -1 is put back on
                                    ' the saved row.
                                    If currentCell.RowIndex = -1 Then
                                        dgv.CurrentCell = _销售.单据DGV(1, rowIndex)
                                    End If

                                Else    '当计数等于0
                                    ' When the product list is disabled for unknown codes, a
                                    ' not-found message is shown in the language set in
                                    ' My.Settings.Language, Chinese by default. The typed text is
                                    ' then selected for retyping.
                                    If Not My.Settings.ShowPListWhen2SameBarcode Then
                                        If My.Settings.Language = "es-ES" Then
                                            MsgBox("El Código no existe!", MsgBoxStyle.Information, "Venta")
                                        ElseIf My.Settings.Language = "fr-FR" Then
                                            MsgBox("LE CODE INVALIDE！", MsgBoxStyle.Information, "VENTE")
                                        ElseIf My.Settings.Language = "en" Then
                                            MsgBox("Code does not exist!", MsgBoxStyle.Information, "Venta")
                                        Else
                                            MsgBox("没有这个号码！", MsgBoxStyle.Information, "销售")

                                        End If
                                        SendKeys.SendWait("^a")


                                    Else    '打开商品选择窗口

                                        ' Otherwise the list opens, because
                                        ' ShowPListWhen2SameBarcode is on in this branch. If the
                                        ' result is empty and text is still in the cell, the text
                                        ' is selected unless the product window stays open.
                                        If 打开查找商品(currentCell, cell, targetCellIndex) = "" Then

                                            If dgv(1, dgv.CurrentRow.Index).EditedFormattedValue IsNot Nothing AndAlso Not String.IsNullOrEmpty(dgv(1, dgv.CurrentRow.Index).EditedFormattedValue.ToString) Then

                                                If Not _销售.开单不关闭商品选择界面() Then
                                                    SendKeys.SendWait("^a")
                                                End If
                                            End If

                                        End If  '编码查找是否成功（正常方式）

                                    End If  '如果没有开启 号码重复时，显示商品窗口

                                End If

                            ElseIf targetCellIndex = currentCell.ColumnIndex Then

                                dgv.CurrentCell = _销售.单据DGV(1, If(dgv.CurrentRow.IsNewRow, currentCell.RowIndex, currentCell.RowIndex + 1))
                            Else
                                dgv.CurrentCell = _销售.单据DGV(targetCellIndex, currentCell.RowIndex)

                            End If
                            ' Every path that reaches here raises 虚拟单元格重新计算 once before the key is
                            ' reported as handled.
                            RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.虚拟单元格重新计算, 0)
                        Catch ex As Exception
                            全局调试.Log($" ProcessCmdKey 单元格1 : {currentCell.RowIndex}  错误{ex.Message}", "", 调试级别.Debug)
                            ' A failure during navigation is logged with the row index, and the
                            ' key is passed back unhandled.
                            Return False

                        End Try

                        Return True

                    End If
                    dgv = Nothing

            End Select

        Catch ex As Exception
        End Try
        Return False

    End Function
    ''' <summary>
    ''' 打开商品查询窗口
    ''' </summary>
    ''' <param name="e">当前单元格</param>
    ''' <param name="item1">查询的货号</param>
    ''' <param name="TargetColumnIndex">列索引 打开FormProduct Else FormProduct</param>
    ''' <param name="IsNewRow">是否为新行</param>
    ''' <returns></returns>
    Function 打开查找商品(e As DataGridViewCell, item1 As Object, TargetColumnIndex As Integer, Optional IsNewRow As Boolean = False, Optional keyData As Keys = Keys.None) As String
        Dim ss As String = ""
        ' If the product window is already open, the query goes to it when it is meant to stay
        ' open; otherwise the user is told to close it first. No search is started here.
        If Form_FormProduct Then
            '搜寻商品界面已经打开，
            '关闭当前界面，
            '打开商品窗口
            '传送查询的内容到商品窗口　，AfterShow生效
            If Not _销售.开单不关闭商品选择界面() Then
                MsgBox("商品窗口已经打开，请先关闭。Se ha abierto la ventana del producto, primero ciérrela.", MsgBoxStyle.OkOnly)
            Else
                FormOrders.发送商品查询信息到商品窗口(item1)
            End If
            Return ss


        End If

        ' The list is used only on a non-DDNS database, or on DDNS when
        ' ShowPListWhen2SameBarcodeInDDNS allows it. Even then it opens only for F2 or when
        ' ShowPListWhen2SameBarcode is set.
        If Not My.Settings.SQLDDNS OrElse My.Settings.ShowPListWhen2SameBarcodeInDDNS Then
            If keyData = Keys.F2 OrElse My.Settings.ShowPListWhen2SameBarcode Then
                Dim DGVX As DataGridView = _销售.单据DGV

                DebugMsg("CellValidating 打开商品查找界面.sql_txt : " & item1.ToString)

                ' super检查号码中 is set only for existing rows, and only for the duration of the
                ' search; it is cleared afterwards on both success and failure.
                _销售.super检查号码中 = Not IsNewRow
                ' The product window is told it serves orders and is given the code as its search
                ' text before it is shown.
                FormProduct_Orders_Format = "Orders"
                FormProduct_TextBoxFind_Text = item1.ToString
                _销售.CellValidating_Select_Product = True

                Try
                    ' 已经全部选择 is raised with False before the window opens and with True on every
                    ' exit path, including errors.
                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.已经全部选择, False)
                    If _销售.开单不关闭商品选择界面() Then

                        ' In non-modal mode the call returns at once with an empty result, and the
                        ' query is pushed into the open window.
                        FormProduct.Show() '非模式窗口

                        FormOrders.发送商品查询信息到商品窗口(item1)
                    Else
                        If FormProduct.ShowDialog = System.Windows.Forms.DialogResult.Yes Then


                            ' A Yes result takes the UserCode from the current row of the product
                            ' grid as the chosen code.
                            item1 = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode").Value.ToString '传入号码，并填值

                            _销售.NoNeedValidatingAgainCode = item1.ToString
                            ' Found, as 验证号码II counts a code chosen from the list; the cell's editor shows it
                            ' too, so that leaving the cell commits the pick, not the search typed.
                            _销售.FindCount = 1
                            If DGVX.EditingControl IsNot Nothing Then DGVX.EditingControl.Text = item1.ToString
                            ' The code is written both to the editing control and to the column 1
                            ' cell of the same row.
                            DGVX(1, e.RowIndex).Value = item1

                            RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.已经全部选择, True)

                            ' The cursor moves as it does in ProcessCmdKey: to the target column,
                            ' or to column 1 of the next row when the target is the current
                            ' column.
                            If TargetColumnIndex = e.ColumnIndex Then
                                DGVX.CurrentCell = _销售.单据DGV(1, If(DGVX.CurrentRow.IsNewRow, e.RowIndex, e.RowIndex + 1))
                            Else
                                DGVX.CurrentCell = _销售.单据DGV(TargetColumnIndex, e.RowIndex)
                            End If


                            ss = item1.ToString


                        Else
                            ' A cancelled dialog clears _静态.id_from_nemu and empties
                            ' NoNeedValidatingAgainBarCode.
                            _静态.id_from_nemu = Nothing
                            _销售.NoNeedValidatingAgainBarCode = "" '条码是否已经查过，不需要再查
                        End If

                        ' The modal window is disposed after either outcome; the non-modal one is
                        ' left open.
                        FormProduct.Dispose()
                    End If

                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.已经全部选择, True)
                Catch ex As Exception
                    ' Errors are logged only when DebugDispSQL is on.
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End If
                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.已经全部选择, True)
                End Try

                _销售.super检查号码中 = False
                DGVX = Nothing
            End If
            Return ss
        End If
        Return ss

    End Function
End Class
End Namespace
