' Fills an order-detail line from the products table when its product-code cell changes, then
' moves the cursor with queued keystrokes. The code is looked up in the Products table, and the
' first matching product row supplies the line's tax, supplier, barcode, code, name, ID, discount,
' prices, purchase price and unit quantities. The field 填充中 is raised around the fill, and
' cancel_row carries a not-found or unreadable code forward so a later event removes that line.
' Typing into the new row is deferred through BeginInvoke until the row has become a real line.
' Then totals are recomputed by Orders_Ptotal and, for tax types 1 and 2, by tax_Ptotal. With a
' setting on and several matches, FormProduct is opened so the user can choose, instead of filling
' the line.
Imports System.Data.SqlClient
Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every committed cell of the detail grid, including the cells this method writes
    ''' itself. It returns early while filling, for the last grid row and when StatusComboBox is not
    ''' at index 0. So only the product-code column of an existing line can reach the lookup.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellValueChanged
        ' The fill below writes UserCode_Orders and other cells of the same row, and each write
        ' raises this event again. Without this guard the nested event would look the product up a
        ' second time.
        If 填充中 Then Exit Sub
        PicturePictureBox.Visible = False
        '图片隐藏

        ' A code typed into the new row and Tab: Mono's grid commits it while the row is still its new row, the grid's
        ' last (the line got no product); the row is a line once the key's move is over, and is filled then and committed
        ' (its subtotal, the table's expression, is empty until then), with the totals the grid's KeyUp gives, as with Enter.
        If e.RowIndex = Order_DetailsDataGridView.NewRowIndex AndAlso Order_DetailsDataGridView.Columns(e.ColumnIndex).Name = "UserCode_Orders" Then
            ' The posted delegate runs after the current key handling is over, and by then the
            ' grid has added a new row below the typed one. The typed row's index is then less
            ' than NewRowIndex. If it is not, the row was never committed and nothing is done.
            BeginInvoke(Sub()
                            If e.RowIndex >= Order_DetailsDataGridView.NewRowIndex Then Return
                            ' The re-entered call now passes the new-row test and takes the normal
                            ' lookup path for the same cell.
                            Order_DetailsDataGridView_CellValueChanged(sender, e)
                            ' The current cell is saved because ResetBindings can move the grid's
                            ' current cell. It is put back right after the reset.
                            Dim 格 = Order_DetailsDataGridView.CurrentCellAddress
                            ' Only a line that received a numeric ProductID is committed and
                            ' rebound. A line marked for removal is left to the deferred removal.
                            If IsNumeric(Order_DetailsDataGridView("ProductID_Orders", e.RowIndex).Value) Then Order_DetailsBindingSource.EndEdit() : Order_DetailsBindingSource.ResetBindings(False) : Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(格.X, 格.Y)
                            Orders_Ptotal()
                            If TaxTypeComboBox.SelectedIndex = 1 Or TaxTypeComboBox.SelectedIndex = 2 Then tax_Ptotal()
                        End Sub)
            Exit Sub
        End If
        ' The last grid row is the uncommitted new row: with 5 rows, index 4 is skipped here and
        ' handled only by the deferred path above.
        If e.RowIndex = Order_DetailsDataGridView.RowCount - 1 Then Exit Sub
        ' 开的单退货的时候 不弹出产品列表
        If StatusComboBox.SelectedIndex <> 0 Then Exit Sub

        Try
            ' The check runs before the flag is consumed below, so a cleared code, or a cell that
            ' cannot be read, removes the line in this same event.
            If Order_DetailsDataGridView.Rows(e.RowIndex).Cells("UserCode_Orders").Value = Nothing Then cancel_row = True
        Catch ex As Exception
            cancel_row = True
        End Try

        ' cancel_row is set by a failed read above or by the not-found branch of an earlier event.
        ' It is consumed here, and reset before the removal, so one flag removes exactly one row and
        ' then moves the cursor down.
        Try
            If cancel_row Then
                Try
                    cancel_row = False
                    ' The line is removed once the key's move is over, as DataError does (removed inside Enter's commit, Mono's
                    ' grid moved its current cell, committed the row again and came back here: a stack overflow ended the program).
                    稍后删除行(e.RowIndex)
                    ' The queued Down key takes the caret off the line that is about to be
                    ' removed, so typing continues on the next row.
                    SendKeys.Send("{Down}") '开单已经停止输入的时候
                Catch ex As Exception

                End Try

                ' No lookup follows a removal.
                Exit Sub
            End If
        Catch
        End Try


        ' Set when the typed code starts with '-'. The filled line's quantity then becomes -1
        ' further down.
        Dim BarCodeWeight As Boolean
        BarCodeWeight = False


        If Order_DetailsDataGridView.Columns(e.ColumnIndex).Name = "UserCode_Orders" Then

            LabelMSG.Visible = False

            Dim CodigoCode As String
            CodigoCode = Order_DetailsDataGridView.Rows(e.RowIndex).Cells("UserCode_Orders").Value()

            ' An empty code leaves the line as it is: no lookup and no removal mark.
            If CodigoCode.Length = 0 Then Exit Sub
            '键入是空白的时候 无法往下继续。

            If CodigoCode.Length = 0 Then Exit Sub

            ' Number typed after a leading '+' or '-'. It stays 0 when the setting is off, when
            ' there is no sign, or when the rest does not convert; for example "+12.5" gives 12.5.
            Dim KeyQuantity As Double
            KeyQuantity = 0
            '有一些货号从秤上读取时候，重量是在货号后面的。此时根据重量开单，自动添加数量。
            If My.Settings.Todo1002 Then
                Dim KKkkkk As String
                ' Substring(0, 1) cannot fail here, because the empty code has already returned.
                KKkkkk = CodigoCode.Substring(0, 1)
                If KKkkkk = "+" Then
                    Try
                        KeyQuantity = CodigoCode.Substring(1, CodigoCode.Length - 1)
                    Catch ex As Exception

                    End Try

                    CodigoCode = "0"
                ElseIf KKkkkk = "-" Then
                    BarCodeWeight = True

                    Try
                        KeyQuantity = CodigoCode.Substring(1, CodigoCode.Length - 1)
                    Catch ex As Exception

                    End Try

                    CodigoCode = "0"
                End If
            End If


            ' Mono's products grid shows no rows filled while bound: it is bound again after the fill.
            ProductsDataGridView.DataSource = Nothing
            ' The same code is passed for all three parameters of the query. Row 0 of
            ' ProductsDataGridView is the product used by every read below.
            Me.ProductsTableAdapter.FillByQuareLia(Me.JalvitiaDataSet.Products, CodigoCode, CodigoCode, CodigoCode)
            ProductsDataGridView.DataSource = ProductsBindingSource


            ' The count label's text is compared as a number. Zero matches go to the not-found
            ' branch at the end.
            If ToolStripLabelFindCount.Text >= 1 Then
                ' And evaluates both sides. With two or more matches and the setting on, the typed
                ' line is dropped and the user picks the product from FormProduct, which is
                ' searched with the same code before it is shown modally.
                If My.Settings.ShowPListWhen2SameBarcode And ToolStripLabelFindCount.Text > 1 Then
                    Order_DetailsDataGridView.Rows.RemoveAt(e.RowIndex)
                    SendKeys.Send("{Down}") '开单有选择过1个就不弹出
                    FormProduct.Orders_Format = "FormOrders_Style2"
                    FormProduct.TextBoxFind.Text = CodigoCode
                    FormProduct.ButtonFind.PerformClick()

                    FormProduct.ShowDialog()
                    ' ShowDialog blocks until FormProduct is hidden; Close is called afterwards.
                    FormProduct.Close()
                Else

                    填充中 = True
                    ' Any exception during the fill removes the line and moves down, just as the
                    ' not-found path does. 填充中 is cleared after the Try in both cases.
                    Try

                        With Order_DetailsDataGridView.Rows(e.RowIndex)
                            .Cells("ID").Value = OrderIDTextBox.Text 'Order ID
                            Try
                                ' This only warns, without blocking the line, when the stock is
                                ' below the quantity already on the line. A comparison that
                                ' throws, for example on an empty cell, is ignored.
                                If My.Settings.OrderCheckStock And (ProductsDataGridView.Rows(0).Cells("UnitsInStock").Value < .Cells("Quantity_Orders").Value) Then
                                    MsgBox("库存小于当前开单数量" & CRLF & CRLF & " 当前库存: " & ProductsDataGridView.Rows(0).Cells("UnitsInStock").Value)
                                End If
                            Catch ex As Exception

                            End Try


                            ' A missing tax value is set to "0.16" in the products grid itself
                            ' before it is copied to the line.
                            If ProductsDataGridView.Rows(0).Cells("Tax888").Value Is Nothing Then
                                ProductsDataGridView.Rows(0).Cells("Tax888").Value = "0.16"
                            End If
                            ' Tax is copied outside any Try, so a failure here goes to the outer
                            ' Catch and removes the line.
                            .Cells("Tax").Value = ProductsDataGridView.Rows(0).Cells("Tax888").Value
                            Try
                                .Cells("SupplierID_Orders").Value = ProductsDataGridView.Rows(0).Cells("SupplierID").Value 'supplier id
                                .Cells("BarCode_Orders2").Value = ProductsDataGridView.Rows(0).Cells("BarCode").Value 'barcode2
                            Catch ex As Exception

                            End Try

                            ' Writing this cell raises CellValueChanged again for the same cell
                            ' whenever the stored code differs from the typed one; that nested
                            ' event is ignored while the line is being filled. If reading BarCode
                            ' fails, UserCode is used instead.
                            Try
                                If My.Settings.OrderUseBarCode = True Then
                                    .Cells("UserCode_Orders").Value = ProductsDataGridView.Rows(0).Cells("BarCode").Value 'user code
                                Else
                                    .Cells("UserCode_Orders").Value = ProductsDataGridView.Rows(0).Cells("UserCode").Value 'user code
                                End If
                            Catch ex As Exception
                                .Cells("UserCode_Orders").Value = ProductsDataGridView.Rows(0).Cells("UserCode").Value 'user code
                            End Try



                            Try
                                ' Characters of CRLF are trimmed from both ends of the name before
                                ' it is copied. A name that cannot be trimmed is kept as it is.
                                ProductsDataGridView.Rows(0).Cells("ProductName").Value = ProductsDataGridView.Rows(0).Cells("ProductName").Value.Trim(CRLF.ToCharArray())

                            Catch ex As Exception

                            End Try

                            Try
                                If My.Settings.Todo1003 Then
                                    If KeyQuantity <> 0 Then
                                        ' The name is built from the typed amount: 5 gives
                                        ' "Articulo 5 " plus the default currency setting, and 0.5
                                        ' gives "Articulo 50 Cents".
                                        If KeyQuantity > 1 Then
                                            ProductsDataGridView.Rows(0).Cells("ProductName").Value = "Articulo " & KeyQuantity & " " & My.Settings.Sys_Default_Currency
                                        Else
                                            ProductsDataGridView.Rows(0).Cells("ProductName").Value = "Articulo " & (KeyQuantity * 100) & " Cents"
                                        End If
                                    End If
                                End If
                            Catch ex As Exception

                            End Try


                            .Cells("ProductName_Orders").Value = ProductsDataGridView.Rows(0).Cells("ProductName").Value 'product name
                            ' ProductID_Orders is what the deferred path tests with IsNumeric
                            ' before committing the row.
                            .Cells("ProductID_Orders").Value = ProductsDataGridView.Rows(0).Cells("ProductID").Value
                            Try
                                ' The discount is copied only when it is present and non-zero.
                                ' Otherwise, or when the check throws, the order cell is set to
                                ' "0".
                                If (ProductsDataGridView.Rows(0).Cells("Discount").Value Is Nothing = False) And (ProductsDataGridView.Rows(0).Cells("Discount").Value <> 0) Then
                                    .Cells("Discount_Orders").Value = ProductsDataGridView.Rows(0).Cells("Discount").Value 'Discount
                                Else
                                    .Cells("Discount_Orders").Value = "0" 'Discount
                                End If
                            Catch
                                .Cells("Discount_Orders").Value = "0" 'Discount
                            End Try


                            '开单不显示产品价格
                            If 以下产品不显示价格ToolStripMenuItem.Checked Then
                                ' Prices are hidden for this order, so the line is priced 0
                                ' whatever the product holds.
                                .Cells("UnitPrice_Orders").Value = 0
                            Else
                                If My.Settings.Todo1002 And (KeyQuantity <> 0) Then
                                    ' The typed number replaces the product's first price, so
                                    ' "+3.5" prices the line at 3.5. Only the first-price path
                                    ' below reads that value.
                                    ProductsDataGridView.Rows(0).Cells("UnitPrice").Value = KeyQuantity
                                End If

                                If 使用价格2ToolStripMenuItem.Checked = False Then ''开单时候价格上是卖价 销售单位价
                                    ' A zero price asks the user for one. InputBox returns an
                                    ' empty string on Cancel, and that string is what gets
                                    ' written.
                                    If ProductsDataGridView.Rows(0).Cells("UnitPrice").Value = 0 Then
                                        ProductsDataGridView.Rows(0).Cells("UnitPrice").Value = _
InputBox("商品: " & .Cells("ProductName_Orders").Value & " 销售价为空，" & Chr(10) & Chr(13) & "请输入价格" & vbNewLine & _
"Articulos: " & .Cells("ProductName_Orders").Value & " Precio no valido，" & Chr(10) & Chr(13) & "请输入价格", "销售价格", "0")
                                        ' The entered price is saved to the database for the
                                        ' product ID. This is skipped when the lookup code was "0"
                                        ' or when OrdersVarioProductNoUpdate is set.
                                        If (CodigoCode <> "0") And (My.Settings.OrdersVarioProductNoUpdate = False) Then
                                            Me.ProductsTableAdapter.UpdateUnitPriceQuery(ProductsDataGridView.Rows(0).Cells("UnitPrice").Value, .Cells("ProductID_Orders").Value) 'unitprice
                                        End If

                                    End If
                                    .Cells("UnitPrice_Orders").Value = ProductsDataGridView.Rows(0).Cells("UnitPrice").Value 'unitprice
                                Else
                                    '开单时候 price 上是  UnitPrice2
                                    If ProductsDataGridView.Rows(0).Cells("UnitPrice2").Value = 0 Then
                                        ' The second-price prompt offers the product's UnitPrice1
                                        ' as its default.
                                        ProductsDataGridView.Rows(0).Cells("UnitPrice2").Value = _
InputBox("商品: " & .Cells("ProductName_Orders").Value & " 销售价2为空，" & Chr(10) & Chr(13) & "请输入价格", "销售价格", ProductsDataGridView.Rows(0).Cells("UnitPrice1").Value)
                                        If (CodigoCode <> "0") And (My.Settings.OrdersVarioProductNoUpdate = False) Then
                                            ' The same save rule as for the first price applies,
                                            ' using UnitPrice2Query.
                                            Me.ProductsTableAdapter.UpdateUnitPrice2Query(ProductsDataGridView.Rows(0).Cells("UnitPrice2").Value, .Cells("ProductID_Orders").Value) 'unitprice
                                        End If
                                    End If

                                    .Cells("UnitPrice_Orders").Value = ProductsDataGridView.Rows(0).Cells("UnitPrice2").Value

                                End If
                            End If


                            '进货价格插入开单
                            .Cells("PricePurchase_Orders").Value = ProductsDataGridView.Rows(0).Cells("PricePurchase").Value 'priceind

                            ' Label1 shows the product name and the line price, formatted by
                            ' FormatNumber_BuyDiamelBits.
                            Label1.Text = .Cells("ProductName_Orders").Value & vbCrLf & "Precio: " & FormatNumber_BuyDiamelBits(.Cells("UnitPrice_Orders").Value)

                            Try
                                If My.Settings.ProductNoInportImage Then

                                    Try

                                        '路径不存在就使用bakup文件夹内的
                                        Dim ImagePatch As String
                                        ' The default folder is Bakup\Photo under AppPath. A
                                        ' non-empty ProductsPicPath replaces it.
                                        ImagePatch = AppPath & "\Bakup\Photo\"
                                        If My.Settings.ProductsPicPath.Length > 0 Then
                                            ImagePatch = My.Settings.ProductsPicPath & "\"
                                        End If

                                        Dim Code_Product As String
                                        Dim Code_Bracode As String
                                        Dim Code_Supplyid As String
                                        Dim PrictureAddress As String
                                        ' These reads take the grid's current row, not e.RowIndex.
                                        Code_Product = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value
                                        Code_Bracode = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("BarCode_Orders").Value
                                        Code_Supplyid = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("SupplierID_Order").Value & "\"
                                        ' Example: code A12 gives folder\A12.jpg. With the barcode
                                        ' and supplier settings both on, the path becomes
                                        ' folder\<supplier>\<barcode>.jpg.
                                        PrictureAddress = ImagePatch & Code_Product & ".jpg"
                                        If My.Settings.ProductNoInportImageUseBracode Then
                                            If My.Settings.ProductNoInportImageUseSupplyID Then
                                                PrictureAddress = ImagePatch & Code_Supplyid & Code_Bracode & ".jpg"
                                            Else
                                                PrictureAddress = ImagePatch & Code_Bracode & ".jpg"
                                            End If
                                        Else
                                            If My.Settings.ProductNoInportImageUseSupplyID Then
                                                PrictureAddress = ImagePatch & Code_Supplyid & Code_Product & ".jpg"
                                            End If
                                        End If
                                        Dim blnFileExists As Boolean
                                        blnFileExists = My.Computer.FileSystem.FileExists(PrictureAddress)
                                        If blnFileExists Then
                                            PictureBox2.Visible = True
                                            ' The old image is disposed only after the new one is
                                            ' assigned. Image.FromFile keeps its file open while
                                            ' the image lives.
                                            Dim oldImage As Image = PictureBox2.Image
                                            PictureBox2.Image = Image.FromFile(PrictureAddress)
                                            If oldImage IsNot Nothing Then oldImage.Dispose()
                                        Else
                                            PictureBox2.Visible = False
                                        End If

                                    Catch ex As Exception
                                        ' Any failure in building or loading the path hides the
                                        ' picture instead of stopping the fill.
                                        PictureBox2.Visible = False
                                    End Try


                                End If
                            Catch

                            End Try


                            If BarCodeWeight = True Then
                                ' A '-' entry sets the quantity to -1.
                                .Cells("Quantity_Orders").Value = -1
                            End If

                            Try
                                If My.Settings.DoubleUnits Then
                                    If ProductsDataGridView.Rows(0).Cells("QuantityPerUnit").Value Is Nothing Then
                                        ProductsDataGridView.Rows(0).Cells("QuantityPerUnit").Value = "1"
                                    End If
                                    .Cells("QuantityPerUnit_Orders").Value = ProductsDataGridView.Rows(0).Cells("QuantityPerUnit").Value ' unitsPer unit
                                    ' When the packages column is visible and holds 1, the
                                    ' quantity becomes the units per package; for example, 12 per
                                    ' box gives quantity 12. The three-unit block runs after this
                                    ' one, so its quantity wins when both apply.
                                    If .Cells("bultos_orders").Value = 1 And Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                        .Cells("Quantity_Orders").Value = ProductsDataGridView.Rows(0).Cells("QuantityPerUnit").Value
                                    End If
                                End If

                                ' Same rule for the second unit level: a missing QuantityPerUnit2
                                ' becomes "1", and a visible Bultos2nd of 1 sets the quantity to
                                ' it.
                                If My.Settings.Use3Units Then
                                    If ProductsDataGridView.Rows(0).Cells("QuantityPerUnit2").Value Is Nothing Then
                                        ProductsDataGridView.Rows(0).Cells("QuantityPerUnit2").Value = "1"
                                    End If
                                    .Cells("QuantityPerUnit2nd").Value = ProductsDataGridView.Rows(0).Cells("QuantityPerUnit2").Value
                                    If .Cells("Bultos2nd").Value = 1 And Order_DetailsDataGridView.Columns("Bultos2nd").Visible = True Then
                                        .Cells("Quantity_Orders").Value = ProductsDataGridView.Rows(0).Cells("QuantityPerUnit2").Value
                                    End If
                                End If

                            Catch

                            End Try

                            ' One unit and no discount unless given: the line's subtotal is taken from them.
                            If Not IsNumeric(.Cells("Quantity_Orders").Value) Then .Cells("Quantity_Orders").Value = 1
                            ' A non-numeric quantity or discount here would leave the table's
                            ' subtotal expression without a value.
                            If Not IsNumeric(.Cells("Discount_Orders").Value) Then .Cells("Discount_Orders").Value = 0

                            ' Clearing the flag after a successful fill keeps the next event from
                            ' removing a valid line.
                            cancel_row = False

                        End With
                    Catch ex As Exception
                        '跳到下一格
                        Order_DetailsDataGridView.Rows.RemoveAt(e.RowIndex)
                        ' The line whose fill failed is removed at once, not deferred, and the
                        ' Down key moves past it.
                        SendKeys.Send("{Down}") ' 这个是用户按回车键之后 奇怪禁止这样操作了之后 输如货号的时候3秒才能输入数量 很是麻烦

                    End Try
                    填充中 = False

                    If My.Settings.Language = "es-ES" Then
                        ' Even after a fill, two or more matches warn that the first product was
                        ' used.
                        If ToolStripLabelFindCount.Text > 1 Then
                            MsgBox("codico no vale")
                        End If

                    Else
                        If ToolStripLabelFindCount.Text > 1 Then
                            MsgBox("请注意，该号码存在多个产品。系统选择第一个号码对定的产品。")
                        End If

                    End If

                End If

                ' Cursor moves happen only when id_from_nemu holds a value, and it is cleared
                ' afterwards. Queued keystrokes run in order after this handler returns.
                If id_from_nemu Is Nothing = False Then
                    ' In descending order a single Down is sent and id_from_nemu is kept.
                    If orderByDenssen1 Then '降序排列的时候
                        SendKeys.Send("{Down}")
                        Exit Sub
                    End If
                    If My.Settings.Quantity Then
                        ' The Quantity, UnitPrice and Discount settings are checked in that order,
                        ' and the first that is on picks the keystroke sequence.
                        SendKeys.Send("{Right}")
                        If Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then
                        Else

                        End If
                    ElseIf My.Settings.UnitPrice Then
                        SendKeys.Send("{Tab}") 'appear unit price (use by problems when String units pers pr not correct)
                        SendKeys.Send("{Up}")
                        SendKeys.Send("{Tab}") 'appear unit price (use by problems when String units pers pr not correct)
                    ElseIf My.Settings.Discount Then
                        SendKeys.Send("{Tab}") 'appear unit price (use by problems when String units pers pr not correct)
                        SendKeys.Send("{Tab}") 'appear unit price (use by problems when String units pers pr not correct)
                        SendKeys.Send("{Up}")
                        SendKeys.Send("{Tab}") 'appear unit price (use by problems when String units pers pr not correct)
                    Else
                        SendKeys.Send("{Down}")
                    End If
                    ' Reset so that only the next lookup it was set for moves the cursor this way.
                    id_from_nemu = Nothing
                    Exit Sub
                End If

            Else
                '没有找到此货号 删除开单中的这一行
                'CellValueChanged 是cell 改变的时候，改变前的cell 是空白的时候。

                cancel_row = True

                ' The line stays for now. cancel_row, set above, makes the next event that reaches
                ' the flag check remove its row and move down.
                If My.Settings.Language = "es-ES" Then
                    MsgBox("no hay este codico！")
                Else
                    MsgBox("没有这个号码！CellValueChanged")
                End If

            End If

        End If

    End Sub

    ''' <summary>True while a product fills its line: the line's own writes are not looked up again.</summary>
    Private 填充中 As Boolean


End Class
End Namespace
