' Event handlers for a product-details form that show related records and summary figures pulled
' from the database, and that manage the discount start and expiry date pickers. Lookups go
' through SQL_quiry1, which returns a single value as a string, or through typed table adapters
' that fill JalvitiaDataSet tables bound to the form's controls. Most steps sit inside Try blocks
' with empty Catch sections, so a failed query leaves the affected control unchanged and the form
' keeps running. Saving through Save() comes before the steps that open the extra-details dialog
' or rewrite order lines, so the database holds the form's current values first.
Imports DORVOLIO.Tools
Imports DORVOLIO.vb

Namespace tienda_Sql
Partial Public Class FormProductDetails
    Inherits System.Windows.Forms.Form

#Region "EDIT_SHOW"

#End Region
    ''' <summary>
    ''' Toggles the sales-history grid, using the visibility of ButtonSaleMoreClose as the record of
    ''' whether the history is open.
    ''' </summary>
    Private Sub ButtonSaleMore_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaleMore.Click


        If ButtonSaleMoreClose.Visible = False Then
            Try
                ' History rows are reloaded every time the grid is opened. If the fill fails, the
                ' error is swallowed and the grid is still shown with whatever rows it held
                ' before.
                Me.D_OrdersHistoryTableAdapter.FillByPID(Me.JalvitiaDataSet.D_OrdersHistory, ProductIDTextBox.Text)
            Catch ex As Exception
            End Try

            D_OrdersHistoryDataGridView.Visible = True
            ButtonSaleMoreClose.Visible = True
        Else
            ButtonSaleMoreClose.Visible = False
            D_OrdersHistoryDataGridView.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Hides the same two controls as the else branch above, so the next ButtonSaleMore click
    ''' reopens and reloads the history.
    ''' </summary>
    Private Sub ButtonSaleMoreClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaleMoreClose.Click
        ButtonSaleMoreClose.Visible = False
        D_OrdersHistoryDataGridView.Visible = False
    End Sub

    Private Sub ToolStripDropDownButton1_Click(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    ''' <summary>
    ''' Recomputes four quantity totals each time the menu opens, so the figures reflect the
    ''' database at that moment rather than when the form was loaded.
    ''' </summary>
    Private Sub ToolStripDropDownButton1_DropDownOpening(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.DropDownOpening
        ' Each total starts at 0 and is replaced only by a numeric query result. A SUM over no
        ' rows, or a failed query, therefore leaves 0.
        Dim QuanTotalF As Double = 0
        Try
            ' Val turns the ID text into a number, so "12abc" queries ProductID 12 and non-numeric
            ' text queries ProductID 0. This sums Purchase Details quantities for the product on
            ' purchases with a FacturaID above 0.
            Dim tmp As String = SQL_quiry1("SELECT SUM([Purchase Details].Quantity) AS QuanTotal FROM  Purchase RIGHT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID WHERE (Purchase.FacturaID > 0)and [Purchase Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(tmp) Then
                QuanTotalF = CDbl(tmp)
            End If
        Catch ex As Exception

        End Try
        Dim QuanTotalA As Double = 0
        Try
            ' Same sum as above, but over purchases that carry an ALbaranID above 0.
            Dim tmp As String = SQL_quiry1("SELECT SUM([Purchase Details].Quantity) AS QuanTotal FROM  Purchase RIGHT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID WHERE (Purchase.ALbaranID > 0)and [Purchase Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(tmp) Then
                QuanTotalA = CDbl(tmp)
            End If
        Catch ex As Exception

        End Try


        Dim QuanTotalFacS As Double = 0
        Try

            ' Sums Order Details quantities for the product on orders with a FacturaID above 0.
            Dim tmp As String = SQL_quiry1("SELECT sum( [Order Details].Quantity) as QuanTotal FROM Orders  RIGHT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID where Orders.FacturaID>0 and [Order Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(tmp) Then
                QuanTotalFacS = CDbl(tmp)
            End If

        Catch ex As Exception

        End Try
        Dim QuanTotalAlbS As Double = 0
        Try

            ' Same order sum, restricted to orders with an ALbaranID above 0.
            Dim tmp As String = SQL_quiry1("SELECT sum( [Order Details].Quantity) as QuanTotal FROM Orders  RIGHT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID where Orders.ALbaranID>0 and [Order Details].ProductID=" & Val(ProductIDTextBox.Text), True, False)
            If IsNumeric(tmp) Then
                QuanTotalAlbS = CDbl(tmp)
            End If

        Catch ex As Exception

        End Try
        ' Example: purchase totals F=10 and A=4 with order totals F=7 and A=2 give
        ' "B[F10/A4]S[F7/A2] F-:3". The last figure is the invoiced purchase total minus the
        ' invoiced order total.
        ToolStripMenuItemFacYalb.Text = "B[F" & QuanTotalF & "/A" & QuanTotalA & "]" & "S[F" & QuanTotalFacS & "/A" & QuanTotalAlbS & "]" & " F-:" & (QuanTotalF - QuanTotalFacS)

    End Sub

    ''' <summary>
    ''' Copies the user code and the picture timestamp, separated by a line break, to the clipboard,
    ''' then shows both in a message box.
    ''' </summary>
    Private Sub LabelTimeStampPicture_Click(sender As Object, e As EventArgs) Handles LabelTimeStampPicture.Click
        My.Computer.Clipboard.SetText(UserCodeTextBox.Text & vbCrLf & LabelTimeStampPicture.Text)
        MsgBox("时间戳已经复制到剪贴板" & vbCrLf & UserCodeTextBox.Text & vbCrLf & LabelTimeStampPicture.Text)
    End Sub


    ''' <summary>
    ''' Opens the category-2 picker and copies its combo-box text into the field only when the
    ''' dialog returns OK. Cancelling leaves the field as it was.
    ''' </summary>
    Private Sub TextBoxCategory2_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxCategory2.MouseClick
        Try

            If DialogProductCateforie2.ShowDialog = DialogResult.OK Then
                Dim newXX As String = DialogProductCateforie2.ComboBoxCategory2.Text

                TextBoxCategory2.Text = newXX
            End If
            ' Disposed after each use, so the next click works with a fresh dialog.
            DialogProductCateforie2.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Fills each tab's contents when the user switches to it, instead of loading everything when
    ''' the form opens.
    ''' </summary>
    Private Sub TabControlP_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControlP.SelectedIndexChanged
        Select Case TabControlP.SelectedIndex
            Case 2
                ' The picture is loaded only when this setting or the ClassDDNS.云检查 value is true.
                ' Otherwise tab 2 is left as it was.
                If My.Settings.ProductNoInportImage Or ClassDDNS.云检查 Then

                    ContextMenuStrip1.Enabled = False
                    ContextMenuStrip1.Visible = False
                    Dim Conty As String = ""
                    Try
                        ' If the supplier value can't be read, Conty stays empty and the photo
                        ' search runs without a supplier.
                        Conty = SupplierIDComboBox.SelectedValue
                    Catch ex As Exception

                    End Try

                    Dim photoPath As String = IsExistPhoto(UserCodeTextBox.Text, BarCodeTextBox.Text, Conty)
                    ' IsExistPhoto returns an empty string when it finds no photo. An image that
                    ' fails to load also hides the picture box.
                    If photoPath.Length > 0 Then
                        Try
                            PictureBox1.Image = FileToImage(photoPath)
                            PictureBox1.Visible = True
                        Catch ex As Exception
                            PictureBox1.Visible = False
                        End Try
                    Else

                        PictureBox1.Visible = False

                    End If

                End If

            Case 1

                Try
                    If CategoryIDComboBox.SelectedValue IsNot Nothing Then
                        ' Fills the category-2 field from the Categories row of the selected
                        ' category, and only when a category is selected.
                        TextBoxCategory2.Text = SQL_quiry1("SELECT CategoryName2 FROM Categories where CategoryID=" & CategoryIDComboBox.SelectedValue, True, False)
                    End If

                Catch ex As Exception

                End Try
                ' Set before both date reads, whatever their outcome.
                Me.DtoValit = True
                Try
                    ' An empty result means the product has no discount start date. In that case
                    ' the picker gets a fixed placeholder date and is disabled, the label that
                    ' enables it is shown, and the add-days button is hidden.
                    Dim tmp As String = SQL_quiry1("SELECT   DtoStartDate  FROM  Products where  ProductID=" & Val(ProductIDTextBox.Text), True, False)
                    If tmp.Length = 0 Then
                        '没有日期
                        DateTimePickerDtoStartDate.Value = CDate("#1/1/01#")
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
                    ' Same handling as the start date, applied to the discount expiry date column
                    ' and its own picker, label and button.
                    Dim tmp As String = SQL_quiry1("SELECT   DtoExipDate  FROM  Products where  ProductID=" & Val(ProductIDTextBox.Text), True, False)
                    If tmp.Length = 0 Then
                        '没有日期
                        DtoExipDateDateTimePicker.Value = CDate("#1/1/01#")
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

                '详情

                Try

                Catch ex As Exception

                End Try


        End Select
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked

        Try
            If OpenFileDialogIMG.ShowDialog = DialogResult.OK Then
                MsgBox(GetFileMd5Hash(OpenFileDialogIMG.FileName))

            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Keeps the status combo box and this numeric control in step. Example: with 2 items and Value
    ''' 4, the loop adds "状态 2", "状态 3" and "状态 4", and then index 4 is selected.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Try
            If ComboBoxStatus.Items.Count < NumericUpDown1.Value + 1 Then
                For I As Decimal = ComboBoxStatus.Items.Count To NumericUpDown1.Value

                    ComboBoxStatus.Items.Add("状态 " & I)
                Next
            End If
            ' The inequality checks here and in ComboBoxStatus_SelectedIndexChanged stop the two
            ' handlers from setting each other back and forth once the values match.
            If ComboBoxStatus.SelectedIndex <> NumericUpDown1.Value Then
                ComboBoxStatus.SelectedIndex = NumericUpDown1.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies a selection made in the combo box back into the numeric control. Setting that value
    ''' re-enters NumericUpDown1_ValueChanged, which then finds the index already equal and stops.
    ''' </summary>
    Private Sub ComboBoxStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStatus.SelectedIndexChanged
        Try
            If ComboBoxStatus.SelectedIndex <> NumericUpDown1.Value Then
                NumericUpDown1.Value = ComboBoxStatus.SelectedIndex
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelCategory2_Click(sender As Object, e As EventArgs) Handles LabelCategory2.Click

    End Sub

    ''' <summary>
    ''' Reloads the product row only when the ID text is numeric, so an empty or new record isn't
    ''' queried.
    ''' </summary>
    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click

        If IsNumeric(ProductIDTextBox.Text) Then
            Me.ProductsTableAdapter.FillByProductID(Me.JalvitiaDataSet.Products, ProductIDTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Saves the form, opens the extra-details dialog for the same ID and, if it returns Yes,
    ''' reloads the product and reformats the price and quantity fields the reload refilled.
    ''' </summary>
    Private Sub ButtonMore_Click(sender As Object, e As EventArgs) Handles ButtonMore.Click

        Try

            ' The ID is captured before Save(), and the same value is used for both the dialog and
            ' the reload.
            myPID = ProductIDTextBox.Text
            Save()
            FormProductDetailsMore.PID = myPID
            If FormProductDetailsMore.ShowDialog = DialogResult.Yes Then

                ProductsTableAdapter.FillByProductID(JalvitiaDataSet.Products, myPID)
                ' When AuthoritysOld.ReportHide is true, the order and purchase totals are
                ' refilled using Edit_PID, not myPID.
                If AuthoritysOld.ReportHide Then
                    Try
                        Me.OrderTOTALTableAdapter.Fill(Me.JalvitiaDataSet.OrderTOTAL, CInt(Edit_PID))
                    Catch ex As Exception

                    End Try
                    Try
                        Me.PurchaseTOTALTableAdapter.Fill(Me.JalvitiaDataSet.PurchaseTOTAL, CInt(Edit_PID))
                    Catch ex As Exception

                    End Try

                End If
                PricePurchaseTextBox.Text = FormatNumber_SaleDiamelBits(PricePurchaseTextBox.Text)
                UnitPriceTextBox.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox.Text)
                Try
                    ' Empty price fields are set to "0" first, so FormatNumber_SaleDiamelBits
                    ' always receives a number. A failure in one field leaves the other fields
                    ' unaffected.
                    If UnitPriceTextBox3.Text.Length = 0 Then
                        UnitPriceTextBox3.Text = "0"
                    End If
                    UnitPriceTextBox3.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox3.Text)
                Catch ex As Exception

                End Try
                Try
                    If UnitPriceTextBox2.Text.Length = 0 Then
                        UnitPriceTextBox2.Text = "0"
                    End If
                    UnitPriceTextBox2.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox2.Text)
                Catch ex As Exception

                End Try
                Try
                    If UnitPriceTextBox4.Text.Length = 0 Then
                        UnitPriceTextBox4.Text = "0"
                    End If
                    UnitPriceTextBox4.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox4.Text)
                Catch ex As Exception

                End Try
                Try
                    If UnitsOnOrderTextBox.Text.Length = 0 Then
                        UnitsOnOrderTextBox.Text = "0"
                    End If
                    ' Converting the text to Integer and back drops any decimal part, for example
                    ' "3.0" becomes "3". Text that can't be converted raises an error and leaves
                    ' the field as it was.
                    Dim iOld As Integer = UnitsOnOrderTextBox.Text
                    UnitsOnOrderTextBox.Text = iOld.ToString
                Catch ex As Exception

                End Try

                Try
                    If TextBox6.Text.Length = 0 Then
                        TextBox6.Text = "0"
                    End If

                    TextBox6.Text = FormatNumber_SaleDiamelBits(TextBox6.Text).ToString
                Catch ex As Exception

                End Try
                Try
                    If TextBox9.Text.Length = 0 Then
                        TextBox9.Text = "0"
                    End If
                    TextBox9.Text = FormatNumber_SaleDiamelBits(TextBox9.Text).ToString
                Catch ex As Exception

                End Try
                Try
                    If TextBox5.Text.Length = 0 Then
                        TextBox5.Text = "0"
                    End If

                    TextBox5.Text = FormatNumber_SaleDiamelBits(TextBox5.Text).ToString
                Catch ex As Exception

                End Try
                If My.Settings.SavePtoP3 Then
                    ' When the SavePtoP3 setting is on, the reloaded sale price is stored in
                    ' oldPrice.
                    oldPrice = CDbl(UnitPriceTextBox.Text)
                End If
                If My.Settings.ShiPinBaoZhiQi Then
                    保质期()

                End If

            End If
            FormProductDetailsMore.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns on a discount start date, starting from today's date and showing the button that
    ''' shifts it by a number of days.
    ''' </summary>
    Private Sub LabelDtoStartDate_Click(sender As Object, e As EventArgs) Handles LabelDtoStartDate.Click
        LabelDtoStartDate.Visible = False
        DateTimePickerDtoStartDate.Enabled = True
        DateTimePickerDtoStartDate.Value = Now.Date
        ButtonAddDaysDtoStart.Visible = True
    End Sub

    Private Sub LabelDtoExipDate_Click(sender As Object, e As EventArgs) Handles LabelDtoExipDate.Click
        LabelDtoExipDate.Visible = False
        DtoExipDateDateTimePicker.Enabled = True
        DtoExipDateDateTimePicker.Value = Now.Date
        ButtonAddDaysDtoExip.Visible = True
    End Sub

    ''' <summary>
    ''' Reverses LabelDtoStartDate_Click by restoring the placeholder date and the disabled state
    ''' that tab 1 uses for "no date".
    ''' </summary>
    Private Sub LabelDtoStartDateC_Click(sender As Object, e As EventArgs) Handles LabelDtoStartDateC.Click
        LabelDtoStartDate.Visible = True
        DateTimePickerDtoStartDate.Enabled = False
        DateTimePickerDtoStartDate.Value = CDate("#1/1/01#")
        ButtonAddDaysDtoStart.Visible = False
    End Sub

    Private Sub LabelDtoExipDateC_Click(sender As Object, e As EventArgs) Handles LabelDtoExipDateC.Click
        LabelDtoExipDate.Visible = True
        DtoExipDateDateTimePicker.Enabled = False
        DtoExipDateDateTimePicker.Value = CDate("#1/1/01#")
        ButtonAddDaysDtoExip.Visible = False
    End Sub

    ''' <summary>
    ''' Shifts the start date by the number of days the user enters, which may be negative. Blank
    ''' input, cancel or non-integer text makes CInt throw, and the exception message is shown.
    ''' </summary>
    Private Sub ButtonAddDaysDtoStart_Click(sender As Object, e As EventArgs) Handles ButtonAddDaysDtoStart.Click
        Try
            Dim nNewData As Integer = CInt(InputBox(multi_leng_str.FROM_FormProductsDisStart, Me.Text, "0"))
            DateTimePickerDtoStartDate.Value = DateTimePickerDtoStartDate.Value.AddDays(nNewData)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same as the start-date button, applied to the expiry picker.
    ''' </summary>
    Private Sub ButtonAddDaysDtoExip_Click(sender As Object, e As EventArgs) Handles ButtonAddDaysDtoExip.Click
        Try
            Dim nNewData As Integer = CInt(InputBox(multi_leng_str.FROM_FormProductsDisExip, Me.Text, "0"))
            DtoExipDateDateTimePicker.Value = DtoExipDateDateTimePicker.Value.AddDays(nNewData)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only when the remark starts with "MU". It passes the user code and remark to
    ''' FormRopaMulti2 and, on Yes, shows the selected value of the dialog's checked list.
    ''' </summary>
    Private Sub Label27_Click(sender As Object, e As EventArgs)
        '套装
        Try

            If RemarkRichTextBox.Text.StartsWith("MU") Then
                FormRopaMulti2.Label1.Text = UserCodeTextBox.Text
                FormRopaMulti2.LabelRemark.Text = RemarkRichTextBox.Text
                If FormRopaMulti2.ShowDialog = DialogResult.Yes Then
                    MsgBox(FormRopaMulti2.CheckedListBox1.SelectedValue)

                End If
                FormRopaMulti2.Dispose()
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Lets DialogMultiBarcodes edit the remark text and copies the edited text back only on OK.
    ''' </summary>
    Private Sub Label28_Click(sender As Object, e As EventArgs)

        DialogMultiBarcodes.RemarkRichTextBox.Text = RemarkRichTextBox.Text
        DialogMultiBarcodes.Remark = RemarkRichTextBox.Text

        If DialogMultiBarcodes.ShowDialog = DialogResult.OK Then

            RemarkRichTextBox.Text = DialogMultiBarcodes.RemarkRichTextBox.Text
        End If

        DialogMultiBarcodes.Dispose()
    End Sub

    Private Sub 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem.Click

        ' Nothing is written unless the user answers Yes to the confirmation.
        If MsgBox("强制更新单据商品名称为当前名称(只更新[未结账] [未出库]的单据)", MsgBoxStyle.YesNo, "强制更新单据商品名称为当前名称") = MsgBoxResult.Yes Then
            ' Saving first puts the form's current product name into Products, which the UPDATE
            ' below copies from.
            Save()
            ' Only detail lines whose name differs, on orders not 已结账 and not shipped (no
            ' ShippedDate), are rewritten. A non-numeric ID becomes ProductID 0 through Val.
            Dim newSqlUpdateUnconfirmedOrders = String.Format("UPDATE [Order Details]
SET         ProductName = Products.ProductName
FROM      [Order Details] INNER JOIN
                Orders ON [Order Details].OrderID = Orders.OrderID INNER JOIN
                Products ON [Order Details].ProductID = Products.ProductID AND 
                [Order Details].ProductName <> Products.ProductName
WHERE   (Orders.Status <> N'已结账') and (Orders.ShippedDate IS NULL) and Products.ProductID={0}", Val(ProductIDTextBox.Text))

            ' The second argument is False here, whereas the single-value reads in this file pass
            ' True.
            SQL_quiry1(newSqlUpdateUnconfirmedOrders, False, False)
            MsgBox("完成")
        End If
    End Sub

End Class
End Namespace
