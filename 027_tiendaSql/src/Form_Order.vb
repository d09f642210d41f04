' Handles editing in the sales order detail grid. When a cell edit ends, the code keeps the
' first-unit and second-unit package counts in step with the total quantity, may switch the row to
' the second price, reformats the price and combines three stacked discounts. It then raises a
' totals-recalculation event and refreshes the customer display. Key handlers filter what can be
' typed into the price and quantity columns and react to Enter, Delete and Multiply. Formatting
' colours negative quantities and non-zero discounts, and a settings-driven routine decides which
' columns are read-only or visible. All of this works through the shared _销售 object: its grid
' 单据DGV, its column collection 单据 and its first product row in 商品DGV.
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Extensions
Imports DORVOLIO.vb
Imports Microsoft.Reporting.WinForms

Namespace tienda_Sql
Partial Public Class 单据输入处理

    ''' <summary>
    ''' The error text and the customer display use e.RowIndex, while the row edited below is taken
    ''' from the grid's CurrentRow. Early returns in the code-column case skip the totals event and
    ''' the display update at the end.
    ''' </summary>
    Friend Sub DGV_单元格的编辑模式停止_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)


        ''移除 该行的错误提示
        _销售.单据DGV.Rows(e.RowIndex).ErrorText = String.Empty

        _销售.EditIng = False ''标志编辑状态结束 
        Dim 我ROWindex As Integer = _销售.单据DGV.CurrentRow.Index
        Dim row As System.Windows.Forms.DataGridViewRow = _销售.单据DGV.Rows(我ROWindex)
        Dim NameCell1Value = _销售.单据DGV(1, 我ROWindex).Value
        If NameCell1Value Is Nothing Then NameCell1Value = ""
        ' A null column-1 cell counts as empty. While it is empty, focus goes back to column 1 of
        ' the current row whichever column was just edited, so the code must be entered before
        ' anything else.
        If NameCell1Value = "" AndAlso _销售.单据DGV.CurrentCell.ColumnIndex <> 1 Then
            DebugMsg("(5) CellEndEdit 单元格1为空")

            输入停留焦点跳转1()
        ElseIf NameCell1Value = "" Then
            DebugMsg("(5) CellEndEdit 单元格1为空")
            输入停留焦点跳转1()
        Else
            DebugMsg("(5) CellEndEdit 单元格1为: " & NameCell1Value.ToString())
        End If


        Try
            ' Restyles the cell that was just edited. A failure here is only logged, and only when
            ' DebugDispSQL is on.
            _销售.单据DGV.CurrentCell.Style.BackColor = _销售.EditIngColor
            _销售.单据DGV.CurrentCell.Style.Font = _销售.EditIngFont
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

        _销售.ToolStripButtonToPay.Enabled = True


        ' Set to True when the row has no code or the lookup count is below one.
        Dim 条码不存在实时输入框 As Boolean = False
        Try
            Select Case _销售.单据(_销售.单据DGV.CurrentCell.ColumnIndex).Name
                Case "UserCode_Orders"
                    ' While a code check is still running, the handler exits at once.
                    If _销售.super检查号码中 Then Return


                    Try
                        Dim userCode As Object = row.Cells("UserCode_Orders").Value
                        ' A FindCount of one or more counts as a found product. With
                        ' orderByDenssen1 on, the handler simulates a Down key and returns before
                        ' totals are recalculated.
                        If Not userCode Is Nothing AndAlso Convert.ToDecimal(_销售.FindCount) >= 1 Then
                            DebugMsg("(6) CellEndEdit OK 商品存在 :  " & userCode.ToString())
                            If _销售.orderByDenssen1 Then
                                SendKeys.SendWait("{Down}")
                                Return
                            End If

                        Else
                            条码不存在实时输入框 = True
                        End If

                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End Try


                Case "Bultos2nd"
                    If _销售.单据("Bultos2nd").Visible Then
                        Try

                            ' The stock check only warns. It compares the first product row's
                            ' Units2InStockP with the value just typed and does not stop the edit.
                            If My.Settings.OrderCheckStock AndAlso
                                                _销售.商品DGV.Rows(0).Cells("Units2InStockP").Value < _销售.单据DGV.CurrentCell.Value Then
                                MsgBox("库存小于当前开单数量" & vbCrLf & vbCrLf & " 当前库存: " & _销售.商品DGV.Rows(0).Cells("Units2InStockP").Value, MsgBoxStyle.Information, "销售")
                            End If

                            Async单行只读()
                        Catch ex As Exception
                            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                        End Try

                        ' The second-unit count is converted with Convert.ToInt32, so a fraction
                        ' is rounded to a whole number. Example: 3 packs of 12 give a Quantity of
                        ' 36. With a first unit of 6, bultos_orders becomes 36 / 6 = 6. A
                        ' first-unit size of 0 throws, the outer catch takes it, and the totals
                        ' event still runs.
                        Dim 第二规格 As Integer = Convert.ToInt32(row.Cells("Bultos2nd").Value)
                        Dim 第二规格1包 As Decimal = Convert.ToDecimal(row.Cells("QuantityPerUnit2nd").Value)
                        ' Quantity is written only when it differs, so an unchanged value does not
                        ' raise another cell change.
                        If row.Cells("Quantity_Orders").Value <> 第二规格 * 第二规格1包 Then
                            row.Cells("Quantity_Orders").Value = 第二规格 * 第二规格1包
                        End If
                        Dim 一级规格1包 As Decimal = Convert.ToDecimal(row.Cells("QuantityPerUnit_Orders").Value)
                        row.Cells("bultos_orders").Value = 第二规格 * 第二规格1包 / 一级规格1包

                    End If


                Case "bultos_orders"
                    If _销售.单据("bultos_orders").Visible Then
                        ' This mirrors the Bultos2nd case. Example: 2 packs of 6 give a Quantity
                        ' of 12, and with a second unit of 12, Bultos2nd becomes 1.
                        Dim 一级规格 As Integer = Convert.ToInt32(row.Cells("bultos_orders").Value)
                        Dim 一级规格1包 As Decimal = Convert.ToDecimal(row.Cells("QuantityPerUnit_Orders").Value)
                        If row.Cells("Quantity_Orders").Value <> 一级规格 * 一级规格1包 Then
                            row.Cells("Quantity_Orders").Value = 一级规格 * 一级规格1包
                        End If
                        Dim 第二规格1包 As Decimal = Convert.ToDecimal(row.Cells("QuantityPerUnit2nd").Value)
                        row.Cells("Bultos2nd").Value = 一级规格 * 一级规格1包 / 第二规格1包
                        ' Second-price rule. Example: the product has QuantityPerUnit2 = 10 and
                        ' UnitPrice2 = 1.50, and the quantity is 12. The user sees a message and
                        ' the row price becomes 1.50. The rule does nothing when the pack size is
                        ' 1 or less or the second price is 0.
                        If My.Settings.OrderPIC2010_Bulto2 Then
                            Dim QTY As Integer = Convert.ToInt32(row.Cells("Quantity_Orders").Value)
                            Dim pac1 As Integer = Convert.ToInt32(_销售.商品DGV.Rows(0).Cells("QuantityPerUnit2").Value)
                            Dim v2price As Decimal = Convert.ToDecimal(_销售.商品DGV.Rows(0).Cells("UnitPrice2").Value)
                            If QTY >= pac1 AndAlso pac1 > 1 AndAlso v2price <> 0 Then
                                ' The message text depends on the Language setting. Any value
                                ' other than es-ES gets the Chinese text.
                                If My.Settings.Language = "es-ES" Then
                                    _销售.msg1 = "Utilizar precio2"
                                    _销售.msg2 = "Borra"
                                Else
                                    _销售.msg1 = "使用价格2"
                                    _销售.msg2 = "去除"
                                End If
                                If row.Cells("UnitPrice_Orders").Value <> v2price Then
                                    MsgBox(_销售.msg1)

                                    row.Cells("UnitPrice_Orders").Value = v2price
                                End If

                            End If


                        End If
                    End If

                ' Checking the quantity is left to 编辑完成校验数量 for the current row.
                Case "Quantity_Orders"
                    编辑完成校验数量(我ROWindex)


                Case "UnitPrice_Orders"

                    Try

                        ' A non-numeric entry stays as typed. A numeric entry is rewritten through
                        ' FormatNumber_SaleDiamelBits2.
                        If IsNumeric(row.Cells("UnitPrice_Orders").Value) Then
                            row.Cells("UnitPrice_Orders").Value = FormatNumber_SaleDiamelBits2(row.Cells("UnitPrice_Orders").Value.ToString())
                        End If


                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)

                    End Try

                    ' Row locking runs only when the edited row is the last data row above the
                    ' grid's new-entry row.
                    If _销售.单据DGV.CurrentRow.Index = _销售.单据DGV.RowCount - 2 Then
                        Async单行只读()
                    End If
                ' Editing any of the three discount parts recalculates DiscountFinal. When stacked
                ' discounts are enabled, the combined value is also copied into the single
                ' discount column.
                Case "DiscountO", "DiscountI", "DiscountII"
                    设置CELL(row.Cells("DiscountFinal"), 折扣计算(row.Cells("DiscountO").ToDecimal(), row.Cells("DiscountI").ToDecimal(), row.Cells("DiscountII").ToDecimal()), False, False)
                    If _销售._公共.appSetting.EnableDtoI OrElse _销售._公共.appSetting.EnableDtoII Then
                        设置CELL(row.Cells("Discount_Orders"), row.Cells("DiscountFinal").ToDecimal(), False, False)
                    End If

                ' With stacked discounts on, a value typed here becomes the base part DiscountO,
                ' and the cell is then overwritten with the combined result. Example: typing 10
                ' with DiscountI = 5 leaves 14.5 in this cell.
                Case "Discount_Orders"
                    If _销售._公共.appSetting.EnableDtoI OrElse _销售._公共.appSetting.EnableDtoII Then
                        设置CELL(row.Cells("DiscountO"), row.Cells("Discount_Orders").ToDecimal(), False, False)

                        设置CELL(row.Cells("DiscountFinal"), 折扣计算(row.Cells("DiscountO").ToDecimal(), row.Cells("DiscountI").ToDecimal(), row.Cells("DiscountII").ToDecimal()), False, False)
                        设置CELL(row.Cells("Discount_Orders"), row.Cells("DiscountFinal").ToDecimal(), False, False)
                    End If
            End Select

        Catch ex As Exception

            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

        ' Runs after every column case unless an early return was taken. Totals are recalculated
        ' and the customer display shows the row the edit event reported.
        RaiseEvent Event执行(销售Handler.重新计算汇总物品数量, 0)
        ''客显
        当前行客显处理(e.RowIndex)

        row = Nothing


    End Sub

    ''' <summary>
    ''' Combines successive percentage discounts as 1 − (1 − a)(1 − b)(1 − c), expressed in percent.
    ''' Example: 10, 5 and 0 give 1 − 0.9 × 0.95 = 0.145, which is 14.5. That is multiplied by 100
    ''' to 1450, converted with ToInt and divided back by 100, giving 14.5. The result keeps two
    ''' decimals, rounded however ToInt rounds.
    ''' </summary>
    Friend Function 折扣计算(折扣0 As Decimal, 折扣I As Decimal, 折扣II As Decimal) As Decimal
        Return CDec(ObjectExtensions.ToInt((((1 - ((100 - 折扣0) / 100 * ((100 - 折扣I) / 100) * ((100 - 折扣II) / 100))) * 100) * 100))) / 100
    End Function


    ''' <summary>
    ''' 用当前行数据更新客显
    ''' </summary>
    ''' <param name="rowIndex"></param>
    Friend Sub 当前行客显处理(rowIndex As Integer)

        Try
            Dim row As System.Windows.Forms.DataGridViewRow = _销售.单据DGV.Rows(rowIndex)
            ' Nothing is sent when the product name is empty. A null price or quantity throws
            ' inside the Try and is only logged.
            If row.Cells("ProductName_Orders").IsNotNullNotEmpty Then
                客户显示屏(客显信息.描述价格数量, row.Cells("ProductName_Orders").Value.ToString(), FormatNumber_SaleDiamelBits(row.Cells("UnitPrice_Orders").Value.ToString()), row.Cells("Quantity_Orders").Value.ToString())
            End If

            row = Nothing
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub

    ''' <summary>  DGV_删除一行 </summary>
    Friend Sub DGV删除一行(sender As Object, e As EventArgs)


        Try
            Dim IDS = _销售.单据DGV.Rows(_销售.单据DGV.CurrentRow.Index).Cells("ID").Value.ToString()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary> DGV_KeyUp </summary>
    Friend Sub DGV_KeyUp(sender As Object, e As KeyEventArgs)
        Try
            ' Enter is only marked handled on key-up; moving between cells happens elsewhere.
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                Return
            ElseIf e.KeyCode = Keys.Delete AndAlso _销售.StatusComboBox.SelectedIndex = 0 AndAlso _销售.单据DGV.RowCount > 1 Then
                e.Handled = True
                If My.Settings.PrintedNoChgOrdersDetails Then Return
                RaiseEvent Event执行(销售Handler.行中_硬件_添加一个新的空行, 0)
                详单删除一行后定位当前行()
                RaiseEvent Event执行(销售Handler.重新计算汇总物品数量, 0)
            ElseIf e.KeyCode = Keys.Multiply AndAlso _销售.StatusComboBox.SelectedIndex = 0 Then
                RaiseEvent Event执行(销售Handler.多次输入赋值, 0)
            End If
        Catch ex As Exception

            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            If My.Settings.DebugDispSQL Then MsgBox("KeyUp" & ex.Message)
        End Try

    End Sub

    ''' <summary>详单_删除一行后定位当前行 </summary>
    Private Sub 详单删除一行后定位当前行()
        Try
            ' In normal mode, focus goes to column 1 of the last row, or of row 0 when only one
            ' row is left. In super mode it moves only when there is no current row or the current
            ' row is the last data row. Errors in super mode are ignored.
            If My.Settings.orderSuper = False Then
                If (_销售.单据DGV.RowCount = 1) Then
                    _销售.单据DGV.CurrentCell = _销售.单据DGV(1, 0)
                Else
                    _销售.单据DGV.CurrentCell = _销售.单据DGV(1, _销售.单据DGV.RowCount - 1)
                End If
            Else

                Try
                    If _销售.单据DGV.CurrentRow Is Nothing OrElse _销售.单据DGV.CurrentRow.Index = _销售.单据DGV.RowCount - 2 Then
                        _销售.单据DGV.CurrentCell = _销售.单据DGV(1, _销售.单据DGV.RowCount - 1)
                    End If
                Catch ex As Exception

                End Try

            End If


        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub


    ''' <summary>
    ''' Grid data errors are only written to the debug output. If that fails, the failure is written
    ''' to the log even when DebugDispSQL is off.
    ''' </summary>
    Friend Sub DGV_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        Try
            DebugMsg("Order_DetailsDataGridView_DataError " & e.Exception.Message)
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            Config_log("Order_DetailsDataGridView  DataError " & ex.Message, True, 0)
        End Try
    End Sub

    Friend Sub DGV_设置单元格内容的显示格式_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        ' A row index of −1 means the header row, which is left alone.
        If e Is Nothing OrElse e.RowIndex = -1 Then Return
        Dim row = _销售.单据DGV.Rows(e.RowIndex).Cells
        Try


            ' The formatting event is raised first, and anything it throws is ignored so the
            ' colouring below still runs.
            RaiseEvent Event执行(销售Handler.DGV_设置单元格内容的显示格式_CellFormatting, 0)

        Catch ex As Exception

        End Try

        Try
            单元格显示格式(e, row, "Quantity_Orders")
            单元格显示格式(e, row, "Discount_Orders")

            ' The discount parts are tinted only when stacked discounts are enabled and the
            ' base-discount column is visible.
            If (_销售._公共.appSetting.EnableDtoI OrElse _销售._公共.appSetting.EnableDtoII) AndAlso _销售.单据("DiscountO").Visible Then
                单元格显示格式(e, row, "DiscountO", Color.LightCyan)
                单元格显示格式(e, row, "DiscountI", Color.LightBlue)
                单元格显示格式(e, row, "DiscountII", Color.LightGreen)
                单元格显示格式(e, row, "DiscountFinal")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Acts only on the column named by rowname. A negative quantity turns pink, with a red
    ''' selection. Any other listed column with a positive value gets the given colour, or LightPink
    ''' by default, unless CheckBoxFixYDiscount is on.
    ''' </summary>
    Private Sub 单元格显示格式(e As DataGridViewCellFormattingEventArgs, 单据行 As DataGridViewCellCollection, ByVal rowname As String,
                        Optional BackColor As Color? = Nothing)
        If e.ColumnIndex = _销售.单据(rowname).Index Then
            If e.ColumnIndex = _销售.单据("Quantity_Orders").Index Then
                If 单据行(rowname).ToDecimal < 0 Then
                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Red
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            ElseIf 单据行(rowname).ToDecimal > 0 Then
                If Not My.Settings.CheckBoxFixYDiscount Then '不修改Discount选项
                    e.CellStyle.BackColor = If(BackColor, Color.LightPink)
                    e.CellStyle.SelectionBackColor = Color.YellowGreen
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            End If
        End If
    End Sub

    Friend Sub DGV_KeyPress(sender As Object, e As KeyPressEventArgs)

        Try


            If _销售.单据DGV.CurrentCell Is Nothing OrElse _销售.单据(_销售.单据DGV.CurrentCell.ColumnIndex).Name Is Nothing Then Return
            Select Case _销售.单据(_销售.单据DGV.CurrentCell.ColumnIndex).Name
                Case "UnitPrice_Orders"
                    ' Digits, punctuation (which covers the decimal separator and '-') and
                    ' backspace pass through. Every other key is suppressed.
                    If Char.IsDigit(e.KeyChar) OrElse Char.IsPunctuation(e.KeyChar) OrElse e.KeyChar = vbBack Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                Case "Quantity_Orders"
                    ' With TicketCantDemil on, quantities may also take punctuation, allowing
                    ' decimals and negatives. Otherwise only digits and backspace are accepted.
                    If My.Settings.TicketCantDemil Then
                        If Char.IsDigit(e.KeyChar) OrElse Char.IsPunctuation(e.KeyChar) OrElse e.KeyChar = vbBack Then
                            e.Handled = False
                        Else
                            e.Handled = True
                        End If
                    Else
                        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = vbBack Then
                            e.Handled = False
                        Else
                            e.Handled = True
                        End If
                    End If

                Case Else

            End Select
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then MsgBox("KeyPress" & ex.Message)
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub

    ''' <summary>输入停留焦点跳转1 </summary>
    Friend Sub 输入停留焦点跳转1()
        With _销售.单据DGV
            Dim 当前空行的单元格 = .CurrentCell ''列    
            ' Keeps the row and moves the current cell to column 1, the code column.
            .CurrentCell = .Item(1, 当前空行的单元格.RowIndex)
        End With

    End Sub

    Friend Sub 单独控制只读()

        ' The manager exemptions below apply when the user has the purchase-price permission or
        ' temporarily raised rights.
        Dim AUTH As Boolean = AuthoritysOld.Purchase_PricePurchase OrElse TemporaryElevatedPermissions

        _销售.单据("UserCode_Orders").ReadOnly = My.Settings.OrdersRefBarcodeReadOnly
        ' The price is read-only when either price-lock setting is on, unless the
        ' manager-exception setting is on and AUTH is true. The same pattern governs quantity and
        ' discount.
        _销售.单据("UnitPrice_Orders").ReadOnly = (My.Settings.OrdersPriceReadonly OrElse My.Settings.OnlyReadUnitPrice) _
            AndAlso (Not My.Settings.OnlyReadUnitPriceExceptManager OrElse Not AUTH)

        _销售.单据("Quantity_Orders").ReadOnly = My.Settings.OnlyReadQuantity AndAlso (Not My.Settings.OnlyReadQuantityExceptManager OrElse Not AUTH)

        ' The single discount is locked when one-discount-per-ticket is off or OnlyReadDiscount is
        ' on, with the same manager exemption.
        _销售.单据("Discount_Orders").ReadOnly = (Not My.Settings.DtoOneTicket OrElse My.Settings.OnlyReadDiscount) _
            AndAlso (Not My.Settings.OnlyReadDiscountExceptManager OrElse Not AUTH)

        _销售.单据("PricePurchase_Orders").ReadOnly = My.Settings.OrdersPriceReadonly


        _销售.单据("DiscountedPrice").Visible = My.Settings.OrderShowDtoPrice  '折后价格

        ' The editable price column is swapped for its read-only copy. Nothing here swaps it back
        ' when the setting is off.
        If My.Settings.OrdersPriceReadonly Then
            _销售.单据("UnitPrice_Orders").Visible = False
            _销售.单据("UnitPrice_Orders_ReadOnly").Visible = True
        End If


        _销售.商品("ColumnCurAlmacen").Visible = My.Settings.OrderCheckStockInDefaultAlmacen
        _销售.商品("ColumnPurchaseTotal").Visible = My.Settings.ShowPucharseTotalInOrders
        ' Runs after the discount rule above and overrides it when a POSNET port is set. The
        ' discount is locked, DtoOneTicket is cleared in the settings object, and then the POS
        ' event is raised.
        If My.Settings.POSNET_PORT <> "None" Then
            _销售.单据("Discount_Orders").ReadOnly = True
            My.Settings.DtoOneTicket = False
            RaiseEvent Event执行(销售Handler.POS扩展功能管理, 0)
        End If
        ' Read-only text columns are drawn in green Arial Black 16 so they stand out.
        If _销售._公共.appSetting.CellReadonlyToGreen Then
            For Each v In _销售.单据
                If TypeOf v Is DataGridViewTextBoxColumn Then
                    Dim v_ As DataGridViewTextBoxColumn = v
                    If v_.ReadOnly Then
                        v_.DefaultCellStyle.ForeColor = Color.Green
                        v_.DefaultCellStyle.Font = New Font("Arial Black", 16)
                    End If
                End If
            Next
        End If
        Try
            ' RowCount is never negative, so this always runs. With zero rows, index −1 throws and
            ' the empty catch ignores it. The last row's code cell stays editable so a new line
            ' can still take a barcode.
            If Not _销售.单据DGV.RowCount < 0 Then
                _销售.单据DGV.Rows(_销售.单据DGV.RowCount - 1).Cells("UserCode_Orders").ReadOnly = False '防止销售只读的时候新增行不录入条码
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs single-row locking on the grid's UI thread. It exits when ordering is not active or the
    ''' grid is missing or disposed. From another thread it invokes 单行只读处理 with the grid. On the UI
    ''' thread it first raises an event with the last data row's index, then calls 单行只读处理 with 0.
    ''' </summary>
    Friend Sub Start_委托_readonlyline()

        Try
            If Me Is Nothing Then Return
            If Not Form_Ordering Then Return
            If _销售.单据DGV Is Nothing OrElse
               _销售.单据DGV.IsDisposed Then Return
            If _销售.单据DGV.InvokeRequired Then

                Dim D As New 委托_单行只读(AddressOf 单行只读处理)
                _销售.单据DGV.Invoke(D, _销售.单据DGV) ''触发
            Else
                RaiseEvent Event执行(销售Handler.设置只读_更新后的最后一行, _销售.单据DGV.RowCount - 2)
                单行只读处理(_销售.单据DGV, 0)
            End If
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub

End Class
End Namespace
