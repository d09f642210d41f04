' Fills one line of the sales document grid (_销售.单据DGV, row RowID) from the product found for a
' typed code, which sits in the first row of _销售.商品DGV. _销售.FindCount picks the path. Zero matches
' marks the row as not found and returns True. Several matches, with ShowPListWhen2SameBarcode on,
' removes the row and opens FormProduct so the user can choose. Otherwise the function copies
' codes, name, tax, discount, price, units, stock location and subtotal into the row, then raises
' Event执行 notifications. State is shared through _销售 fields (FindCount, NoNeedValidatingAgain*,
' Load_Product_Deatills, cancel_row) and _静态 fields (BarcodeFinished, PriceType, dto_customer,
' id_from_nemu).
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Model
Imports DORVOLIO.model.business
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.uc.vb
Imports DORVOLIO.vb
Imports FontAwesome.Sharp
Imports FreeSql
Imports NLog
Imports Rookie.Component
Imports TinyPinyin
Imports System.Runtime.Remoting.Contexts

Namespace tienda_Sql
Partial Public Class 单据输入处理
    Implements I销售流程

#Region "销售添加商品"
    ''' <summary>
    ''' 从商品表格资料完善单行数据
    ''' </summary>
    Friend Function 从商品表格资料完善单行数据(ByVal sql_txt As String, ByVal RowID As Integer, Optional ByVal Menos As Boolean = False, Optional cantidad As Decimal = 0, Optional price As Decimal = 0, Optional priceFruta As Decimal = 0, Optional SuperDto As Boolean = False, Optional e_cancel As Boolean = False, Optional AutoName As Boolean = True) As Boolean

        ' Row is the document line being filled and RowP is the product source. Every product
        ' value below is read from row 0 of 商品DGV, so that grid must hold at least one row when
        ' this is called.
        Dim Row As DataGridViewCellCollection = _销售.单据DGV.Rows(RowID).Cells
        Dim RowP As DataGridViewCellCollection = _销售.商品DGV.Rows(0).Cells

        ' Unit price chosen for the line. It is written to UnitPrice_Orders after the large Try
        ' below, and later steps such as the zero-price prompt and the parking charge can still
        ' change it.
        Dim PriceP As Decimal = 0
        If _销售.FindCount >= 1 Then

            'devolver
            Try
                ' Shows the total quantity of this product on purchase detail lines whose purchase
                ' has status "已结账". Any query error is ignored and the column is left unchanged.
                If My.Settings.ShowPucharseTotalInOrders AndAlso Not _销售.orderByDenssen1 Then
                    Dim pID As Integer = RowP("ProductID").ToInt
                    RowP("ColumnPurchaseTotal").Value = _销售._state.fsql.Select(Of PurchaseDetails)().Where(Function(a) a.Purchase.Status = "已结账" AndAlso a.ProductID = pID).Sum(Function(a) a.Quantity)
                End If
            Catch ex As Exception

            End Try


            ' Ambiguous code: the half-filled line is dropped, and the user picks the product in
            ' FormProduct instead of this function choosing one.
            If My.Settings.ShowPListWhen2SameBarcode AndAlso _销售.FindCount > 1 Then
                _销售.单据DGV.Rows.RemoveAt(RowID)
                SendKeys.SendWait("{Down}")

                If My.Settings.Language = "es-ES" _
                    Then
                    MsgBox("número [" & sql_txt & "] esta en " & _销售.FindCount & " articulos!!", MsgBoxStyle.Information, "Venta")
                Else
                    MsgBox("号码【 " & sql_txt & "】 对应 " & _销售.FindCount & " 个商品，请检查并修正错误的商品。", MsgBoxStyle.Information, "销售")

                End If

                DebugMsg("CellValidating  FindCount >= 1 打开商品查找界面.sql_txt : " & sql_txt)
                ' FormProduct reads its mode and its search text from these module fields, so they
                ' must be set before ShowDialog.
                ModuleMain.FormProduct_Orders_Format = "Orders"
                ModuleMain.FormProduct_TextBoxFind_Text = sql_txt

                _销售.CellValidating_Select_Product = True
                Try
                    ' Chinese input is switched off while the dialog is open. Every exit from this
                    ' block raises the event again with True to restore it.
                    RaiseEvent Event执行(销售Handler.切换中文输入, False)
                    If FormProduct.ShowDialog = DialogResult.Yes Then

                        ' With a Yes answer, FindCount is set to 1 and the function returns False
                        ' after the dialog closes, so the line is not filled in this call.
                        _销售.FindCount = 1
                        sql_txt = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells.Item("UserCode").Value.ToString  '再查一次
                    Else

                        ' Cancelled choice: the pending menu id and barcode marker are cleared,
                        ' the row gets an error text, and the caller's e_cancel value is returned.
                        _静态.id_from_nemu = Nothing
                        SendKeys.SendWait("^a")
                        _销售.NoNeedValidatingAgainBarCode = ""

                        _销售.单据DGV.Rows(RowID).ErrorText = "号码不存在"
                        FormExtensions.ToastOrders("号码不存在", AlertType.Error)

                        RaiseEvent Event执行(销售Handler.切换中文输入, True)
                        RaiseEvent Event执行(销售Handler.取消输入号码, 0) '防止修改时间可能重复触发
                        Return e_cancel
                    End If

                    ' The form is disposed only after a Yes answer, because the other answer
                    ' returns before reaching this line.
                    FormProduct.Dispose()
                Catch ex As System.Exception
                    RaiseEvent Event执行(销售Handler.切换中文输入, True)
                End Try
                RaiseEvent Event执行(销售Handler.切换中文输入, True)
                Return False
            End If

            Try
                ' Clears any "号码不存在" error left from an earlier failed lookup on the same row.
                _销售.单据DGV.Rows(RowID).ErrorText = ""
            Catch ex As Exception
            End Try

            Try
                ' Raised for the duration of the fill and reset near the end. The early returns in
                ' between leave it True.
                _销售.Load_Product_Deatills = True
                全局调试.Log(Now & "  CellValueChanged OK 商品存在 :  " & sql_txt, "", 调试级别.信息)

                ' -1 marks the line as not yet tied to a stored detail record.
                Row("ID").Value = -1 '标记该行为 同步前表格的ID号

                '检查库存是否够！
                Try
                    ' Exit Try skips the whole stock check for orderByDenssen1 documents.
                    If _销售.orderByDenssen1 Then Exit Try
                    '如果不检查库存.并且不是 OrderNOPerStockF __ 直接跳过
                    If My.Settings.OrderCheckStockInDefaultAlmacen = False AndAlso My.Settings.OrderCheckStock = False AndAlso Not My.Settings.OrderNOPerStockF Then
                    Else
                        ' CurStock starts from the product grid's UnitsInStock and is replaced by
                        ' a per-warehouse sum when OrderCheckStockInDefaultAlmacen is on.
                        Dim CurStock As Integer = RowP("UnitsInStock").ToInt()
                        Dim CurCantidad As Integer = Row("Quantity_Orders").ToInt()

                        Try
                            Dim KuCun As Object
                            If My.Settings.OrderCheckStockInDefaultAlmacen Then
                                CurStock = 0
                                ' The warehouse is the one selected in ComboBoxAlmacen unless the
                                ' line already has a numeric StockID. For example, with combo
                                ' value 1 and StockID 3, stock is summed for warehouse 3.
                                Dim almacen As Integer = Convert.ToInt32(_销售.ComboBoxAlmacen.SelectedValue)
                                With _销售.单据DGV.Rows(RowID)
                                    If IsNumeric(Row("StockID").Value) Then
                                        almacen = Row("StockID").Value
                                    End If
                                End With
                                Dim Product_ID_ As Integer = RowP("ProductID").ToInt
                                ' Sums Units over all Stock records for this product in that
                                ' warehouse. A non-numeric result leaves CurStock at 0.
                                KuCun = _销售._state.fsql.Select(Of Stock)().Where(Function(a) a.ProductID = Product_ID_ AndAlso a.StockId = almacen).Sum(Function(a) a.Units)
                                If IsNumeric(KuCun) Then CurStock = Convert.ToInt32(KuCun)
                                RowP("ColumnCurAlmacen").Value = CurStock
                            End If

                        Catch ex As Exception
                        End Try

                        ' Shortage check, for example stock 2 against quantity 5. OrderCheckStock
                        ' only beeps, while otherwise a message box is shown. With
                        ' OrderNOPerStockF the function returns e_cancel at once, before any
                        ' product data is copied into the line.
                        If My.Settings.OrderCheckStock OrElse My.Settings.OrderNOPerStockF Then
                            If CurStock < CurCantidad Then
                                外设.客户显示屏(客显信息.库存不足, Nothing)
                                If My.Settings.OrderCheckStock Then
                                    Beep()
                                Else
                                    MsgBox("库存小于当前开单数量", MsgBoxStyle.Information, "销售")
                                End If

                                If My.Settings.OrderNOPerStockF Then
                                    Return e_cancel
                                End If

                            End If
                        End If


                    End If
                Catch ex As Exception
                    MsgBox("库存数量异常!请检查数据" & vbCrLf & ex.Message)
                End Try

                ' A missing tax on the product falls back to DefaultTax, so the line never gets an
                ' empty tax.
                If RowP("Tax888").Value Is Nothing Then
                    RowP("Tax888").Value = My.Settings.DefaultTax  '防止更新模式的时候 赋值为 0
                End If
                Try
                    Row("Tax").Value = RowP("Tax888").Value
                Catch ex As Exception
                End Try


                Try
                    ' The barcode waiting in _静态.BarcodeFinished is used once and then cleared.
                    If _静态.BarcodeFinished.Length > 0 Then
                        Row("BarCode_Orders").Value = _静态.BarcodeFinished
                        _静态.BarcodeFinished = ""
                    End If
                Catch ex As Exception

                End Try

                Try
                    Row("SupplierID_Order").Value = RowP("SupplierID").Value
                Catch ex As Exception
                End Try
                ''更新数据

                Try
                    Row("BarCode_Orders").Value = RowP("BarCode").Value
                Catch ex As Exception
                End Try

                Try
                    ' Three code layouts. OrdersImp2Codes puts UserCode in the code column and a
                    ' barcode beside it. OrderUseBarCode swaps the two. The default uses UserCode,
                    ' or BarCode when UserCode is empty.
                    If My.Settings.OrdersImp2Codes Then  '两个条码进框
                        Row("UserCode_Orders").Value = RowP("UserCode").Value
                        Dim tpm As String = ""
                        Try
                            ' A pending scanned barcode takes priority over the product's stored
                            ' barcode.
                            If _静态.BarcodeFinished.Length > 0 Then
                                tpm = _静态.BarcodeFinished
                                _静态.BarcodeFinished = ""
                            Else
                                tpm = RowP("BarCode").Value.ToString
                            End If
                        Catch ex As Exception
                        End Try
                        Row("BarCode_Orders").Value = tpm

                    ElseIf My.Settings.OrderUseBarCode Then    '强制制使用商品自定义条码
                        Row("UserCode_Orders").Value = RowP("BarCode").Value
                        Try
                            Row("BarCode_Orders").Value = RowP("UserCode").Value
                        Catch ex As Exception
                        End Try
                    Else
                        ' Length is used as a Boolean, so any non-zero length counts as True. For
                        ' example, an empty UserCode "" makes the line show BarCode instead.
                        If RowP("UserCode").Value.ToString.Length Then
                            Row("UserCode_Orders").Value = RowP("UserCode").Value
                        Else
                            Row("UserCode_Orders").Value = RowP("BarCode").Value
                        End If
                    End If
                Catch ex As Exception
                    Row("UserCode_Orders").Value = RowP("UserCode").Value
                End Try


                ' Records the final code and barcode in _销售 as text. A Nothing cell value throws
                ' here, and the outer Catch then skips the rest of the fill.
                _销售.NoNeedValidatingAgainCode = Row("UserCode_Orders").Value.ToString
                _销售.NoNeedValidatingAgainBarCode = Row("BarCode_Orders").Value.ToString

                Try
                    ' Removes CR and LF characters from both ends of the name so it displays on
                    ' one line.
                    RowP("ProductName").Value = RowP("ProductName").Value.Trim(vbCrLf.ToCharArray)
                Catch
                End Try

                Try
                    If My.Settings.Todo1003 Then
                        If SuperDto Then
                            RowP("ProductName").Value = "Super descuento"
                        ElseIf My.Settings.OrdersVarioNameFijo Then

                        Else
                            If price <> 0 = True AndAlso AutoName Then
                                If price > 1 Then
                                    RowP("ProductName").Value = "Articulo " & price & " " & My.Settings.Sys_Default_Currency
                                Else
                                    RowP("ProductName").Value = "Articulo " & (price * 100) & " Cents"
                                End If

                            End If
                        End If

                    End If
                Catch
                End Try


                Try
                    ' A discontinued product on a document with CheckBoxFac ticked gets the
                    ' NOFACTURANAME name when GetFAuto returns zero or less for its ID.
                    If Convert.ToBoolean(RowP("Discontinued").Value) AndAlso _销售.CheckBoxFac.Checked Then
                        Dim FAuto As Decimal = OrdersOld.GetFAuto(CInt(RowP("ProductID").Value))
                        If FAuto <= 0 Then
                            RowP("ProductName").Value = My.Settings.NOFACTURANAME
                        End If
                    End If
                Catch ex As Exception
                End Try


                ' Only PrintTicketLang1 values "1" and "5" replace the word "Articulo". Any other
                ' value keeps the name unchanged.
                If My.Settings.PrintTicketLang1.Length > 0 Then
                    If My.Settings.PrintTicketLang1 = "1" Then
                        RowP("ProductName").Value = RowP("ProductName").Value.ToString.Replace("Articulo", "ARTICLE")
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                        RowP("ProductName").Value = RowP("ProductName").Value.ToString.Replace("Articulo", "Artikel")
                    End If
                End If

                ' The name is copied only here, after all the rewrites above.
                Row("ProductName_Orders").Value = RowP("ProductName").Value
                Row("ProductID_Orders").Value = RowP("ProductID").Value


                ' Starts the line with no discount. The product's own discount replaces it below
                ' when nonzero.
                Row("Discount_Orders").Value = "0"
                ' An empty _listProduct makes FirstOrDefault return Nothing and this line throw.
                ' The outer Catch then skips the rest of the fill, and PriceP is still 0 when it
                ' is written to UnitPrice_Orders below.
                ' A product with no weight gives the bound line DBNull (a null cannot be set).
                Row("Weight").Value = If(CObj(_销售._listProduct.FirstOrDefault().weight), DBNull.Value)

                Try
                    ' A read or compare failure on the product discount resets the line discount
                    ' to "0".
                    If RowP("Discount").Value IsNot Nothing AndAlso RowP("Discount").Value <> 0 Then
                        Row("Discount_Orders").Value = RowP("Discount").Value
                    End If
                Catch
                    Row("Discount_Orders").Value = "0"
                End Try

                '设置不打折
                Try
                    ' Products that may take discounts raise 打折 with {RowID, True} so the discount
                    ' is computed again elsewhere. The customer discount logic below runs only for
                    ' products 不打折的商品 flags.
                    Dim Nodto As Boolean = 折扣组DG.不打折的商品(RowP("ProductName").ToString_(""), _销售._公共.appSetting.ForciblyNotDtoIDtoII)
                    If Not Nodto Then
                        RaiseEvent Event执行(销售Handler.打折, New Object() {RowID, True}) '再计算一次
                    Else

                        ' The customer discount is applied only when VIP_Dto_WZ is a nonzero
                        ' number that differs from _静态.dto_customer.
                        If IsNumeric(My.Settings.VIP_Dto_WZ) AndAlso (Not Convert.ToInt32(My.Settings.VIP_Dto_WZ) = 0) Then

                            If Not Convert.ToInt32(My.Settings.VIP_Dto_WZ) = _静态.dto_customer Then


                                '优先采用站点折
                                '当客户有折时 默认使用 客户的折
                                If _静态.dto_customer <> 0 AndAlso Row("Discount_Orders").Value = 0 Then
                                    Row("Discount_Orders").Value = _静态.dto_customer

                                ElseIf _静态.dto_customer <> 0 Then

                                    If Row("Discount_Orders").Value > _静态.dto_customer Then


                                    ElseIf Row("Discount_Orders").Value < _静态.dto_customer Then
                                        Row("Discount_Orders").Value = _静态.dto_customer  '原始站点折  替换 客户的折 当客户的折小于站点折的时候
                                    End If

                                End If
                            End If
                        End If
                    End If
                Catch ex4 As Exception
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex4.Message, True, 0)
                    End If
                End Try

                Try
                    ' With DefClientNoDto, customer ID 1 gets no line discount. A non-numeric
                    ' Label_CID throws, and the discount is then kept.
                    If My.Settings.DefClientNoDto AndAlso Convert.ToInt32(_销售.Label_CID.Text) = 1 Then
                        Row("Discount_Orders").Value = 0
                    End If
                Catch
                End Try

                PriceP = RowP("UnitPrice").ToDecimal()
                If _销售.出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                    PriceP = 0
                    Row("PricePurchase_Orders").Value = RowP("PricePurchase").Value
                Else

                    If _销售.以下商品不显示价格ToolStripMenuItem.Checked Then
                        PriceP = 0
                    Else



                        If priceFruta Then
                            If PublicProductFrutaKouCantidad Then
                            Else
                                PriceP = priceFruta
                            End If
                        ElseIf My.Settings.Todo1002 AndAlso price Then
                            PriceP = price
                        Else

                            '调整为 销售价格 一、二、三
                            Dim UnitPrice0 As Decimal = 0
                            Try
                                ' PriceType 2 to 5 reads the matching UnitPriceN column, so 3
                                ' reads UnitPrice3. Types 0 and 1 keep the base UnitPrice.
                                ' UnitPrice0 keeps the base price as the default for the prompt
                                ' below.
                                If _静态.PriceType <> 1 AndAlso _静态.PriceType <> 0 AndAlso _静态.PriceType <= 5 Then
                                    UnitPrice0 = RowP("UnitPrice").ToDecimal()
                                    PriceP = RowP($"UnitPrice{_静态.PriceType}").ToDecimal
                                End If
                                ' A nonzero UnitPrice4 under OrderProductUseP4Dto fixes the price
                                ' at UnitPrice4, zeroes the discount and marks the name with
                                ' ProductCanNotDto.
                                If My.Settings.OrderProductUseP4Dto Then
                                    Dim UnitPrice4 As Decimal = RowP("UnitPrice4").ToDecimal()
                                    If UnitPrice4 Then

                                        Try
                                            ' An empty marker setting is replaced by "*" and
                                            ' stored in My.Settings, so later calls use it as
                                            ' well.
                                            If My.Settings.ProductCanNotDto.Length = 0 Then
                                                My.Settings.ProductCanNotDto = "*"
                                            End If
                                        Catch ex As Exception
                                        End Try

                                        ' Existing marker occurrences are removed before the
                                        ' prefix is added, so the marker appears exactly once. For
                                        ' example, "Pan" and "*Pan" both become "*Pan".
                                        Row("ProductName_Orders").Value = My.Settings.ProductCanNotDto & Row("ProductName_Orders").Value.ToString.Replace(My.Settings.ProductCanNotDto, "")
                                        PriceP = RowP("UnitPrice4").ToDecimal()
                                        RowP("UnitPrice").Value = PriceP
                                        Row("Discount_Orders").Value = 0
                                    End If
                                End If
                            Catch ex As Exception
                            End Try

                            Dim price新 As Decimal = 0
                            Try
                                ' No price prompt for code "888" while 折上折I is nonzero. Otherwise
                                ' a zero price prompts unless OrderZeroNoAlert is set or the code
                                ' is "----".
                                If FormOrders.NumericUpDown折上折I.Value <> 0 AndAlso Row("UserCode_Orders").ToString_("") = "888" Then
                                Else
                                    If Not My.Settings.OrderZeroNoAlert AndAlso PriceP = 0 AndAlso Row("UserCode_Orders").ToString_("") <> "----" Then
                                        Try
                                            Try
                                                Dim strPrice As String = "-1"
                                                ' strPrice starts at "-1" so the loop runs at least
                                                ' once. It repeats until the text is a number above
                                                ' zero, and a cancelled InputBox returns empty text,
                                                ' so it keeps asking. The suggested value is
                                                ' UnitPrice0, which is 0 unless PriceType is 2 to 5.
                                                While IsNumeric(strPrice) = False OrElse Convert.ToDecimal(strPrice) <= 0

                                                    If My.Settings.Language = "es-ES" Then
                                                        strPrice = InputBox("Articulos: " & Row("ProductName_Orders").Value.ToString & " Precio no valido，" & vbLf & vbCr & vbLf & vbCr & "Por favor Introducir un precio (No puede ser negativo,>0)", "precio", UnitPrice0.ToString)
                                                    ElseIf My.Settings.Language = "fr-FR" Then
                                                        strPrice = InputBox("PRODUIRE : " & Row("ProductName_Orders").Value.ToString & " PRIX DE VENTE EST VIDE ，" & vbLf & vbCr & vbLf & vbCr & "TAPER LE PRIX SVP（Ne peut pas être négatif,>0）", "PRIX DE VENTE", UnitPrice0.ToString)
                                                    Else
                                                        strPrice = InputBox("商品: " & Row("ProductName_Orders").Value.ToString & " 销售价为空，" & vbLf & vbCr & vbLf & vbCr & "请输入价格（不能负数,>0）", "销售价格", UnitPrice0.ToString)
                                                    End If

                                                End While

                                                ' A conversion failure leaves the price at 0.
                                                price新 = Convert.ToDecimal(strPrice)

                                            Catch ex As Exception
                                                price新 = 0 '销售价为空，请输入价格
                                            Finally

                                            End Try
                                            PriceP = price新
                                            ' Writes the entered price back to the product grid
                                            ' column used for the current PriceType.
                                            If _静态.PriceType <> 1 AndAlso _静态.PriceType <> 0 AndAlso _静态.PriceType <= 5 Then
                                                RowP($"UnitPrice{_静态.PriceType}").Value = PriceP
                                            Else
                                                RowP("UnitPrice").Value = PriceP
                                            End If

                                            '更新输入的价格
                                            Try
                                                ' Stores the entered price on the product record
                                                ' unless the code is "0" or
                                                ' OrdersVarioProductNoUpdate is set. The price
                                                ' column follows PriceType, and 0 or any other
                                                ' unlisted value updates UnitPrice.
                                                If sql_txt <> "0" Then
                                                    If My.Settings.OrdersVarioProductNoUpdate Then

                                                    Else

                                                        Dim idp As Integer = Row("ProductID_Orders").ToInt
                                                        Dim sql_u As IUpdate(Of ProductsLite) = _销售._state.fsql.Update(Of ProductsLite)()
                                                        If _静态.PriceType = 1 Then
                                                            sql_u.Set(Function(a) a.UnitPrice = PriceP)
                                                        ElseIf _静态.PriceType = 2 Then
                                                            MsgBox(RowP("UnitPrice").Value, MsgBoxStyle.Information, "Venta")
                                                            sql_u.Set(Function(a) a.UnitPrice2 = PriceP)
                                                        ElseIf _静态.PriceType = 3 Then
                                                            sql_u.Set(Function(a) a.UnitPrice3 = PriceP)
                                                        ElseIf _静态.PriceType = 4 Then
                                                            sql_u.Set(Function(a) a.UnitPrice4 = PriceP)
                                                        ElseIf _静态.PriceType = 5 Then
                                                            sql_u.Set(Function(a) a.UnitPrice5 = PriceP)
                                                        Else
                                                            sql_u.Set(Function(a) a.UnitPrice = PriceP)
                                                        End If

                                                        ' FreeSql builds the update from the Set call above
                                                        ' plus this filter on ProductID. ExecuteAffrows
                                                        ' sends it to the database.
                                                        sql_u.Where(Function(a) a.ProductID = idp).ExecuteAffrows()
                                                    End If

                                                End If

                                            Catch

                                            End Try
                                        Catch ex As Exception
                                        End Try

                                    End If
                                End If
                            Catch ex As Exception
                            End Try

                        End If
                    End If


                    处理价格跟踪(Row, PriceP)
                    ' The purchase price is needed for the profit figure computed below.
                    Row("PricePurchase_Orders").Value = RowP("PricePurchase").Value
                    ' OrdersPriceReadonly keeps a copy of the chosen price in a separate read-only
                    ' column.
                    If My.Settings.OrdersPriceReadonly Then
                        Row("UnitPrice_Orders_ReadOnly").Value = PriceP
                    End If
                End If



                Try
                    ' Double units: a missing QuantityPerUnit defaults to "1". When the visible
                    ' bultos_orders column holds 1, quantity becomes units per package, so 1 box
                    ' of 12 gives quantity 12.
                    If My.Settings.DoubleUnits Then '销售开单双单位

                        Dim p1 = RowP("QuantityPerUnit").Value
                        If p1 Is Nothing Then RowP("QuantityPerUnit").Value = "1"
                        Row("QuantityPerUnit_Orders").Value = RowP("QuantityPerUnit").Value
                        If Row("bultos_orders").Value = 1 AndAlso _销售.单据("bultos_orders").Visible Then
                            Row("Quantity_Orders").Value = RowP("QuantityPerUnit").Value
                        End If
                    End If
                    ' The third unit works the same way with QuantityPerUnit2. It runs after the
                    ' double-unit step, so its quantity wins when both apply.
                    If My.Settings.Use3Units Then
                        Dim p1 = RowP("QuantityPerUnit2").Value
                        If p1 Is Nothing Then RowP("QuantityPerUnit2").Value = "1"
                        Row("QuantityPerUnit2nd").Value = RowP("QuantityPerUnit2").Value

                        ' OrderUse3UnitsDefaultOne forces one package, which then sets quantity to
                        ' QuantityPerUnit2 when Bultos2nd is visible.
                        If ConfigLocalOld.cfgs("OrderUse3UnitsDefaultOne") IsNot Nothing AndAlso CBool(ConfigLocalOld.cfgs("OrderUse3UnitsDefaultOne").ToString) Then '默认是1包
                            Row("Bultos2nd").Value = 1
                        End If
                        If Row("Bultos2nd").Value = 1 AndAlso _销售.单据("Bultos2nd").Visible Then
                            Row("Quantity_Orders").Value = RowP("QuantityPerUnit2").Value
                        End If
                    End If
                Catch ex As Exception
                End Try


                Try
                    ' Single quotes are doubled so the code stays inside the SQL string literal. A
                    ' BigProductID of "true" clears quantity and barcode so both are entered by
                    ' hand.
                    If My.Settings.PuchaseInputPreBarcode AndAlso Not _销售.orderByDenssen1 Then
                        Dim codigo As String = Row("UserCode_Orders").Value.ToString.Replace("'", "''")
                        Dim Bultos2 As String = SQL_quiry1("SELECT BigProductID  FROM Products " & "where BarCode='" & codigo & "' or UserCode='" & codigo & "'", True, False)
                        If Bultos2.ToLower = "true" Then
                            Row("Quantity_Orders").Value = 0
                            Row("BarCode_Orders").Value = "" '条码清空
                            MsgBox("请输入数量和成品条码")
                        End If
                    End If
                Catch ex As Exception
                End Try


                ' Raised before the expiry check and the quantity overrides below, so handlers see
                ' the quantity as it stands at this point.
                RaiseEvent Event执行(销售Handler.完成输入商品, RowID) '防止修改时间可能重复触发



                ''可用自定义的 食品保值期
                Try
                    If My.Settings.ShiPinBaoZhiQi AndAlso Not _销售.orderByDenssen1 Then
                        Dim codigo As String = Row("UserCode_Orders").Value.ToString.Replace("'", "''")
                        ' ProductName4 is read as a date. An empty or unreadable value ends as
                        ' Date.MinValue and skips the check.
                        Dim 食品过期日 As Date = SQL_quiry1("SELECT ProductName4  FROM Products where BarCode='" & codigo & "' or UserCode='" & codigo & "'", False, False).TransStrToDateTime
                        If IsDate(食品过期日) AndAlso 食品过期日 <> Date.MinValue Then
                            Dim nowDate = Now.Date
                            食品过期日 = 食品过期日.Date
                            ' Only whole dates are compared, so a product expiring today gives no
                            ' warning, while one that expired yesterday does.
                            If nowDate > 食品过期日 Then
                                MsgBox("请注意,食品过期了,请检查标签." & "过期日 " & 食品过期日, vbInformation, "食品保质期检查")
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try

                ' Menos sets the quantity to -1. A caller quantity below still replaces it.
                If Menos Then 'IE0000 号码 是减少1
                    Row("Quantity_Orders").Value = -1
                End If


                Try
                    ' A positive cantidad always sets the quantity. A negative one applies only
                    ' with SalesNegativeQty, and 0 keeps the current quantity.
                    If cantidad > 0 Then
                        Row("Quantity_Orders").Value = cantidad
                    ElseIf cantidad < 0 Then
                        If My.Settings.SalesNegativeQty Then
                            Row("Quantity_Orders").Value = cantidad
                        End If
                    End If
                Catch ex As Exception
                End Try


                Try
                    ' Option5 = 1 on the first listed product, with one unit per package, asks for
                    ' a quantity. The loop ends on any numeric text, including zero or negative
                    ' values, and an empty or cancelled answer asks again.
                    If _销售._listProduct.FirstOrDefault().Option5 = 1 Then
                        If RowP("QuantityPerUnit").Value = 1 Then
                            Dim Cantidad2 As String = String.Empty  '数量
                            While Not IsNumeric(Cantidad2)


                                Cantidad2 = InputBox($"商品: {Row("ProductName_Orders").Value}销售价为空，{vbCrLf}{vbCrLf}请输入价格（不能负数,>0）{vbCrLf}{vbCrLf}Necesita ser pesado，{vbCrLf}{vbCrLf}{vbCrLf}{vbCrLf} Por favor Introducir un peso (No puede ser negativo,>0)", "peso", Cantidad2)
                            End While
                            Row("Quantity_Orders").Value = Cantidad2
                        End If
                    End If
                Catch ex As Exception
                End Try

                ' Marks the line as accepted. The not-found branch sets this flag to True.
                _销售.cancel_row = False

                ''使用推荐的库位
                Try
                    ' A missing config key throws on ToString, and because this block shares the
                    ' Try, the CheckStock step below is skipped too.
                    If CBool(ConfigLocalOld.cfgs("UseRecommendedLocations").ToString) Then
                        ' Element 0 holds the location ID and element 1 its name. An empty name
                        ' means no recommendation. The row's own StockID is kept unless
                        ' UseRecommendedLocationsForce is on.
                        Dim hp2 = 库存库位.查找最佳库位(Row("UserCode_Orders").Value.ToString, Row("Quantity_Orders").Value.ToString)
                        If hp2(1).Length > 0 Then
                            If Not IsNumeric(Row("StockID").Value) OrElse CBool(ConfigLocalOld.cfgs("UseRecommendedLocationsForce").ToString) Then
                                Row("StockID").Value = hp2(0)
                                Row("StockName").Value = hp2(1)
                            End If

                        End If
                    End If

                    Dim bl As String()

                    ' The second element of the CheckStock result is used as a Boolean. When it is
                    ' true and the line has no numeric StockID, the document's selected warehouse
                    ' is used.
                    bl = CheckStock(RowP("ProductID").ToInt(), Row("Quantity_Orders").ToDecimal(), RowID)
                    '判断是否检测出库位
                    If bl(1) Then

                        If Not IsNumeric(Row("StockID").Value) Then
                            Row("StockID").Value = _销售.ComboBoxAlmacen.SelectedValue
                            Row("StockName").Value = _销售.ComboBoxAlmacen.Text
                        End If

                    End If
                Catch ex As Exception

                End Try

                Try
                    ' Totals are computed only when the subtotal cell is empty or not numeric. For
                    ' example, price 10, quantity 3, discount 20 and purchase price 6 give
                    ' subtotal 24, profit (8 - 6) × 3 = 6 and discount total 6.
                    Dim SubA As Object = Row("Subtotal_Orders").Value
                    If SubA Is DBNull.Value OrElse Not IsNumeric(SubA) Then

                        Dim 售价 = PriceP
                        Dim 数量 = Row("Quantity_Orders").ToDecimal
                        Dim 采购进价 As Decimal = Row("PricePurchase_Orders").ToDecimal
                        Dim 单品折扣 As Integer = Row("Discount_Orders").ToInt
                        Dim 单行小计 As Decimal = (售价 * 数量 * (100 - 单品折扣)) / 100
                        Row("Subtotal_Orders").Value = 单行小计
                        Dim 单行毛利 As Decimal = ((售价 * (100 - 单品折扣) / 100) - 采购进价) * 数量
                        Row("Profits").Value = 单行毛利
                        Dim 单行折扣总金额 As Decimal = (售价 * 数量 * 单品折扣) / 100
                        Row("Discounttotal_Orders").Value = FormatNumber_SaleDiamelBits(单行折扣总金额)
                    End If

                Catch ex As Exception
                End Try


                ''可用自定义的 停车计算
                Try
                    ' The code "parking" turns the line into a parking charge. The fee comes from
                    ' ClassParking using the current document total and the present time, and the
                    ' name keeps the first 200 characters of the parking text.
                    If sql_txt = "parking" Then
                        ClassParking.CheckParkingPay(Public_ParkingCard, Convert.ToDecimal(FormOrders.合计Label.Text), Now)
                        Row("ProductName_Orders").Value = "Parking : " & Left(ClassParking.ParkingInfoES, 200)
                        Row("Quantity_Orders").Value = 1
                        Row("Discount_Orders").Value = 0
                        Row("PricePurchase_Orders").Value = ClassParking.ParkingNeedPay
                        ' This price is set after the subtotal step above, so only
                        ' UnitPrice_Orders and later handlers see it.
                        PriceP = ClassParking.ParkingNeedPay
                        _销售.TextBoxRemark.Text = (_销售.TextBoxRemark.Text & vbCrLf & ClassParking.ParkingInfoES)
                    End If
                Catch ex As Exception
                End Try


                Try
                    ' Current stock is shown only when the Stock_Orders column is visible and the
                    ' value is numeric.
                    If _销售.单据("Stock_Orders").Visible AndAlso IsNumeric(RowP("UnitsInStock").Value) Then
                        Row("Stock_Orders").Value = RowP("UnitsInStock").Value
                    End If
                Catch ex As Exception
                End Try

            Catch ex As Exception
            End Try

            ' This warning is reached only when ShowPListWhen2SameBarcode is off, because the
            ' setting otherwise returns earlier. The line keeps the first listed product.
            If _销售.FindCount > 1 Then '号码有多个商品
                If My.Settings.Language = "es-ES" Then
                    MsgBox("número [" & sql_txt & "] esta en " & _销售.FindCount & " articulos!!utolizar el primero", MsgBoxStyle.Information, "Venta")
                Else
                    MsgBox("请注意，号码【 " & sql_txt & "】 对应 " & _销售.FindCount & " 个商品。系统选择第一个号码对定的商品。", MsgBoxStyle.Information, "销售")
                End If
                外设.客户显示屏(客显信息.号码重复, Nothing)
            End If

            ' Runs even when the fill above stopped early, so the line always gets some unit
            ' price, 0 at worst.
            Row("UnitPrice_Orders").Value = PriceP
            ' The discount is also written to the DiscountO cell when either discount level
            ' (EnableDtoI or EnableDtoII) is enabled.
            If _销售._公共.appSetting.EnableDtoI OrElse _销售._公共.appSetting.EnableDtoII Then
                ModuleMain.设置CELL(Row("DiscountO"), Row("Discount_Orders").ToDecimal, False, False)
            End If

            ' A line started from a menu id returns False here for orderByDenssen1 documents,
            ' skipping the notification and the Load_Product_Deatills reset below. Otherwise the
            ' id is cleared so it is used once.
            If _静态.id_from_nemu IsNot Nothing Then
                If _销售.orderByDenssen1 Then Return False
                _静态.id_from_nemu = Nothing
            End If

            ' Form_Ordering is set before 已输入号码 is raised, so handlers see the form in ordering
            ' state.
            Form_Ordering = True
            RaiseEvent Event执行(销售Handler.已输入号码, 0) '防止修改时间可能重复触发

            _销售.Load_Product_Deatills = False
            ' The customer display shows the line only for a single match.
            If _销售.FindCount = 1 Then
                '客显商品信息
                当前行客显处理(RowID)
            End If

        Else

            ' Not-found path: True is returned so the caller can cancel the edit, and cancel_row
            ' records the rejection.
            e_cancel = True
            _销售.cancel_row = True
            外设.客户显示屏(客显信息.号码不存在, Nothing)
            _销售.单据DGV.Rows(RowID).ErrorText = "号码不存在"

            If My.Settings.Language = "es-ES" Then
                MsgBox("El Código no existe!", MsgBoxStyle.Information, "Venta")
            ElseIf My.Settings.Language = "fr-FR" Then
                MsgBox("LE CODE INVALIDE！", MsgBoxStyle.Information, "VENTE")
            Else
                Try
                    ' Adds the code in the message when it can be read. If reading it throws, a
                    ' plain message is shown.
                    MsgBox("没有这个号码！" & Row("UserCode_Orders").Value, MsgBoxStyle.Information, "销售 [CellValueChanged]")
                Catch ex As Exception
                    MsgBox("没有这个号码！", MsgBoxStyle.Information, "销售 [CellValueChanged]")
                End Try

            End If
            ' The code cell is reopened for editing so the user can type another code.
            Row("UserCode_Orders").ReadOnly = False  '编辑模式
            If _销售._公共.appSetting.CellReadonlyToGreen Then
                Row("UserCode_Orders").Style.ForeColor = Color.Black
            End If
        End If

        ' The normal fill returns the caller's e_cancel, which is False by default. The not-found
        ' path returns True.
        Return e_cancel
    End Function

#End Region
End Class
End Namespace
