' After a cell edit in the order-lines grid, the code recomputes the linked quantity and
' package-count columns, moves the cursor with queued keystrokes, and passes the edited line to
' SendSerialData. Orders_Ptotal sums quantities, subtotals and profits into total_Quantity,
' total_price and total_TextBoxProfits. tax_Ptotal then splits each line into base, tax and
' tax-included amounts according to TaxTypeComboBox. Its cases 0, 3 and 4 display total_price, so
' they show whatever Orders_Ptotal last left there. Cell formatting tints negative quantities and
' positive discounts, and a key filter limits what reaches the price and quantity cells. Nearly
' every step swallows its exceptions, so a failing step is skipped silently instead of raising an
' error.
Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Defaults to False. It is read only in the user-code branch of the cell-end-edit handler, and
    ''' there only when the Quantity setting is off.
    ''' </summary>
    Dim orderByJalvovia1 As Boolean

#Region "label leave"

    ''' <summary>
    ''' Runs when a cell edit ends. The Select on the edited column's name either recomputes the
    ''' linked quantity and package columns or only queues cursor moves, and then the edited row
    ''' goes to SendSerialData. Keys passed to SendKeys.Send are queued and handled after this
    ''' handler returns, so all the Sends in one pass add up to a single cursor move.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        ' Windows' grid raises its KeyUp for the Enter that ends a code typed into the new row, and the KeyUp gives the
        ' totals; Mono's raises none for a key typed into a cell: the KeyUp runs once the key's move is over, the line committed.
        BeginInvoke(Sub() Order_DetailsDataGridView_KeyUp(sender, New KeyEventArgs(Keys.Enter)))
        Try
            ' If there is no current cell this throws and the outer Catch skips all navigation,
            ' but the serial send below still runs.
            Select Case Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name
                Case "UserCode_Orders"

                    Try
                        Dim userCode As String = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value
                        If userCode IsNot Nothing Then

                            ' With the Quantity setting on, the cursor goes one column right. It
                            ' also goes up one row unless the current row is the grid's last row.
                            If My.Settings.Quantity Then
                                SendKeys.Send("{Right}")
                                Try
                                    If Not Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then
                                        SendKeys.Send("{Up}")
                                    End If
                                Catch ex As Exception

                                End Try
                            Else
                                ' When orderByJalvovia1 is set, the cursor only steps down, and
                                ' the unit-price and discount jumps below are skipped.
                                If orderByJalvovia1 = True Then
                                    SendKeys.Send("{Down}")
                                    Exit Sub
                                End If

                                ' Only one of the two jumps runs, and UnitPrice wins when both
                                ' settings are on. The Discount path sends one extra Tab first, so
                                ' it lands one column further right.
                                If My.Settings.UnitPrice Then
                                    SendKeys.Send("{Tab}")
                                    SendKeys.Send("{Up}")
                                    SendKeys.Send("{Tab}")
                                ElseIf My.Settings.Discount Then
                                    SendKeys.Send("{Tab}")
                                    SendKeys.Send("{Tab}")
                                    SendKeys.Send("{Up}")
                                    SendKeys.Send("{Tab}")
                                End If
                            End If

                        End If
                    Catch ex As Exception

                        ' If reading the code throws, the cursor goes up one row and one column
                        ' right.
                        SendKeys.Send("{Up}")
                        SendKeys.Send("{Right}")
                    End Try
                Case "Bultos2nd"
                    ' When the Bultos2nd column is hidden, nothing is recomputed and no keys are
                    ' sent.
                    If Not Order_DetailsDataGridView.Columns("Bultos2nd").Visible Then
                        Exit Select
                    End If

                    ' The package count is read as a Double, so a fractional count is kept. The quantity
                    ' becomes packages times the second per-unit size, for example 3 × 12 = 36.
                    ' The other package column is then derived from it: 36 / 6 = 6.
                    Dim bultos2ndValue As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Bultos2nd").Value
                    Dim perUnit2nd As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("QuantityPerUnit2nd").Value

                    ' Quantity is written only when it differs from the product, so an unchanged
                    ' value is not reassigned. The comparison is late-bound, between the cell's
                    ' Object value and a Double.
                    If Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value <> bultos2ndValue * perUnit2nd Then
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = bultos2ndValue * perUnit2nd
                    End If

                    Dim perUnitOrders As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("QuantityPerUnit_Orders").Value

                    ' A zero QuantityPerUnit_Orders gives Infinity or NaN in Double division
                    ' rather than an exception, and that result is written into the cell.
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("bultos_orders").Value = bultos2ndValue * perUnit2nd / perUnitOrders

                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")

                Case "bultos_orders"
                    If Not Order_DetailsDataGridView.Columns("bultos_orders").Visible Then
                        Exit Select
                    End If
                    ' This is the reverse of the Bultos2nd case. Quantity becomes packages times
                    ' QuantityPerUnit_Orders, and Bultos2nd is derived from it: 2 × 12 = 24 units,
                    ' then 24 / 6 = 4. Bultos2nd is written even when that column is hidden.
                    Dim bultos As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("bultos_orders").Value
                    Dim QuantityPerUnit As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("QuantityPerUnit_Orders").Value
                    If Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value <> bultos * QuantityPerUnit Then
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = bultos * QuantityPerUnit
                    End If


                    Dim perUnit2nd As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("QuantityPerUnit2nd").Value

                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Bultos2nd").Value = bultos * QuantityPerUnit / perUnit2nd

                    ' Three Lefts here, against two in the Bultos2nd case.
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")

                Case "Quantity_Orders"

                    Try
                        ' And does not short-circuit, so the stock comparison runs even with
                        ' OrderCheckStock off. Stock is read from the first row of
                        ' ProductsDataGridView. If that grid is empty or the value can't be
                        ' compared, the check throws and only the warning is skipped. The message
                        ' says stock is below the quantity ordered and shows the current stock.
                        If My.Settings.OrderCheckStock = True And ProductsDataGridView.Rows(0).Cells("UnitsInStock").Value < Order_DetailsDataGridView.CurrentCell.Value Then
                            MsgBox("库存小于当前开单数量" & CRLF & CRLF & " 当前库存: " & ProductsDataGridView.Rows(0).Cells("UnitsInStock").Value)
                        End If
                    Catch ex As Exception

                    End Try

                    ' These keys combine with the Lefts sent further down. Without Discount and
                    ' with both package columns visible, the cursor gets 4 + 3 + 1 + 1 = 9 Lefts
                    ' in all.
                    If My.Settings.Discount Then
                        SendKeys.Send("{Tab}")
                        SendKeys.Send("{Up}")
                    Else
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")
                    End If
                    ' With bultos_orders hidden, only the first group of keys is sent and no
                    ' package count is derived.
                    If Not Order_DetailsDataGridView.Columns("bultos_orders").Visible Then
                        Exit Select
                    End If
                    ' The quantity is read as a Double, and the package count may be fractional:
                    ' 30 units / 12 per package = 2.5.
                    Dim Quantity As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value
                    Dim QuantityPerUnit__Orders As Double = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("QuantityPerUnit_Orders").Value
                    ' Only bultos_orders is derived here; Bultos2nd keeps its old value after a
                    ' quantity edit.
                    If Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("bultos_orders").Value <> Quantity / QuantityPerUnit__Orders Then
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("bultos_orders").Value = Quantity / QuantityPerUnit__Orders
                    End If
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    If Order_DetailsDataGridView.Columns("Bultos2nd").Visible Then
                        SendKeys.Send("{Left}")
                    End If
                    If Order_DetailsDataGridView.Columns("bultos_orders").Visible Then
                        SendKeys.Send("{Left}")
                    End If
                Case "ProductName_Orders"
                    ' Three Lefts plus one for each visible package column, so three to five in
                    ' all.
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    If Order_DetailsDataGridView.Columns("Bultos2nd").Visible Then
                        SendKeys.Send("{Left}")
                    End If

                    If Order_DetailsDataGridView.Columns("bultos_orders").Visible Then
                        SendKeys.Send("{Left}")
                    Else
                        Exit Select
                    End If
                Case Else

                    ' Any other column gets three Lefts, or seven when bultos_orders is visible.
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    If Order_DetailsDataGridView.Columns("bultos_orders").Visible Then
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Left}")

                    End If

            End Select

        Catch ex As Exception
        End Try

        ' Uses e.RowIndex, the row whose edit ended, so the values sent belong to the edited line.
        ' Any failure here is swallowed and nothing is sent.
        Try
            With Order_DetailsDataGridView.Rows(e.RowIndex)
                SendSerialData(.Cells("ProductName_Orders").Value, .Cells("UnitPrice_Orders").Value, .Cells("Quantity_Orders").Value)
            End With
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Splits each line's Subtotal_Orders into PriceBase, TaxC and PriceIncTax according to
    ''' TaxTypeComboBox.SelectedIndex, and sums them into BaseTotal, TaxTotal and Total. It then
    ''' fills the labels and text boxes. Cases 0, 3 and 4 display total_price and total_Quantity, so
    ''' Orders_Ptotal has to run first for those labels to be current.
    ''' </summary>
    Sub tax_Ptotal()
        Try
            ' When the grid is read-only, every total, label and text box keeps its previous
            ' value.
            If Order_DetailsDataGridView.ReadOnly = True Then Exit Sub

            TaxTotal = 0
            BaseTotal = 0

            Total = 0

            For RowV = 0 To Order_DetailsDataGridView.RowCount - 1
                Try
                    Try
                        ' A missing or zero rate becomes 0.16, and so does any rate whose test
                        ' throws. The rate is stored as text and converted to Double on the next
                        ' lines.
                        If Order_DetailsDataGridView.Rows(RowV).Cells("Tax").Value Is Nothing Or Order_DetailsDataGridView.Rows(RowV).Cells("Tax").Value = 0 Then
                            Order_DetailsDataGridView.Rows(RowV).Cells("Tax").Value = "0.16"

                        End If
                    Catch ex As Exception
                        Order_DetailsDataGridView.Rows(RowV).Cells("Tax").Value = "0.16"

                    End Try
                    Dim taxRate As Double = Order_DetailsDataGridView.Rows(RowV).Cells("Tax").Value
                    Dim subtotal As Double = Order_DetailsDataGridView.Rows(RowV).Cells("Subtotal_Orders").Value
                    Select Case TaxTypeComboBox.SelectedIndex
                        ' Case 0 hides the rate column and copies the subtotal unchanged into all
                        ' three amount columns.
                        Case 0
                            Order_DetailsDataGridView.Columns("Tax").Visible = False
                            Try
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value = subtotal
                            Catch ex As Exception
                            End Try

                        ' Case 1 adds tax on top of the subtotal: 100 at 0.16 gives 116
                        ' tax-included, 16 tax and 100 base.
                        Case 1
                            Order_DetailsDataGridView.Columns("Tax").Visible = True
                            Try
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value = subtotal * (1 + taxRate)
                                Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value = subtotal * taxRate
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value = subtotal
                            Catch ex As Exception
                            End Try
                        ' Case 2 takes tax out of a tax-included subtotal: 116 at 0.16 gives a
                        ' base of 116 / 1.16 = 100 and tax of 16.
                        Case 2
                            Order_DetailsDataGridView.Columns("Tax").Visible = True
                            Try
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value = subtotal - (subtotal / (1 + taxRate))
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value = subtotal / (1 + taxRate)

                            Catch ex As Exception
                            End Try
                        ' Cases 3 and 4 copy the subtotal like case 0 but leave the rate column's
                        ' visibility as it was.
                        Case 3
                            Try
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value = subtotal
                            Catch ex As Exception
                            End Try
                        Case 4
                            Try
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value = subtotal
                                Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value = subtotal
                            Catch ex As Exception
                            End Try
                    End Select
                    ' If a row throws partway through, only the sums already added before the
                    ' failure count for it.
                    BaseTotal += Order_DetailsDataGridView.Rows(RowV).Cells("PriceBase").Value

                    TaxTotal += Order_DetailsDataGridView.Rows(RowV).Cells("TaxC").Value

                    Total += Order_DetailsDataGridView.Rows(RowV).Cells("PriceIncTax").Value

                Catch ex As Exception

                End Try

            Next
            ' Cases 0, 3 and 4 zero the three tax boxes and show total_price as the subtotal.
            ' Cases 1 and 2 show the summed Total in both the subtotal label and the tax-included
            ' box.
            Select Case TaxTypeComboBox.SelectedIndex
                Case 0 'Precio no incluye impuesto (neto)
                    QuantityTotalLabel1.Text = total_Quantity
                    SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(total_price)
                    TextBoxPriceIncTax.Text = 0
                    TextBoxTax.Text = 0
                    TextBoxBase.Text = 0
                Case 1 'Precio No incluye Impuesto
                    QuantityTotalLabel1.Text = total_Quantity
                    TextBoxTax.Text = FormatNumber_BuyDiamelBits(TaxTotal)
                    TextBoxBase.Text = FormatNumber_BuyDiamelBits(BaseTotal)
                    SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(Total)
                    TextBoxPriceIncTax.Text = FormatNumber_BuyDiamelBits(Total)
                Case 2 'Precio incluye Impuesto
                    QuantityTotalLabel1.Text = total_Quantity
                    TextBoxTax.Text = FormatNumber_BuyDiamelBits(TaxTotal)
                    TextBoxBase.Text = FormatNumber_BuyDiamelBits(BaseTotal)
                    SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(Total)
                    TextBoxPriceIncTax.Text = FormatNumber_BuyDiamelBits(Total)
                Case 3

                    QuantityTotalLabel1.Text = total_Quantity
                    SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(total_price)
                    TextBoxPriceIncTax.Text = 0
                    TextBoxTax.Text = 0
                    TextBoxBase.Text = 0
                Case 4
                    QuantityTotalLabel1.Text = total_Quantity
                    SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(total_price)
                    TextBoxPriceIncTax.Text = 0
                    TextBoxTax.Text = 0
                    TextBoxBase.Text = 0
            End Select
            If CheckBoxAttachTax.Checked Then
                ' The attached charge is 4% of the base box's text: a base of 100 adds 4, and the
                ' subtotal becomes Total + 4. In cases 0, 3 and 4 the base box holds 0, so the
                ' charge is 0, but the subtotal label still switches from total_price to Total.
                Dim attachtax As Double = TextBoxBase.Text * 0.04
                TextBoxAttachTax.Text = FormatNumber_BuyDiamelBits(attachtax)
                SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(Total + attachtax)
            Else
                TextBoxAttachTax.Text = "0.00"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sums quantity, subtotal and profit over all rows into total_Quantity, total_price and
    ''' total_TextBoxProfits, which tax_Ptotal later reads. The local Total holds one row's subtotal
    ''' and shadows the Total that tax_Ptotal uses, which this method leaves alone.
    ''' </summary>
    Private Sub Orders_Ptotal()

        Try
            Dim quant As Double
            Dim Total As Double
            Dim Profits As Double
            total_price = 0
            total_Quantity = 0
            total_discunt = 0
            total_TextBoxProfits = 0

            For RowV1 = 0 To Order_DetailsDataGridView.RowCount - 1
                ' CDbl turns an empty (Nothing) cell into 0 but throws on DBNull or non-numeric
                ' text. All reads and the TotalFormat write come before the sums, so a failing row
                ' adds nothing.
                Try
                    quant = CDbl(Order_DetailsDataGridView.Rows(RowV1).Cells("Quantity_Orders").Value)
                    Total = CDbl(Order_DetailsDataGridView.Rows(RowV1).Cells("Subtotal_Orders").Value)
                    Profits = CDbl(Order_DetailsDataGridView.Rows(RowV1).Cells("Profits").Value)
                    Order_DetailsDataGridView.Rows(RowV1).Cells("TotalFormat").Value = Total
                    total_Quantity += quant
                    total_price += Total
                    total_TextBoxProfits += Profits
                Catch ex As Exception

                End Try
            Next
            ' The purchase total is sales minus profit: subtotals of 100 + 50 = 150 with profits
            ' of 30 show 120.
            TextBoxPuchaseTotal.Text = FormatNumber_BuyDiamelBits(total_price - total_TextBoxProfits)
            TextBoxProfits.Text = FormatNumber_BuyDiamelBits(total_TextBoxProfits)
            QuantityTotalLabel1.Text = total_Quantity
            SubtotalLabel1.Text = FormatNumber_BuyDiamelBits(total_price)
            ' The order date is filled with today's date only when the label is empty, so an
            ' existing date is kept.
            If OrderDateLabel1.Text = "" Then
                OrderDateLabel1.Text = Now.Date
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs as cells are painted. A negative quantity shows pink, and red when selected; a positive
    ''' discount shows light pink either way. A value that can't be compared throws and keeps the
    ''' default style.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Order_DetailsDataGridView.CellFormatting
        If e.ColumnIndex = Order_DetailsDataGridView.Columns("Quantity_Orders").Index = True Or e.ColumnIndex = Order_DetailsDataGridView.Columns("Quantity_Orders").Index = True Then
            Try
                If Order_DetailsDataGridView.Rows(e.RowIndex).Cells("Quantity_Orders").Value < 0 Then
                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Red
                    e.CellStyle.SelectionForeColor = Color.Black

                End If
            Catch ex As System.Exception

            End Try
        End If
        If e.ColumnIndex = Order_DetailsDataGridView.Columns("Discount_Orders").Index = True Or e.ColumnIndex = Order_DetailsDataGridView.Columns("Discount_Orders").Index = True Then
            Try
                If Order_DetailsDataGridView.Rows(e.RowIndex).Cells("Discount_Orders").Value > 0 Then
                    e.CellStyle.BackColor = Color.LightPink
                    e.CellStyle.SelectionBackColor = Color.LightPink
                    e.CellStyle.SelectionForeColor = Color.Black

                End If
            Catch ex As System.Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Filters keys typed into the price and quantity columns. Digits, punctuation such as '.', ','
    ''' and '-', and Backspace pass through; any other key, letters included, is marked handled and
    ''' dropped. Other columns are not filtered. With no current cell the lookup throws, Handled
    ''' stays False, and the key passes.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Order_DetailsDataGridView.KeyPress
        Try
            Select Case Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name
                Case "UnitPrice_Orders"
                    If Char.IsDigit(e.KeyChar) = True Or Char.IsPunctuation(e.KeyChar) = True Or e.KeyChar = vbBack Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                Case "Quantity_Orders"
                    If Char.IsDigit(e.KeyChar) = True Or Char.IsPunctuation(e.KeyChar) = True Or e.KeyChar = vbBack Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
            End Select
        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
End Namespace
