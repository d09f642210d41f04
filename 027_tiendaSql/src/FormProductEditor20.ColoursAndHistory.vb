' Event handlers for the colours, shelf life, pricing and history parts of the product editor
' form. Colour rows live in DataGridView1: the pickers change them, saveColor packs them into
' RichTextBox1.Text as text records, and loadColor (run by Button2 or the one-shot Timer1)
' rebuilds the grid from that text. Shelf-life handlers pass a date from DateTimePicker1 into
' TextBox7, and 保质期 reads it back to warn when it has passed. Most handlers show Spanish text when
' My.Settings.Language is "es-ES" and Chinese text otherwise. Most also swallow exceptions, so bad
' input leaves the controls as they were.
Namespace tienda_Sql
Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking a cell opens a colour picker only when the current cell is in column 0, which is
    ''' the swatch column painted from the stored colour.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick




        ' Only the current cell's column is checked, not e.ColumnIndex, so the click must already
        ' have moved the current cell into column 0.
        If DataGridView1.CurrentCell.ColumnIndex = 0 Then


            Dim colord As New ColorDialog()
            colord.AllowFullOpen = True
            colord.ShowHelp = True
            ' The same sixteen custom swatches are offered in both picker handlers.
            colord.CustomColors = New Integer() {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, 7526079, 7405793, 6945974, 241502, 2296476, 5130294, 3102017, 7324121, 14993507, 11730944}

            ' Any failure to preselect the row's colour is swallowed, so the dialog still opens
            ' with its default colour.
            Try
                colord.Color = System.Drawing.Color.FromName(DataGridView1.CurrentRow.Cells("color").Value)


            Catch ex As Exception

            End Try


            ' Cancelling the dialog leaves the row unchanged.
            If colord.ShowDialog = DialogResult.OK Then

                ' The colour is stored as a signed ARGB integer; pure red, for example, is stored
                ' as -65536.
                DataGridView1.CurrentRow.Cells("color").Value = colord.Color.ToArgb

                DataGridView1.CurrentRow.Cells("ColorName").Value = colord.Color.ToArgb
                ' Back, selection-back and fore colours are all set to the chosen colour, so the
                ' swatch stays solid when selected and any text in it blends in.
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.CurrentRow.Cells("color").Value)
                DataGridView1.CurrentRow.Cells(0).Style.SelectionBackColor = colord.Color
                DataGridView1.CurrentRow.Cells(0).Style.ForeColor = colord.Color

            End If

            ' A new dialog is built on each click, so it is disposed here whether or not the user
            ' confirmed.
            colord.Dispose()

        End If


    End Sub

    ''' <summary>
    ''' Double-clicking column 2 opens the same picker as the column-0 click and writes the same
    ''' cells, including the swatch in column 0.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick

        If DataGridView1.CurrentCell.ColumnIndex = 2 Then


            Dim colord As New ColorDialog()
            colord.AllowFullOpen = True
            colord.ShowHelp = True
            colord.CustomColors = New Integer() {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, 7526079, 7405793, 6945974, 241502, 2296476, 5130294, 3102017, 7324121, 14993507, 11730944}

            Try
                colord.Color = System.Drawing.Color.FromName(DataGridView1.CurrentRow.Cells("color").Value)


            Catch ex As Exception

            End Try


            If colord.ShowDialog = DialogResult.OK Then

                DataGridView1.CurrentRow.Cells("color").Value = colord.Color.ToArgb

                DataGridView1.CurrentRow.Cells("ColorName").Value = colord.Color.ToArgb
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.CurrentRow.Cells("color").Value)
                DataGridView1.CurrentRow.Cells(0).Style.SelectionBackColor = colord.Color
                DataGridView1.CurrentRow.Cells(0).Style.ForeColor = colord.Color

            End If

            colord.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Serializes every grid row as colour, ColorName and Quanty joined by CRLF2, with each record
    ''' ending in "*". This is the format loadColor parses.
    ''' </summary>
    Private Sub saveColor()
        Dim i As Integer
        Dim strColorlist As String = ""

        ' i advances in step with the For Each, so Rows(i) is the same row as item.
        For Each item As DataGridViewRow In DataGridView1.Rows

            Try

                ' A row whose Quanty cell is empty makes ToString throw, and the catch drops just
                ' that row from the list.
                strColorlist = strColorlist & DataGridView1.Rows(i).Cells("color").Value & CRLF2 & DataGridView1.Rows(i).Cells("ColorName").Value & CRLF2 & DataGridView1.Rows(i).Cells("Quanty").Value.ToString & "*"


            Catch ex As Exception

            End Try
            i = i + 1
        Next


        RichTextBox1.Text = strColorlist
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from RichTextBox1.Text. A record with fewer than three fields throws,
    ''' which ends the load and keeps only the rows added before it.
    ''' </summary>
    Private Sub loadColor()
        Try
            DataGridView1.Rows.Clear()

            ' Each record ends in "*", so the split leaves an empty last element. For example, two
            ' records give three parts, and the loop runs only for I = 0 and 1.
            Dim s() As String = RichTextBox1.Text.Split("*")
            Dim s2() As String
            Dim I As Integer

            For I = 0 To s.Length - 2

                ' The grid was just cleared, so the row added here sits at index I.
                DataGridView1.Rows.Add()
                s2 = s(I).Split(CRLF2)
                DataGridView1.Rows(I).Cells("color").Value = s2(0)

                DataGridView1.Rows(I).Cells("ColorName").Value = s2(1)
                DataGridView1.Rows(I).Cells("Quanty").Value = s2(2)


                ' The stored text is converted implicitly to an Integer ARGB value to repaint the
                ' swatch, just as the pickers do.
                DataGridView1.Rows(I).Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)
                DataGridView1.Rows(I).Cells(0).Style.SelectionBackColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)
                DataGridView1.Rows(I).Cells(0).Style.ForeColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)

            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        loadColor()
    End Sub

    ''' <summary>
    ''' The timer disables itself first, so each enable yields exactly one reload.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        loadColor()
    End Sub

    ''' <summary>
    ''' Warns when the date in TextBox7 is earlier than today, by setting the form caption and
    ''' showing a message with that date.
    ''' </summary>
    Private Sub 保质期()

        Try
            Dim d As Date
            d = DORVOLIO.DateTimeExtensions.TransStrToDateTime(TextBox7.Text)

            If IsDate(d) Then
                ' A Date compared with Nothing is the zero date, so an unparsed or unset value
                ' skips the check.
                If d <> Nothing Then
                    Dim dt As Date = Now
                    ' Formatting each value to a date-only string and assigning it back to a Date
                    ' strips the time. As a result, an item that expires today is not yet reported
                    ' as expired.
                    dt = Format(dt, "yyyy-MM-d")
                    d = Format(d, "yyyy-MM-d")
                    If d > Nothing Then
                        If dt > d Then
                            If My.Settings.Language = "es-ES" Then
                                Text = "expirado"
                                MsgBox("comida expirado. Fecha " & d)
                            Else
                                Text = "过期"
                                MsgBox("食品过期了.过期日 " & d)
                            End If

                        Else

                        End If

                    End If

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, copies DateTimePicker1's date without its time into TextBox7 as text,
    ''' which is where 保质期 reads the expiry from.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        If My.Settings.Language = "es-ES" Then
            If MsgBox("Configuración la vida útil de los alimentos que?", MsgBoxStyle.YesNo, "vida útil") = MsgBoxResult.Yes Then
                Dim dt As Date = DateTimePicker1.Value
                dt = Format(dt, "yyyy-MM-d")

                TextBox7.Text = dt.ToString
            End If
        Else
            If MsgBox("设置食品保质期吗?", MsgBoxStyle.YesNo, "保质期") = MsgBoxResult.Yes Then
                Dim dt As Date = DateTimePicker1.Value
                dt = Format(dt, "yyyy-MM-d")

                TextBox7.Text = dt.ToString
            End If

        End If
    End Sub

    ''' <summary>
    ''' Moves DateTimePicker1 forward by a number of days typed by the user. Entering 30 moves it 30
    ''' days later, and a negative number moves it back.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If My.Settings.Language = "es-ES" Then

            Try
                Dim d As Integer
                ' InputBox returns text that is converted implicitly to Integer. Cancel gives
                ' empty text and a non-number fails to convert, so either one throws and the
                ' message box reports it.
                d = InputBox("Configuración la vida útil de los alimentos que?", "vida útil", "0")

                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(d)


            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        Else


            Try
                Dim d As Integer
                d = InputBox("设置食品保质期吗?", "保质期", "0")

                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(d)


            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' When Enter is pressed, fills DiscountTextBox with TextBox8 as a percentage of the unit
    ''' price. For example, 8 against a price of 10 gives 80.
    ''' </summary>
    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown

        If e.KeyCode = Keys.Enter Then
            Try


                Dim dticket, du As Double

                ' Both values are parsed with the current culture, and any parse failure leaves
                ' the discount unchanged. A zero price does not throw in Double arithmetic; it
                ' gives a non-finite result instead.
                dticket = Convert.ToDouble(TextBox8.Text)

                du = Convert.ToDouble(UnitPriceTextBox.Text)
                DiscountTextBox.Text = Convert.ToString(dticket / du * 100)


            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged


    End Sub


    Private Sub DiscountTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountTextBox.TextChanged


    End Sub


    ''' <summary>
    ''' Adds tax to the unit price in place. With a price of 10 and a rate of 7, the price becomes
    ''' 10 * 1.07 = 10.7.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If My.Settings.Language = "es-ES" Then

            Try
                ' The prompt suggests DefaultTax times 100, so a stored 0.07 appears as 7.
                ' Cancelling returns empty text, which fails to convert, so the price is left
                ' untouched.
                Dim dIva As Single = InputBox("Por favor, introduzca la frecuencia (expresada en porcentaje.) Si agrega un 7%, entre 7", "tasa", Convert.ToString((My.Settings.DefaultTax * 100)))
                UnitPriceTextBox.Text = (Convert.ToDouble(UnitPriceTextBox.Text) * (1 + (dIva / 100))).ToString

            Catch ex As Exception

            End Try
        Else


            Try
                Dim dIva As Single = InputBox("请输入税率(用百分比表示)．如果加上7％，请输入7", "税率", Convert.ToString((My.Settings.DefaultTax * 100)))
                UnitPriceTextBox.Text = (Convert.ToDouble(UnitPriceTextBox.Text) * (1 + (dIva / 100))).ToString

            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Stores the typed value in DefaultTax as entered and saves the settings at once. Cancel or a
    ''' non-number throws before anything is assigned.
    ''' </summary>
    Private Sub 默认税率ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 默认税率ToolStripMenuItem.Click
        If My.Settings.Language = "es-ES" Then

            Try
                My.Settings.DefaultTax = Convert.ToDouble(InputBox("introduzca la defecto frecuencia tasa", "defecto frecuencia tasa", Convert.ToString(My.Settings.DefaultTax)))
                My.Settings.Save()

            Catch ex As Exception

            End Try
        Else

            Try
                My.Settings.DefaultTax = Convert.ToDouble(InputBox("请输入默认税率", "默认税率", Convert.ToString(My.Settings.DefaultTax)))
                My.Settings.Save()

            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged


    End Sub

    ''' <summary>
    ''' Toggles the purchase-history grid for this product. The visibility of ButtonMoreClose serves
    ''' as the open/closed flag.
    ''' </summary>
    Private Sub ButtonSupplierMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSupplierMore.Click
        If ButtonMoreClose.Visible = False Then


            Try
                ' If ProductIDTextBox does not hold an integer, CInt throws, the fill is skipped,
                ' and the grid is still shown with whatever it held before.
                D_PurchaseHistoryTableAdapter.FillByPID(JalvitiaDataSet.D_PurchaseHistory, CInt(ProductIDTextBox.Text))

            Catch ex As Exception

            End Try
            D_PurchaseHistoryDataGridView.Visible = True
            ButtonMoreClose.Visible = True
        Else
            ButtonMoreClose.Visible = False
            D_PurchaseHistoryDataGridView.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the same panel that the second click of ButtonSupplierMore closes, so the toggle
    ''' state stays consistent.
    ''' </summary>
    Private Sub ButtonMoreClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoreClose.Click
        ButtonMoreClose.Visible = False
        D_PurchaseHistoryDataGridView.Visible = False
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the typed name in NOFACTURANAME. Cancel returns empty text, which is stored and saved,
    ''' because assigning a string does not throw.
    ''' </summary>
    Private Sub 不出发票商品替换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 不出发票商品替换ToolStripMenuItem.Click
        If My.Settings.Language = "es-ES" Then

            Try
                My.Settings.NOFACTURANAME = InputBox("introduzca la defecto frecuencia tasa", "defecto frecuencia tasa", My.Settings.NOFACTURANAME)
                My.Settings.Save()

            Catch ex As Exception

            End Try
        Else

            Try
                My.Settings.NOFACTURANAME = InputBox("请输入不出发票商品替换名称", "默认名称", My.Settings.NOFACTURANAME)
                My.Settings.Save()

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works like the purchase-history toggle, but for sales history, with ButtonSaleMoreClose's
    ''' visibility as the flag.
    ''' </summary>
    Private Sub ButtonSaleMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaleMore.Click
        If ButtonSaleMoreClose.Visible = False Then


            Try
                D_OrdersHistoryTableAdapter.FillByPID(JalvitiaDataSet.D_OrdersHistory, CInt(ProductIDTextBox.Text))

            Catch ex As Exception

            End Try
            D_OrdersHistoryDataGridView.Visible = True
            ButtonSaleMoreClose.Visible = True
        Else
            ButtonSaleMoreClose.Visible = False
            D_OrdersHistoryDataGridView.Visible = False
        End If
    End Sub

    Private Sub ButtonSaleMoreClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaleMoreClose.Click
        ButtonSaleMoreClose.Visible = False
        D_OrdersHistoryDataGridView.Visible = False
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    ''' <summary>
    ''' Recomputes the four quantity totals every time the drop-down opens, so the menu text always
    ''' reflects the database at that moment.
    ''' </summary>
    Private Sub ToolStripDropDownButton1_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.DropDownOpening
        'B buy
        'S sell
        'F Factura
        'A AlbaranID
        Dim qfb, qaB, qfS, qaS As Double
        ' Each total starts at 0 and keeps that value when its query fails or returns something
        ' non-numeric.
        qfb = 0
        Try
            ' Val returns 0 for non-numeric text, so a blank product ID queries product 0 instead
            ' of throwing.
            Dim sqlbuyF As String = SQL_quiry1("SELECT SUM([Purchase Details].Quantity) AS QuanTotal FROM  Purchase RIGHT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID WHERE (Purchase.FacturaID > 0)and [Purchase Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(sqlbuyF) Then
                qfb = Convert.ToDouble(sqlbuyF)
            End If

        Catch ex As Exception

        End Try
        qaB = 0
        Try
            Dim sqlbuyF As String = SQL_quiry1("SELECT SUM([Purchase Details].Quantity) AS QuanTotal FROM  Purchase RIGHT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID WHERE (Purchase.ALbaranID > 0)and [Purchase Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(sqlbuyF) Then
                qaB = Convert.ToDouble(sqlbuyF)
            End If

        Catch ex As Exception

        End Try

        qfS = 0
        Try
            Dim sqlbuyF As String = SQL_quiry1("SELECT sum( [Order Details].Quantity) as QuanTotal FROM Orders  RIGHT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID where Orders.FacturaID>0 and [Order Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(sqlbuyF) Then
                qfS = Convert.ToDouble(sqlbuyF)
            End If

        Catch ex As Exception

        End Try

        qaS = 0
        Try
            Dim sqlbuyF As String = SQL_quiry1("SELECT sum( [Order Details].Quantity) as QuanTotal FROM Orders  RIGHT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID where Orders.ALbaranID>0 and [Order Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(sqlbuyF) Then
                qaS = Convert.ToDouble(sqlbuyF)
            End If

        Catch ex As Exception

        End Try

        ' In VB, subtraction binds tighter than &, so qfb - qfS is computed before joining. With
        ' 10, 4, 6 and 2, the text reads B[F10/A4]S[F6/A2] F-:4.
        ToolStripMenuItemFacYalb.Text = "B[F" & qfb & "/A" & qaB & "]S[F" & qfS & "/A" & qaS & "] F-:" & qfb - qfS
    End Sub


    Private Sub LabelTimeStampPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTimeStampPicture.Click
        ' Puts the user code and the timestamp label's text on two lines in the clipboard, then
        ' echoes both in a message.
        My.Computer.Clipboard.SetText(UserCodeTextBox.Text & vbCrLf & LabelTimeStampPicture.Text)
        MsgBox("时间戳已经复制到剪贴板" & vbCrLf & UserCodeTextBox.Text & vbCrLf & LabelTimeStampPicture.Text)
    End Sub
    Private Sub TextBoxCategory2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCategory2.MouseClick
        Try

            ' The dialog is modal, so its DialogResult can be read right after it closes. Only OK
            ' copies the chosen category text into TextBoxCategory2.
            DialogProductCateforie2.ShowDialog()
            If DialogProductCateforie2.DialogResult = DialogResult.OK Then
                Dim tt As String = DialogProductCateforie2.ComboBoxCategory2.Text
                TextBoxCategory2.Text = tt
            End If
            DialogProductCateforie2.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads tab-specific data each time the selected tab changes, so the values are read fresh on
    ''' every visit.
    ''' </summary>
    Private Sub TabControlP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlP.SelectedIndexChanged
        Select Case TabControlP.SelectedIndex
            Case 2
                ' Or evaluates both operands, so 云检查 is called even when ProductNoInportImage is
                ' already True.
                If My.Settings.ProductNoInportImage = True Or ClassDDNS.云检查() Then
                    ContextMenuStrip1.Enabled = False
                    ContextMenuStrip1.Visible = False
                    Dim suid As String = ""
                    Try
                        ' If SelectedValue cannot become a string, suid stays empty and the photo
                        ' lookup runs without a supplier.
                        suid = SupplierIDComboBox.SelectedValue
                    Catch ex As Exception

                    End Try
                    Dim imgFileName As String = IsExistPhoto(UserCodeTextBox.Text, BarCodeTextBox.Text, suid)

                    ' An empty path from IsExistPhoto means there is no image, and a failed load
                    ' is treated the same way.
                    If imgFileName.Length > 0 Then
                        Try
                            PicturePictureBox.Image = DORVOLIO.Tools.FileToImage(imgFileName)
                            PicturePictureBox.Visible = True
                        Catch ex As Exception
                            PictureBox1.Visible = False
                        End Try
                    Else
                        PictureBox1.Visible = False
                    End If
                    ' btn定位 is shown exactly when PictureBox1 is hidden, and its Tag keeps the
                    ' looked-up path, which may be empty.
                    btn定位.Visible = Not PictureBox1.Visible
                    btn定位.Tag = imgFileName
                End If

            Case 1

                Try
                    Dim sqlText As String = ""
                    If CategoryIDComboBox.SelectedValue IsNot Nothing Then
                        ' Shows the second-level category name for the category selected in the
                        ' combo box.
                        sqlText = SQL_quiry1("SELECT CategoryName2 FROM Categories where CategoryID=" & Val(CategoryIDComboBox.SelectedValue), True, False)
                        TextBoxCategory2.Text = sqlText
                    End If
                Catch ex As Exception

                End Try

                DtoValit = True

                Try
                    Dim d As String
                    ' An empty result means the product has no discount start date. The picker is
                    ' then parked on the year-1 date and disabled, and the label explains that no
                    ' date is set.
                    d = SQL_quiry1("SELECT   DtoStartDate  FROM  Products where  ProductID=" & Val(ProductIDTextBox.Text), True, False)
                    If d.Length = 0 Then
                        DateTimePickerDtoStartDate.Value = "#1/1/01#"
                        DateTimePickerDtoStartDate.Enabled = False
                        LabelDtoStartDate.Visible = True
                        ButtonAddDaysDtoStart.Visible = False
                    Else
                        DateTimePickerDtoStartDate.Enabled = True
                        LabelDtoStartDate.Visible = False
                    End If

                Catch ex As Exception

                End Try

                Try
                    Dim d As String
                    ' Handles the discount expiry date in the same way as the start date above.
                    d = SQL_quiry1("SELECT   DtoExipDate  FROM  Products where  ProductID=" & Val(ProductIDTextBox.Text), True, False)
                    If d.Length = 0 Then
                        DtoExipDateDateTimePicker.Value = "#1/1/01#"
                        DtoExipDateDateTimePicker.Enabled = False
                        LabelDtoExipDate.Visible = True
                        ButtonAddDaysDtoExip.Visible = False
                    Else
                        DtoExipDateDateTimePicker.Enabled = True
                        LabelDtoExipDate.Visible = False
                    End If

                Catch ex As Exception

                End Try

            Case 0

        End Select

    End Sub

    ''' <summary>
    ''' Lets the user pick an image file and shows the hash string that GetFileMd5Hash returns for
    ''' it. Cancel shows nothing.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked

        Try
            If OpenFileDialogIMG.ShowDialog = DialogResult.OK Then
                MsgBox(DORVOLIO.Tools.GetFileMd5Hash(OpenFileDialogIMG.FileName))
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Grows ComboBoxStatus until NumericUpDown1.Value is a valid index, then selects that index.
    ''' For example, with 2 items and a value of 4, items 2, 3 and 4 are added and index 4 is
    ''' selected. Lowering the value never removes items.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Try
            If ComboBoxStatus.Items.Count < NumericUpDown1.Value + 1 Then
                ' The loop variable is Decimal to match NumericUpDown1.Value, and each new item's
                ' label ends in its own index.
                For i As Decimal = ComboBoxStatus.Items.Count To NumericUpDown1.Value
                    ComboBoxStatus.Items.Add("状态 " & i)
                Next

            End If
            If ComboBoxStatus.SelectedIndex <> NumericUpDown1.Value Then
                ComboBoxStatus.SelectedIndex = NumericUpDown1.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
