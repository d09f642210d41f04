' Builds product-search SQL filters, counts matching products, and applies quantity and price
' rules taken from a remark text. 查找商品 takes its WHERE fragment from 查找商品WherStr and wraps it in a
' count query. 量比折扣 scans the remark lines for a rule whose code equals the input. It then sets
' quantity and price through its ByRef parameters and tags the given grid cell with the code.
Imports DORVOLIO.vb

Namespace tienda_Sql
Public Class 量比折扣Tools


    Public Shared Function 查找商品(ByVal inputcode As String, CommandTextOrderFormSearchProductWhere As String) As Integer
        Dim CommandTextOrderFormSearchProductWhere2 As String = 查找商品WherStr(inputcode, CommandTextOrderFormSearchProductWhere)
        Dim CommandTextOrderFormSearchProduct As String = String.Format("select count(ProductID) from Products  WHERE {0}",
                                                                    CommandTextOrderFormSearchProductWhere2)
        Dim n = 0
        Try
            ' Any exception, including a result CInt cannot convert, leaves n at 0, so a failed
            ' query looks the same as no match.
            n = CInt(SQL_quiry1(CommandTextOrderFormSearchProduct, True, False))
        Catch ex As Exception

        End Try

        Return n
    End Function

    Public Shared Function 查找商品WherStr(inputcode As String, CommandTextOrderFormSearchProductWhere As String, Optional OrdersFindIncPname As Boolean = True) As String
        ' Doubling single quotes keeps the code inside the N'...' literals; a Nothing code becomes
        ' an empty string.
        Dim safeCode As String = If(inputcode, "").Replace("'", "''")
        Dim CommandTextOrderFormSearchProductWhere2 As String = String.Format(" (BarCode = N'{0}') OR (UserCode = N'{1}')", safeCode, safeCode)

        If My.Settings.SearchProductName2 Then
            ' This replaces the barcode and user-code filter entirely; with pattern "(ProductName
            ' LIKE N'%{0}%')" and code O'K the result is "(ProductName LIKE N'%O''K%')".
            CommandTextOrderFormSearchProductWhere2 = String.Format(CommandTextOrderFormSearchProductWhere, safeCode)

        ElseIf OrdersFindIncPname AndAlso My.Settings.OrdersFindIncPname Then

            ' The name match is added only when SearchProductName2 is off and both the argument
            ' and the setting are true.
            CommandTextOrderFormSearchProductWhere2 += String.Format(" OR (ProductName = N'{0}')", safeCode)
        End If
        Return CommandTextOrderFormSearchProductWhere2
    End Function

    Public Shared Sub 量比折扣(remark As String,
                               inputcode As String,
                               ByRef barCode As String,
                               ByRef cantidad As Decimal,
                               ByRef price As Decimal,
                               ByRef AutoName As Boolean,
                               商品行 As DataGridViewCell)
        ' A Nothing remark returns without touching any ByRef value.
        If remark Is Nothing Then
            Return
        Else
            ' Every line of the remark, including a remark of a single line, is checked for a rule.
            Dim lines As String() = remark.Split(vbLf)
            If lines.Length > 0 Then
                Try
                    For i = 0 To lines.Length - 1
                        ' Rule lines look like "-code:quantity:price". Only the leading hyphen is
                        ' removed from the code; Replace("-","") on quantity and price strips
                        ' every hyphen, including a minus sign, so "-5" reads as 5.
                        If lines(i).StartsWith("-") Then '检查是不是已 "-" 开头
                            Dim columns As String() = lines(i).Split(":")
                            ' A rule applies only while the caller's quantity is 0; for line
                            ' "-123:3:9.5" and code 123, price becomes 9.5 and quantity 3.
                            If columns.Length > 0 AndAlso columns(0).Substring(1) = inputcode AndAlso cantidad = 0 Then
                                ' Price is set before quantity, so CalcDiscountRatio receives the
                                ' rule's price.
                                If columns.Length > 2 AndAlso IsNumeric(columns(2).Replace("-", "")) Then '设置优惠价
                                    price = CDec(columns(2).Replace("-", ""))
                                    AutoName = False
                                End If
                                If columns.Length > 1 AndAlso IsNumeric(columns(1).Replace("-", "")) Then
                                    cantidad = Convert.ToDecimal(columns(1).Replace("-", ""))

                                    Try
                                        Dim discount = OrdersOld.CalcDiscountRatio(barCode, cantidad, price, DiscountRatio, price)
                                        ' If the calculation fails, the rule price stays in place.
                                        If discount <> price Then
                                            price = discount
                                            AutoName = False
                                        End If

                                    Catch ex As Exception
                                        If My.Settings.DebugDispSQL Then
                                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                                        End If
                                    End Try
                                End If
                                商品行.Value &= String.Format(" [{0}]", inputcode) '显示梅交易
                                ' Only the first matching line is used.
                                Exit For
                            End If
                        End If

                    Next
                Catch ex As Exception

                End Try

            End If
        End If
    End Sub

End Class
End Namespace
