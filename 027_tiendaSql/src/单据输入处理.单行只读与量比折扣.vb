' Part of the sales-document input handler. It locks entered detail rows of an order grid, and
' applies per-product quantity and price rules written in the product remark. 单行只读处理 marks rows up
' to an index as read-only with alternating colors, and reopens price, quantity or discount cells
' for users with price rights. 量比折扣 scans the first listed product's remark for a rule matching
' the given text. It fills quantity and price from that rule, lets the discount calculation adjust
' the price, and tags the first grid row's product name.
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.vb.AuthoritysOld
Imports DORVOLIO.win.Util
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Public Class 单据输入处理
    Implements I销售流程

#Region "按行序号只读"
    ''' <summary>
    ''' Runs Start_委托_readonlyline on a background thread, so the caller is not blocked and the
    ''' process can exit without waiting for it.
    ''' </summary>
    Friend Sub Async单行只读()
        Dim thread As New Threading.Thread(New Threading.ThreadStart(AddressOf Start_委托_readonlyline)) With {
            .IsBackground = True
        }
        thread.Start()
    End Sub
    ' Private Delegate开头直接撤销不了
    Friend Delegate Sub 委托_单行只读(Order_DetailsDataGridView As DataGridView)
    '异步显示
    Friend Sub 单行只读处理(Order_DetailsDataGridView As DataGridView, Optional 指定行 As Integer = 0)
        Try
            ' Price rights come from the purchase-price permission or a temporary elevation.
            Dim 权限价格 = Purchase_PricePurchase OrElse TemporaryElevatedPermissions
            If My.Settings.PrintedNoChgOrdersDetails AndAlso Order_DetailsDataGridView.RowCount > 1 Then
                ' With 0 the last locked row is RowCount - 2, so 5 rows lock rows 0 to 3 and leave
                ' the final row editable. Passing 0 explicitly cannot select row 0 alone.
                If 指定行 = 0 Then 指定行 = Order_DetailsDataGridView.RowCount - 2
                For i = 0 To 指定行
                    With Order_DetailsDataGridView.Rows(i)
                        .ReadOnly = True ' 本行只读
                        If IsOdd(i) Then '奇数行
                            .DefaultCellStyle.BackColor = Color.WhiteSmoke
                        Else
                            .DefaultCellStyle.BackColor = Color.GhostWhite  '偶数行用白色
                        End If
                        Try
                            ' A cell stays locked with its row unless its OnlyRead…ExceptManager
                            ' setting is on and the user has price rights. A failure here affects
                            ' only this row, so the remaining rows are still processed.
                            If My.Settings.OnlyReadUnitPriceExceptManager AndAlso 权限价格 Then .Cells("UnitPrice_Orders").ReadOnly = False '超级管理员特权
                            If My.Settings.OnlyReadQuantityExceptManager AndAlso 权限价格 Then .Cells("Quantity_Orders").ReadOnly = False
                            If My.Settings.OnlyReadDiscountExceptManager AndAlso 权限价格 Then .Cells("Discount_Orders").ReadOnly = False '超级管理员特权
                        Catch ex As Exception
                            If My.Settings.DebugDispSQL Then
                                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                            End If
                        End Try
                    End With
                Next
            End If
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then
                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            End If

            全局调试.Log("单行只读控制出错 " & ex.Message, "", 0)
        End Try
    End Sub
#End Region

#Region "自动添加"
#Region "量比折扣"
    ''' <summary>
    ''' A rule line has the form -key:quantity:price. For example, "-10:12:5.5" with sql_txt "10"
    ''' and cantidad 0 sets price 5.5 and cantidad 12, clears AutoName and appends " [10]" to the
    ''' product name.
    ''' </summary>
    Private Sub 量比折扣(sql_txt As String, ByRef cantidad As Decimal, ByRef price As Decimal, ByRef AutoName As Boolean)
        ' Appending "" turns a Nothing remark into an empty string, so Split still works.
        Dim 商品备注 As String = _销售._listProduct.FirstOrDefault.Remark & ""
        ' Every line of the remark, including a remark of a single line, is checked for a rule.
        Dim 折扣备注() As String = 商品备注.Split(vbLf)
        If 折扣备注.Length > 0 Then
            Dim 行 As DataGridViewCellCollection = _销售.商品DGV.Rows(0).Cells

            ' Errors during the scan end it without a message, and values already written to the
            ' ByRef arguments remain.
            Try
                For i = 0 To 折扣备注.Length - 1
                    If 折扣备注(i).StartsWith("-") Then
                        Dim dis_split() As String
                        Dim delimStr As String = ":"
                        Dim splitExample As String = 折扣备注(i)
                        dis_split = splitExample.Split(delimStr)
                        ' A rule applies only when no quantity was given yet, and only the leading
                        ' dash is removed before comparing.
                        If dis_split.Length > 0 AndAlso dis_split(0).Substring(1) = sql_txt AndAlso cantidad = 0 Then
                            ' Dashes are stripped from the quantity and price fields, so "-3"
                            ' reads as 3. The price is set first so the discount calculation below
                            ' starts from it.
                            If dis_split.Length > 2 AndAlso IsNumeric(dis_split(2).Replace("-", "")) Then
                                price = dis_split(2).Replace("-", "")
                                AutoName = False
                            End If

                            If dis_split.Length > 1 AndAlso IsNumeric(dis_split(1).Replace("-", "")) Then
                                cantidad = Convert.ToDecimal(dis_split(1).Replace("-", ""))

                                Try
                                    ' The calculation gets the barcode, the new quantity and the
                                    ' rule price. A differing result replaces the price. If the
                                    ' call fails, the rule price stays.
                                    Dim 试价 As Decimal = OrdersOld.CalcDiscountRatio(_销售._listProduct.FirstOrDefault.BarCode, cantidad, price, DiscountRatio, price)

                                    If 试价 <> price Then
                                        price = 试价
                                        AutoName = False
                                    End If
                                Catch ex As Exception
                                    If My.Settings.DebugDispSQL Then
                                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                                    End If
                                End Try
                            End If

                            行("ProductName").Value &= $" [{sql_txt}]"
                            ' Only the first matching rule line is applied.
                            Exit For
                        End If
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub
#End Region


#End Region

    ''' <summary>
    ''' Groups a registered wait handle, an auto-reset event and a text label that starts as
    ''' "default".
    ''' </summary>
    Public Class TaskInfo
        Public Handle As Threading.RegisteredWaitHandle = Nothing
        Public OtherInfo As String = "default"
        Public ev As Threading.AutoResetEvent
    End Class

End Class
End Namespace
