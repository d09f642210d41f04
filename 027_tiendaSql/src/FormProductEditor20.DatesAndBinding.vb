' Product editor handlers for a status index kept in step with a numeric box, optional discount
' start and expiry dates, remark helper dialogs, scanner input and option bindings. Several
' handlers persist through save() before opening another dialog or running SQL, then reload the
' product by ID. The shared entity objOne backs the option bindings, the recalculation button and
' the reload after the details dialog. Scanner text arrives through a Messenger registration that
' 注册消息 sets up and 注销事件和控件 removes. forceStartScan, set by the scan button, lets that text reach
' the barcode box without focus.
Namespace tienda_Sql
Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    Private Sub ComboBoxStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStatus.SelectedIndexChanged
        Try
            ' Only a differing index is written to the numeric box. Any exception is swallowed,
            ' such as an index of -1 (nothing selected) that lies outside the NumericUpDown's
            ' Minimum..Maximum range.
            If ComboBoxStatus.SelectedIndex = NumericUpDown1.Value Then


            Else
                NumericUpDown1.Value = ComboBoxStatus.SelectedIndex
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub LabelCategory2_Click(sender As Object, e As EventArgs) Handles LabelCategory2.Click
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        ' A non-numeric ID leaves the table as it is.
        If IsNumeric(ProductIDTextBox.Text) Then
            ProductsTableAdapter.FillByProductID(JalvitiaDataSet.Products, CInt(ProductIDTextBox.Text))
        End If
    End Sub


    Private Sub ButtonMore_Click(sender As Object, e As EventArgs) Handles ButtonMore.Click
        Try
            ' CInt throws on non-numeric ID text, and the catch then skips the save and the dialog
            ' and shows the error message.
            myPID = CInt(ProductIDTextBox.Text)
            ' The form's edits are stored before the details dialog opens for the same product ID.
            save()
            FormProductDetailsMore.PID = myPID
            If FormProductDetailsMore.ShowDialog = DialogResult.Yes Then

                ' A Yes result reloads the product from the database by ID and rebinds it, so the
                ' form shows what the dialog changed.
                objOne = _state.fsql.GetRepository(Of DORVOLIO.Models.Entity.Products).Where(Function(a) a.ProductID = myPID).ToOne

                Me.ProductsBindingSource.DataSource = objOne

                刷新商品资料()

            End If

            ' An exception earlier in the Try jumps to the catch, so this Dispose is skipped on
            ' that path.
            FormProductDetailsMore.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LabelDtoStartDate_Click(sender As Object, e As EventArgs) Handles LabelDtoStartDate.Click
        ' The start-date label and its companion below act as a pair. This one hides the label,
        ' enables the picker at today's date and shows the add-days button, while the other
        ' reverses all three.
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

    Private Sub LabelDtoStartDateC_Click(sender As Object, e As EventArgs) Handles LabelDtoStartDateC.Click
        ' The picker goes back to the fixed value in the string and is disabled again.
        LabelDtoStartDate.Visible = True
        DateTimePickerDtoStartDate.Enabled = False
        DateTimePickerDtoStartDate.Value = "#1/1/01#"
        ButtonAddDaysDtoStart.Visible = False
    End Sub

    Private Sub LabelDtoExipDateC_Click(sender As Object, e As EventArgs) Handles LabelDtoExipDateC.Click
        LabelDtoExipDate.Visible = True
        DtoExipDateDateTimePicker.Enabled = False
        DtoExipDateDateTimePicker.Value = "#1/1/01#"
        ButtonAddDaysDtoExip.Visible = False
    End Sub

    Private Sub ButtonAddDaysDtoStart_Click(sender As Object, e As EventArgs) Handles ButtonAddDaysDtoStart.Click
        Try
            ' The reply converts to Integer on assignment. Non-numeric text, or the empty string
            ' that Cancel returns, throws and is shown by the catch. A negative count moves the
            ' date back, so -3 on the 10th gives the 7th.
            Dim adddays As Integer = InputBox(multi_leng_str.FROM_FormProductsDisStart, Me.Text, "0")
            DateTimePickerDtoStartDate.Value = DateTimePickerDtoStartDate.Value.AddDays(adddays)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonAddDaysDtoExip_Click(sender As Object, e As EventArgs) Handles ButtonAddDaysDtoExip.Click
        Try
            ' Same rules as the start-date button: a bad or empty reply is reported and the date
            ' is left unchanged.
            Dim adddays As Integer = InputBox(multi_leng_str.FROM_FormProductsDisExip, Me.Text, "0")
            DtoExipDateDateTimePicker.Value = DtoExipDateDateTimePicker.Value.AddDays(adddays)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs) Handles LabelMU型号助手.Click
        Try
            ' The helper dialog opens only for remarks beginning with "MU". Other remarks do
            ' nothing.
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

    Private Sub Label28_Click(sender As Object, e As EventArgs) Handles Label多条码助手.Click
        ' The dialog receives the remark twice, in its text box and in its Remark property.
        DialogMultiBarcodes.RemarkRichTextBox.Text = RemarkRichTextBox.Text
        DialogMultiBarcodes.Remark = RemarkRichTextBox.Text
        If DialogMultiBarcodes.ShowDialog = DialogResult.OK Then
            RemarkRichTextBox.Text = DialogMultiBarcodes.RemarkRichTextBox.Text
            ' Into the product, and shown again by every box bound to its Remark (the hidden RichTextBox1 too, which
            ' the save's ValidateChildren would otherwise write back over it under Mono).
            RemarkRichTextBox.DataBindings("Text").WriteValue()
            RichTextBox1.Text = RemarkRichTextBox.Text

        End If
        DialogMultiBarcodes.Dispose()
    End Sub

    Private Sub 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem.Click
        If MsgBox("强制更新单据商品名称为当前名称(只更新[未结账] [未出库]的单据)", vbYesNo, "强制更新单据商品名称为当前名称") = MsgBoxResult.Yes Then
            ' The product is saved first, so the SQL join compares order lines against the name
            ' now stored in Products.
            save()
            ' Only rows whose stored name differs are touched, on orders whose Status is not 已结账
            ' and that have no ShippedDate. Val and Int turn the ID text into a number, and
            ' non-numeric text becomes 0.
            Dim sqlCommand As String = String.Format("UPDATE [Order Details]
SET         ProductName = Products.ProductName
FROM      [Order Details] INNER JOIN
                Orders ON [Order Details].OrderID = Orders.OrderID INNER JOIN
                Products ON [Order Details].ProductID = Products.ProductID AND 
                [Order Details].ProductName <> Products.ProductName
WHERE   (Orders.Status <> N'已结账') and (Orders.ShippedDate IS NULL) and Products.ProductID={0}", Int(Val(ProductIDTextBox.Text)))

            SQL_quiry1(sqlCommand, False, False)

            MsgBox("完成")

        End If
    End Sub

    Private Sub ButtonScan_Click(sender As Object, e As EventArgs) Handles ButtonScan.Click
        ' With this flag set, the message handler writes scanned text into the barcode box even
        ' when that box lacks focus.
        forceStartScan = True
        FormQRReader.Show()

        FormQRReader.Activate()

    End Sub

    Public Sub 注册消息()
        ' Only String messages sent with this token reach the handler. A focused user-code box
        ' takes precedence over the barcode box. When neither box is focused and the flag is off,
        ' the message is dropped.
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Register(Of String)(Me, "MessengerUcCamQrCode",
                                                                           Sub(message As String)

                                                                               If UserCodeTextBox.Focused Then
                                                                                   UserCodeTextBox.Text = message
                                                                                   Me.Activate()
                                                                               ElseIf forceStartScan OrElse BarCodeTextBox.Focused Then
                                                                                   BarCodeTextBox.Text = message
                                                                                   Me.Activate()
                                                                               End If


                                                                           End Sub)

    End Sub

    Public Sub 注销事件和控件()
        ' Removes every registration made for this form, so scanner messages stop reaching it.
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Unregister(Me)
    End Sub

    Public Sub 新绑定()


        ' The helper bindings use OnPropertyChanged, so each tick or keystroke is pushed into
        ' objOne at once rather than when the control loses focus. Checkboxes map to the integer
        ' options and text boxes to the string fields.
        Try


            绑定设置项IntToBool(Me.CheckBox浓酒, "Option2", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项IntToBool(Me.CheckBox空箱, "Option3", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项IntToBool(Me.CheckBox上传, "Option4", objOne, DataSourceUpdateMode.OnPropertyChanged)

            绑定设置项IntToBool(Me.CheckBox需称重, "Option5", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项IntToBool(Me.CheckBoxOption6, "Option6", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项IntToBool(Me.CheckBoxOption7, "Option7", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项IntToBool(Me.CheckBoxOption8, "Option8", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxOptionS1, "OptionS1", objOne, DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxOptionS2, "OptionS2", objOne, DataSourceUpdateMode.OnPropertyChanged)

            绑定设置项String(Me.TextBoxUnitPriceTaxExcluded, "UnitPriceTaxExcluded", objOne, DataSourceUpdateMode.OnPropertyChanged)
        Finally


        End Try

    End Sub

    Private Sub Button重新计算_Click(sender As Object, e As EventArgs) Handles Button重新计算.Click

        ' The price is divided by Tax, with a zero Tax keeping the price as it is. For example,
        ' UnitPrice 12.1 with Tax 1.21 gives 10.
        TextBoxUnitPriceTaxExcluded.Text = If(objOne.Tax = 0, Convert.ToSingle(objOne.UnitPrice), Convert.ToSingle(objOne.UnitPrice) / objOne.Tax)

    End Sub

    Private Sub btn定位_Click(sender As Object, e As EventArgs) Handles btn定位.Click
        ' The path to locate is taken from the button's Tag.
        DORVOLIO.FileExtensions.Locatefile(btn定位.Tag)

    End Sub
End Class
End Namespace
