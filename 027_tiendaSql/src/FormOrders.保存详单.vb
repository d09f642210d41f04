' Saves the detail lines of an order from the order grid into the OrderDetailsLite table through
' FreeSql. Each grid row that has a product gets a default stock location and becomes an
' OrderDetailsLite in _销售._orderDetails, tagged with a GUID made for this save. When CheckBoxFac
' is checked, some lines for discontinued products are renamed before anything is written. In edit
' mode the lines go to _销售._repos.EndEdit; otherwise they are bulk-inserted, and the GUID tag
' decides whether the order's old lines are deleted or the new ones are removed again. 复制服务器 runs
' last unless no line was collected.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.winformCtrl
Imports FreeSql.DataAnnotations
Imports FreeSql
Imports System.Text
Imports ModuleMain
Imports ModuleMain.Tools
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Enums
Imports DORVOLIO.vb
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits Form


#Region "0xy 保存订单详单"

    ''' <summary>
    ''' SQL_OrderID is written into every line and limits every delete and update below to that one
    ''' order. Grid cells for stock ID and stock name are written back when they were empty.
    ''' </summary>
    Private Sub ORM_保存详单(ByVal SQL_OrderID As Integer)
        Dim strBarCodes As New StringBuilder
        ' One GUID per call marks the rows inserted by this save, so they can be told apart from
        ' the order's earlier rows in the same table.
        Dim ActionId As String = Guid.NewGuid.ToString
        ' Set when any grid row fails to build; it forces the rollback branch even if the insert
        ' succeeds.
        Dim 跳过行 As Boolean = False
        ' Edit mode empties the existing list instance in place, so any other holder of that same
        ' list sees the new lines; other modes start a new list.
        If _销售.方式 = 保存方式.修改 Then
            _销售._orderDetails.Clear()
        Else
            _销售._orderDetails = New List(Of OrderDetailsLite)
        End If
        Try
            For Each gvr As DataGridViewRow In Order_DetailsDataGridView.Rows
                With gvr.Cells
                    ' Rows whose product cell is null are left out without setting 跳过行.
                    If !ProductID_Orders.IsNull() Then Continue For
                    Dim tOrderDetailsfJson As New OrderDetailsfJson
                    Try
                        Dim INT As Integer = 0
                        Dim STR As String = ""
                        Try
                            ' The default stock is the combo box selection when
                            ' OrderCheckStockInDefaultAlmacen is on, otherwise DefaultAlmacen. A
                            ' numeric StockID already in the cell wins. If neither value is
                            ' numeric, INT stays 0.
                            Dim DftSt = If(My.Settings.OrderCheckStockInDefaultAlmacen,
                                ComboBoxAlmacen.SelectedValue, My.Settings.DefaultAlmacen)
                            If IsNumeric(!StockID.Value, False) Then
                                INT = !StockID.Value
                            ElseIf IsNumeric(DftSt, False) Then
                                INT = DftSt
                                !StockID.Value = INT
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            ' The name follows the same rule: a non-empty StockName cell wins;
                            ' otherwise the default is written into it. The default is "" when the
                            ' setting is off.
                            STR = If(My.Settings.OrderCheckStockInDefaultAlmacen, ComboBoxAlmacen.Text, "")
                            If !StockName.IsNotNullNotEmpty Then
                                STR = !StockName.Value.ToString
                            Else
                                !StockName.Value = STR
                            End If
                        Catch ex As Exception
                        End Try
                        tOrderDetailsfJson = CellToOrderDetailsfJson(gvr)
                        tOrderDetailsfJson.StockID = INT
                        tOrderDetailsfJson.StockName = STR

                    Catch ex As Exception
                    End Try
                    ' A row that fails to convert is logged and skipped, and the save then keeps
                    ' the order's old lines (see below).
                    Try
                        ' Missing numeric cells fall back to 0, except Quantity, QuantityPerUnit
                        ' and QuantityPerUnit2nd, which fall back to 1. UserCode, BarCode and
                        ' ProductName call ToString on the raw value, so a cell holding Nothing
                        ' throws and lands in the catch below.
                        Dim orderDetails As New OrderDetailsLite With {
                                .OrderID = SQL_OrderID,
                                .ProductID = 处理字段(Of Integer)(gvr.Cells("ProductID_Orders"), 0),
                                .UserCode = gvr.Cells("UserCode_Orders").Value.ToString,
                                .BarCode = gvr.Cells("BarCode_Orders").Value.ToString,
                                .ProductName = gvr.Cells("ProductName_Orders").Value.ToString,
                                .UnitPricePuchase = 处理字段(Of Decimal)(gvr.Cells("PricePurchase_Orders"), 0),
                                .UnitPrice = 处理字段(Of Decimal)(gvr.Cells("UnitPrice_Orders"), 0),
                                .Quantity = 处理字段(Of Decimal)(gvr.Cells("Quantity_Orders"), 1),
                                .Discount = 处理字段(Of Double)(gvr.Cells("Discount_Orders"), 0),
                                .Tax = 处理字段(Of Single)(gvr.Cells("Tax"), 0),
                                .TaxC = 处理字段(Of Decimal)(gvr.Cells("TaxC"), 0),
                                .PriceBasePrint = 处理字段(Of Decimal)(gvr.Cells("PriceBasePrint"), 0),
                                .PriceBase = 处理字段(Of Decimal)(gvr.Cells("PriceBase"), 0),
                                .PriceIncTax = 处理字段(Of Decimal)(gvr.Cells("PriceIncTax"), 0),
                                .QuantityPerUnit2nd = 处理字段(Of Integer)(gvr.Cells("QuantityPerUnit2nd"), 1),
                                .QuantityPerUnit = 处理字段(Of Integer)(gvr.Cells("QuantityPerUnit_Orders"), 1),
                                .Bultos = 处理字段(Of Integer)(gvr.Cells("bultos_orders"), 0),
                                .Bultos2nd = 处理字段(Of Integer)(gvr.Cells("Bultos2nd"), 0),
                                .EDiscount = 处理字段(Of Double)(gvr.Cells("EDiscount"), 0),
                                .EC = 处理字段(Of Decimal)(gvr.Cells("EC"), 0),
                                .fjson = If(tOrderDetailsfJson, New OrderDetailsfJson),
                                .Action = ActionId,
                                .weight = 处理字段(Of Double)(gvr.Cells("Weight"), 0),
                                .Remark = 处理字段(Of String)(gvr.Cells("Remark"), ""),
                                .DiscountO = 处理字段(Of Double)(gvr.Cells("DiscountO"), 0),
                                .DiscountI = 处理字段(Of Double)(gvr.Cells("DiscountI"), 0),
                                .DiscountII = 处理字段(Of Double)(gvr.Cells("DiscountII"), 0)
                             }
                        _销售._orderDetails.Add(orderDetails)
                        strBarCodes.Append(orderDetails.BarCode & vbTab &
                                           orderDetails.Quantity & vbTab &
                                           orderDetails.ProductName.Replace("'", "") & vbTab &
                                           orderDetails.UserCode & vbTab &
                                           orderDetails.UnitPrice & vbTab &
                                           orderDetails.Discount & vbCrLf)
                    Catch ex As Exception
                        ' Logging here does not stop the loop; later rows are still read.
                        _销售._logger.LogError("Loop_ORM_保存详单{0}", ex.Message)
                        跳过行 = True
                    End Try
                End With
            Next

            ' With no lines nothing is written, EndEdit is not called and 复制服务器 is skipped.
            If Not _销售._orderDetails.Any Then
                Exit Sub
            End If

            '这部分有问题
            Try
                ' Only the first line of each discontinued product is checked. Example: GetFAuto
                ' returns 3 and that line's Quantity is 5, so its name becomes NOFACTURANAME. With
                ' Quantity 3 the name stays. A line whose name was already edited away from the
                ' catalog name is never renamed.
                If CheckBoxFac.Checked Then
                    Dim aa = _销售._orderDetails.Select(Function(a) a.ProductID).ToList()
                    Dim stockProduct = _销售._state.fsql.Select(Of Dto.ProductsLite)() _
                        .Where(Function(a) aa.Contains(a.ProductID) AndAlso a.Discontinued.Value = True) _
                        .ToList(Function(b) New With {b.ProductID, b.ProductName})
                    For Each it In stockProduct
                        Dim pguet = _销售._orderDetails.Where(Function(a) a.ProductID = it.ProductID).Take(1)

                        Dim fa = OrdersOld.GetFAuto(it.ProductID)
                        If fa < pguet(0).Quantity Then
                            If pguet(0).ProductName = it.ProductName Then
                                pguet(0).ProductName = My.Settings.NOFACTURANAME
                            End If
                        End If
                    Next
                End If
            Catch ex As Exception
                _销售._logger.LogError("ORM_保存详单_控制_{0}", ex.Message)
            End Try

            Task.Run(
                Sub()
                    If My.Settings.UpdateFieldProductsQuantity Then

                    End If
                End Sub)

        Catch ex As Exception
            ' Errors caught here are logged only; the lines collected so far are still saved
            ' below.
            _销售._logger.LogError("ORM_保存详单{0}", ex.Message)
        End Try

        Select Case _销售.方式
            Case 保存方式.修改
                ' The count returned by EndEdit is only written to the trace log; it does not
                ' decide any rollback.
                Dim ict = _销售._repos.EndEdit(Nothing)
                _销售._logger.LogTrace("保存" & ict)
            Case Else
                ' ict is the number of inserted rows and is compared with the list size below.
                Dim ict = _销售._state.fsql.Insert(Of OrderDetailsLite)() _
                        .AppendData(_销售._orderDetails) _
                        .ExecuteAffrows
                ' Only when every row was built and inserted: first delete the order's rows with
                ' any other tag (a null tag counts as ""), then clear the tag on the new rows.
                ' Clearing first would make the new rows differ from ActionId and delete them too.
                If ict >= _销售._orderDetails.Count AndAlso Not 跳过行 Then
                    Try
                        ' If this delete throws, the rows of this save are dropped instead, so the
                        ' old lines stay as they were, and the user is warned.
                        _销售._state.fsql.Delete(Of OrderDetailsLite) _
                            .Where(Function(a) a.OrderID.Value = SQL_OrderID AndAlso
                                               If(a.Action, "") <> ActionId).ExecuteAffrows()
                    Catch ex As Exception
                        _销售._state.fsql.Delete(Of OrderDetailsLite) _
                            .Where(Function(a) a.OrderID.Value = SQL_OrderID AndAlso a.Action = ActionId).ExecuteAffrows()
                        MsgBox("错误")
                    End Try

                    _销售._state.fsql.Update(Of OrderDetailsLite)() _
                            .Set(Function(a) a.Action = "") _
                            .Where(Function(a) a.OrderID.Value = SQL_OrderID AndAlso a.Action = ActionId) _
                            .ExecuteAffrows()
                Else
                    ' Partial insert or a skipped row: drop only the rows from this save, clear the
                    ' tag on all remaining rows of the order so the old lines stay as they were,
                    ' then warn the user.
                    _销售._state.fsql.Delete(Of OrderDetailsLite) _
                        .Where(Function(a) a.OrderID.Value = SQL_OrderID AndAlso
                               a.Action = ActionId).ExecuteAffrows()
                    ' The tag is cleared here for every row of the order, not only rows carrying
                    ' ActionId.
                    _销售._state.fsql.Update(Of OrderDetailsLite)() _
                        .Set(Function(a) a.Action = "") _
                        .Where(Function(a) a.OrderID.Value = SQL_OrderID) _
                        .ExecuteAffrows
                    MsgBox("错误")
                End If
        End Select

        复制服务器()
    End Sub
#End Region

End Class
End Namespace
