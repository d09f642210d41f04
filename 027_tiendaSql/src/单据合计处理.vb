Imports DORVOLIO

Namespace tienda_Sql
''' <summary>
''' The order's totals: quantity, discount, profit, the tax by rate and the amount due, from the
''' lines of the order (the sale screen's grid, or the sale's OrderDetailsLite when no screen is
''' joined). Each line's subtotal is UnitPrice * Quantity * (100 - Discount) / 100, as the data set's
''' Subtotal column. The tax type is TaxTypeComboBox's index (or the sale's 销售静态变量.Tax_Type):
''' 1 adds the tax to the price, 2 takes it from a price that includes it, 0, 3 and 4 carry no tax.
''' </summary>
Public Class 单据合计处理
    Implements I销售流程
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售

    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息

    ''' <summary>
    ''' The attach tax (recargo) is 4% of the base, as the older sale screen computes it.
    ''' </summary>
    Friend Const 附加税率 As Decimal = 0.04D

    ''' <summary>
    ''' Tax rate (a fraction, 0.21 for 21%) → {base, tax, attach tax}, from the last 计算税率.
    ''' </summary>
    Friend 税率合计 As New SortedDictionary(Of Decimal, Decimal())

    Public Sub New(销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub

    Private Class 单据行
        Friend 行 As DataGridViewRow
        Friend 详单 As DORVOLIO.Models.Dto.OrderDetailsLite
        Friend 名称 As String
        Friend 数量, 单价, 进价, 折扣, 推销员折扣, 税率, 提成 As Decimal
    End Class

    Private Function 税类型() As Integer
        If _销售.TaxTypeComboBox IsNot Nothing AndAlso _销售.TaxTypeComboBox.SelectedIndex >= 0 Then Return _销售.TaxTypeComboBox.SelectedIndex
        Return If(_静态 Is Nothing, 0, _静态.Tax_Type)
    End Function

    Private Shared Function 勾选(c As CheckBox) As Boolean
        Return c IsNot Nothing AndAlso c.Checked
    End Function

    ''' <summary>
    ''' The order's lines: the grid's rows with a product (the new row and empty rows left out),
    ''' else the sale's details.
    ''' </summary>
    Private Function 读取单据行() As List(Of 单据行)
        Dim l As New List(Of 单据行)
        If _销售.单据DGV IsNot Nothing Then
            For Each r As DataGridViewRow In _销售.单据DGV.Rows
                If r.IsNewRow Then Continue For
                Dim c = r.Cells
                If c("ProductName_Orders").IsNull() AndAlso c("BarCode_Orders").IsNull() Then Continue For
                l.Add(New 单据行 With {.行 = r, .名称 = c("ProductName_Orders").ToString_(""),
                      .数量 = c("Quantity_Orders").ToDecimal(0), .单价 = c("UnitPrice_Orders").ToDecimal(0),
                      .进价 = c("PricePurchase_Orders").ToDecimal(0), .折扣 = c("Discount_Orders").ToDecimal(0),
                      .推销员折扣 = c("EDiscount").ToDecimal(0), .税率 = c("Tax").ToDecimal(0), .提成 = c("EC").ToDecimal(0)})
            Next
        ElseIf _销售._orderDetails IsNot Nothing Then
            For Each d In _销售._orderDetails
                l.Add(New 单据行 With {.详单 = d, .名称 = If(d.ProductName, ""),
                      .数量 = If(d.Quantity, 0D), .单价 = If(d.UnitPrice, 0D), .进价 = If(d.UnitPricePuchase, 0D),
                      .折扣 = CDec(If(d.Discount, 0R)), .推销员折扣 = CDec(If(d.EDiscount, 0R)), .税率 = CDec(If(d.Tax, 0F)), .提成 = If(d.EC, 0D)})
            Next
        End If
        Return l
    End Function

    ''' <summary>
    ''' Base, tax and attach tax of an amount at a rate, for the tax type.
    ''' </summary>
    Private Function 拆分税额(金额 As Decimal, 税率 As Decimal, 类型 As Integer) As Decimal()
        Dim 附加 As Decimal = If(勾选(_销售.CheckBoxAttachTax), 附加税率, 0D)
        Select Case 类型
            Case Enums.计税方式_销售.不含税
                Return {金额, 金额 * 税率, 金额 * 附加}
            Case Enums.计税方式_销售.含税
                ' With the attach tax included, the price holds base, tax and attach tax.
                Dim 基数 = 金额 / (1 + 税率 + If(勾选(_销售.CheckBoxAttachTaxInc), 附加, 0D))
                Return {基数, 金额 - 基数 - If(勾选(_销售.CheckBoxAttachTaxInc), 基数 * 附加, 0D), 基数 * 附加}
            Case Else
                Return {金额, 0D, 0D}
        End Select
    End Function

    Private Shared Sub 写入(r As DataGridViewRow, 列 As String, 值 As Decimal)
        Try
            If r.DataGridView.Columns.Contains(列) AndAlso r.Cells(列).ToDecimal(Decimal.MinValue) <> 值 Then r.Cells(列).Value = 值
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 计算合计 now (同步) or on the grid's thread once the current edit is done.
    ''' </summary>
    Friend Sub 计算合计接口(调用者 As String, Optional 同步 As Boolean = False)
        全局调试.Log($"计算合计接口:{调用者}", "", 调试级别.计算合计)
        If 同步 OrElse _销售.单据DGV Is Nothing OrElse Not _销售.单据DGV.IsHandleCreated Then
            计算合计()
        Else
            _销售.单据DGV.BeginInvoke(New MethodInvoker(AddressOf 计算合计))
        End If
    End Sub

    ''' <summary>
    ''' Sums the lines into the sale's totals and the screen: quantity, discount, profit, the
    ''' salesman's (ED) total and commission, the lines without a star, the tax by rate, and the
    ''' amount due after the order discount (折上折) on the lines that take it.
    ''' </summary>
    Friend Sub 计算合计()
        If _销售.isBusy_计算合计 Then Exit Sub
        _销售.isBusy_计算合计 = True
        Try
            Dim 类型 = 税类型()
            Dim 原价合计 As Decimal = 0, 行折后合计 As Decimal = 0
            Dim 数量 As Decimal = 0, 合计 As Decimal = 0, 折扣 As Decimal = 0, 利润 As Decimal = 0, 进货 As Decimal = 0
            Dim 推销员合计 As Decimal = 0, 推销员利润 As Decimal = 0, 提成 As Decimal = 0
            Dim 无星号 As Decimal = 0, 星号合计 As Decimal = 0, 星号行 As Integer = 0, 井号合计 As Decimal = 0, 井号行 As Integer = 0
            税率合计.Clear()
            For Each x In 读取单据行()
                Dim 原价 = x.单价 * x.数量
                Dim 小计 = 原价 * (100 - x.折扣) / 100
                Dim 推销员小计 = 原价 * (100 - x.推销员折扣) / 100
                Dim 星号 = x.名称.StartsWith("*")
                原价合计 += 原价 : 行折后合计 += 小计
                小计 = 折上折后(小计, x.名称)
                Dim 税 = 拆分税额(小计, x.税率, 类型)
                Dim 含税 = 税(0) + 税(1)
                数量 += x.数量
                合计 += 小计
                折扣 += 原价 - 小计
                利润 += 小计 - x.进价 * x.数量
                进货 += x.进价 * x.数量
                推销员合计 += 推销员小计
                推销员利润 += 推销员小计 - x.进价 * x.数量
                提成 += x.提成
                If 星号 Then
                    星号合计 += 小计 : 星号行 += 1
                Else
                    无星号 += 小计
                End If
                If x.名称.StartsWith("#") Then 井号合计 += 小计 : 井号行 += 1
                If Not 税率合计.ContainsKey(x.税率) Then 税率合计(x.税率) = {0D, 0D, 0D}
                For i = 0 To 2 : 税率合计(x.税率)(i) += 税(i) : Next
                If x.行 IsNot Nothing Then
                    写入(x.行, "TaxC", 税(1))
                    写入(x.行, "PriceBase", 税(0))
                    写入(x.行, "PriceIncTax", 含税)
                    写入(x.行, "ETotal", 推销员小计)
                    写入(x.行, "ProfitsED", 推销员小计 - x.进价 * x.数量)
                    写入(x.行, "TotalFormat", 小计)
                    If x.行.DataGridView.Columns.Contains("Profits") AndAlso CStr(If(x.行.Cells("Profits").Value, "")) <> (小计 - x.进价 * x.数量).ToString() Then x.行.Cells("Profits").Value = (小计 - x.进价 * x.数量).ToString()
                Else
                    x.详单.TaxC = 税(1) : x.详单.PriceBase = 税(0) : x.详单.PriceIncTax = 含税
                    x.详单.Subtotal = 小计.ToString() : x.详单.Profits = (小计 - x.进价 * x.数量).ToString()
                End If
            Next
            With _销售
                .total_Quantity = CInt(数量)
                .total_discunt = 折扣
                .总利润 = 利润
                .BaseTotal = 税率合计.Values.Sum(Function(v) v(0))
                .TaxTotal = 税率合计.Values.Sum(Function(v) v(1))
                .AttTaxTotal = If(勾选(.CheckBoxAttachTax), 税率合计.Values.Sum(Function(v) v(2)), 0D)
                .不带星号合计 = 无星号
                .总星号行合计 = 星号合计 : .总星号行数 = 星号行
                .总井号行合计 = 井号合计 : .总井号行数 = 井号行
                .利润II合计 = 推销员利润
                .推销员提成合计 = 提成
                ' The amount due: with tax added on top, base plus tax; else the lines' sum. The
                ' attach tax is added unless the prices already hold it.
                .pub_Total = If(类型 = Enums.计税方式_销售.不含税, .BaseTotal + .TaxTotal, 合计) + If(勾选(.CheckBoxAttachTaxInc), 0D, .AttTaxTotal)
                ._orders.SubTotal = .pub_Total
                ._orders.TaxC = .TaxTotal
                ._orders.PriceBase = .BaseTotal
                ._orders.PriceIncTax = .BaseTotal + .TaxTotal
                ._orders.AttachTax = .AttTaxTotal
                ._orders.Profits = 利润
                ._orders.EDGProfits = 推销员利润
                ._orders.ECTotal = 提成
                If ._orders.OrderDiscounts IsNot Nothing Then ._orders.OrderDiscounts.Total = 原价合计 : ._orders.OrderDiscounts.SubTotal = 行折后合计
            End With
            If _静态 IsNot Nothing Then
                _静态.总合计 = _销售.pub_Total
                _静态.总折扣 = 折扣
                _静态.不带星号产品合计 = 无星号
                _静态.推销员折后合计 = 推销员合计
                _销售._orders.ETotal = 推销员合计
            End If
            显示合计(进货)
        Catch ex As Exception
            全局调试.Log("计算合计:" & ex.Message, "", 调试级别.计算合计)
        Finally
            _销售.isBusy_计算合计 = False
        End Try
    End Sub

    ''' <summary>
    ''' A line's subtotal less the order discount (折上折 I) and then 折上折 II, each off the lines without a star
    ''' (名称 starting with "*"), and off the starred ones too when its setting lets it.
    ''' </summary>
    Private Function 折上折后(小计 As Decimal, 名称 As String) As Decimal
        Dim 星号 = 名称.StartsWith("*")
        Dim 折上折 As Decimal = If(_销售.NumericUpDown折上折I Is Nothing, 0D, _销售.NumericUpDown折上折I.Value)
        Dim 折上折II As Decimal = If(_销售._orders?.OrderDiscounts?.DiscountII, 0D)
        If 折上折 <> 0 AndAlso (Not 星号 OrElse (_销售._公共 IsNot Nothing AndAlso _销售._公共.EnableDtoIWithStarProducts)) Then 小计 = 小计 * (100 - 折上折) / 100
        If 折上折II <> 0 AndAlso (Not 星号 OrElse _销售._公共.EnableDtoIIWithStarProducts) Then 小计 = 小计 * (100 - 折上折II) / 100
        Return 小计
    End Function

    Private Sub 显示合计(进货 As Decimal)
        With _销售
            If .QuantityTotalLabel1 IsNot Nothing Then .QuantityTotalLabel1.Text = .total_Quantity.ToString()
            If .SubtotalLabel1 IsNot Nothing Then .SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(.pub_Total)
            If .TextBoxTax IsNot Nothing Then .TextBoxTax.Text = FormatNumber_SaleDiamelBits(.TaxTotal)
            If .TextBoxBase IsNot Nothing Then .TextBoxBase.Text = FormatNumber_SaleDiamelBits(.BaseTotal)
            If .TextBoxPriceIncTax IsNot Nothing Then .TextBoxPriceIncTax.Text = FormatNumber_SaleDiamelBits(.BaseTotal + .TaxTotal)
            If .TextBoxAttachTax IsNot Nothing Then .TextBoxAttachTax.Text = FormatNumber_SaleDiamelBits(.AttTaxTotal)
            If .TextBoxProfits IsNot Nothing Then .TextBoxProfits.Text = FormatNumber_SaleDiamelBits(.总利润)
            If .TextBoxPuchaseTotal IsNot Nothing Then .TextBoxPuchaseTotal.Text = FormatNumber_SaleDiamelBits(进货)
            If .TextBoxEDGProfits IsNot Nothing Then .TextBoxEDGProfits.Text = FormatNumber_SaleDiamelBits(.利润II合计)
            If .Label计算税率合计 IsNot Nothing Then .Label计算税率合计.Text = 税率摘要()
        End With
    End Sub

    Private Function 税率摘要() As String
        Return String.Join("  ", 税率合计.Select(Function(k) $"{k.Key * 100:0.##}%: {FormatNumber_SaleDiamelBits(k.Value(0))} / {FormatNumber_SaleDiamelBits(k.Value(1))}"))
    End Function

    ''' <summary>
    ''' The tax by rate again, without touching the other totals (the delivery note's and the
    ''' ticket's breakdown). While the sale sets re_tax the breakdown is taken even if a totals
    ''' pass is running.
    ''' </summary>
    Friend Sub 计算税率接口(调用者 As String)
        全局调试.Log($"计算税率接口:{调用者}", "", 调试级别.计算合计)
        If _销售.isBusy_计算税率 OrElse (_销售.isBusy_计算合计 AndAlso Not _销售.re_tax) Then Exit Sub
        _销售.isBusy_计算税率 = True
        Try
            Dim 类型 = 税类型()
            税率合计.Clear()
            For Each x In 读取单据行()
                Dim 小计 = x.单价 * x.数量 * (100 - x.折扣) / 100
                小计 = 折上折后(小计, x.名称)
                Dim 税 = 拆分税额(小计, x.税率, 类型)
                If Not 税率合计.ContainsKey(x.税率) Then 税率合计(x.税率) = {0D, 0D, 0D}
                For i = 0 To 2 : 税率合计(x.税率)(i) += 税(i) : Next
            Next
            If _销售.Label计算税率合计 IsNot Nothing Then _销售.Label计算税率合计.Text = 税率摘要()
        Catch ex As Exception
            全局调试.Log("计算税率:" & ex.Message, "", 调试级别.计算合计)
        Finally
            _销售.isBusy_计算税率 = False
        End Try
    End Sub

    ''' <summary>
    ''' The ticket's tax lines: one line a rate with its base, its tax and, with the attach tax, the
    ''' attach tax; the rates that carry no tax are left out.
    ''' </summary>
    Friend Function 小票打印税率计算() As String
        计算税率接口(NameOf(小票打印税率计算))
        Dim 附加 = 勾选(_销售.CheckBoxAttachTax)
        Dim s As New System.Text.StringBuilder
        Dim 有税 = 税率合计.Where(Function(k) k.Value(1) <> 0).ToList()
        If 有税.Count = 0 Then Return ""
        s.Append("%".PadRight(8) & multi_leng_str.Base_txt.PadLeft(12) & multi_leng_str.Tax_txt.PadLeft(16))
        If 附加 Then s.Append(multi_leng_str.Att_txt.PadLeft(8))
        s.Append(vbCrLf)
        For Each k In 有税
            s.Append($"{k.Key * 100:0.##}%".PadRight(8) & FormatNumber_SaleDiamelBits(k.Value(0)).PadLeft(12) & FormatNumber_SaleDiamelBits(k.Value(1)).PadLeft(16))
            If 附加 Then s.Append(FormatNumber_SaleDiamelBits(k.Value(2)).PadLeft(8))
            s.Append(vbCrLf)
        Next
        Return s.ToString()
    End Function
End Class
End Namespace
