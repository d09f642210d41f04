' Loads one customer record into a data-bound detail form and writes it back through _state.fsql,
' with picture, keyboard and amount helpers around it. On load, 刷新 sets up controls from settings,
' then either fetches the customer named by Edit_CustomerID into objOne or flags the form as 新加
' and binds objOne through CustomersBindingSource. ButtonOK_Click normalises text and tax type,
' then fires the navigator Save item. The Save item inserts or updates objOne and sets err_save,
' which ButtonOK_Click reads to decide whether to close. When Sync is set, the Save item also
' copies the customer into a second SQL Server database.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO
Imports DORVOLIO.vb
Imports FreeSql.DataAnnotations
Imports Microsoft.VisualBasic.CompilerServices
Imports Newtonsoft.Json
Imports DORVOLIO.winformCtrl
Imports tienda_Sql
Namespace tienda_Sql
Partial Public Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves objOne and, for a new customer, optionally copies it to the database from
    ''' ConnectionString_Punto(); err_save reports the outcome of the main write only.
    ''' </summary>
    Private Sub CustomersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' The customer with ID 1 stays read-only unless EnableEditDefaultCustomer is set;
        ' returning here leaves err_save untouched, so ButtonOK_Click acts on whatever value it
        ' already held.
        If CDbl(CustomerIDLabel1.Text) = 1 And My.Settings.EnableEditDefaultCustomer = False Then
            Exit Sub
        End If

        Try

            ' Validate and EndEdit push pending control edits through the binding into objOne
            ' before it is written.
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()

            ' ID 0 or the 新加 flag means insert; ExecuteIdentity returns the generated key, which
            ' is stored back and 新加 cleared, so a second save of the same form takes the Update
            ' branch.
            If objOne.CustomerID = 0 OrElse 新加 Then
                objOne.CustomerID = CInt(_state.fsql.Insert(Of DORVOLIO.Models.Entity.Customers) _
                 .AppendData(objOne).ExecuteIdentity)
                新加 = False
            Else
                ' SetSource updates the row matching objOne's primary key with the entity's
                ' values.
                _state.fsql.Update(Of DORVOLIO.Models.Entity.Customers) _
                 .SetSource(objOne) _
                 .ExecuteAffrows
            End If
            ' Cleared as soon as the main write succeeds; the remote copy below has its own
            ' catches, so its failures never set err_save.
            err_save = False
            Try
                ' Sync is only turned on by 刷新 for new customers under OrdersPunto, and the copy
                ' also needs a non-empty VIP field.
                If Sync = True And TextBoxVIP.TextLength > 0 Then
                    Dim _db As New SqlClient.SqlConnection
                    _db.ConnectionString = ConnectionString_Punto()
                    ' When the remote connection string equals the local one, the method returns
                    ' before opening, so the row is not inserted twice into the same database.
                    If _db.ConnectionString = ConPublic.ConnectionString Then
                        Exit Sub
                    End If
                    _db.Open()
                    Dim MyCmd As New SqlClient.SqlCommand
                    MyCmd.Connection = _db
                    MyCmd.CommandTimeout = 600000
                    Try
                        ' Parameterised insert; the column list and the VALUES list must stay in
                        ' the same order as the parameters added below.
                        MyCmd.CommandText = "INSERT INTO [Customers] (VIPID,TaxNumber,TaxType,CompanyName,ContactName,Phone,PriceType,Discount,ConsumerOnOrder,Address,AddressNumber,City,Region,PostalCode,Fax,Remark,HomePage,ConsumerOnPurchase) "

                        MyCmd.CommandText = MyCmd.CommandText & " VALUES(@VIPID,@TaxNumber,@TaxType,@CompanyName,@ContactName,@Phone,@PriceType,@Discount,@ConsumerOnOrder,@Address,@AddressNumber,@City,@Region,@PostalCode,@Fax,@Remark,@HomePage,@ConsumerOnPurchase)"
                        MyCmd.Parameters.AddWithValue("@VIPID", TextBoxVIP.Text)
                        MyCmd.Parameters.AddWithValue("@TaxNumber", TaxNumberTextBox.Text)
                        ' TaxType is sent as the combo's index text (index 2 gives "2") and
                        ' PriceType as the NumericUpDown value text.
                        MyCmd.Parameters.AddWithValue("@TaxType", CStr(TaxTypeComboBox.SelectedIndex))
                        MyCmd.Parameters.AddWithValue("@CompanyName", CompanyNameTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@ContactName", ContactNameTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@Phone", PhoneTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@PriceType", CStr(NumericUpDownPriceType.Value))
                        MyCmd.Parameters.AddWithValue("@Discount", DiscountTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@ConsumerOnOrder", ConsumerOnOrderTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@Address", AddressTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@AddressNumber", AddressNumberTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@City", ComboBoxCity.Text)
                        MyCmd.Parameters.AddWithValue("@Region", ComboBoxRegion.Text)
                        MyCmd.Parameters.AddWithValue("@PostalCode", PostalCodeTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@Fax", FaxTextBox.Text)
                        ' The remark is tagged on the remote side: the local text "abc" becomes
                        ' "abc" followed by the current date and time, " [异地添加](", the machine
                        ' name, ")" and 当前用户.UidPublic.
                        MyCmd.Parameters.AddWithValue("@Remark", RemarkTextBox.Text & Now() & " [异地添加](" & System.Environment.MachineName & ")" & 当前用户.UidPublic)
                        MyCmd.Parameters.AddWithValue("@HomePage", HomePageRichTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@ConsumerOnPurchase", TextBoxADD.Text)
                        MyCmd.CommandType = CommandType.Text
                        ' ExecuteScalar only runs the insert here; its result is discarded.
                        MyCmd.ExecuteScalar()
                        ' Cleared only after a successful remote insert; if the insert throws,
                        ' Sync stays True and the next save on this form tries the copy again.
                        Sync = False
                    Catch ex As Exception

                    End Try
                    ' Reached whether or not the insert threw, because the inner catch swallows
                    ' errors.
                    _db.Close()
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' A failed main insert or update is reported and sets err_save, which keeps
            ' ButtonOK_Click from closing the form.
            MsgBox("编辑客户错误." & vbCrLf & ex.Message)
            err_save = True
        End Try
    End Sub
    Private Sub FormCustomerDetails20_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Escape closes the form the same way the Cancel button does.
    ''' </summary>
    Private Sub FormCustomerDetails20_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub FormCustomerDetails20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        刷新()
    End Sub

    ''' <summary>
    ''' Prepares the form in a fixed order: appearance and settings-driven controls, then the
    ''' customer data, then 新绑定() once objOne holds its final instance.
    ''' </summary>
    Private Sub 刷新()
        DORVOLIO.winformCtrl.setBackColor(Me, "CustomerBG")
        LinkLabel1.Visible = (My.Settings.CusLogEnable)


        ' The stored choice selects which region list to load and is also shown in
        ' ListBoxRegionAutoFill, from which ButtonOK_Click saves it back.
        Dim RegionAutoFill = load_configLocalStr("RegionAutoFill", "地区自动填充", "默认", "configLocal")
        ListBoxRegionAutoFill.Text = RegionAutoFill

        ' "意大利" and "西班牙" fill ComboBoxRegion and ComboBoxRegionISO with matching name and code
        ' arrays from ISO, "无" empties both, and any other value such as the default leaves the
        ' designer items in place.
        Select Case RegionAutoFill
            Case "意大利"
                ComboBoxRegion.Items.Clear()
                ComboBoxRegion.Items.AddRange(ISO.ISO_IT_Province)

                ComboBoxRegionISO.Items.Clear()
                ComboBoxRegionISO.Items.AddRange(ISO.ISO_code_IT_Province)
            Case "西班牙"
                ComboBoxRegion.Items.Clear()
                ComboBoxRegion.Items.AddRange(ISO.ISO_ES_Province)

                ComboBoxRegionISO.Items.Clear()
                ComboBoxRegionISO.Items.AddRange(ISO.ISO_code_ES_Province)
            Case "无"
                ComboBoxRegion.Items.Clear()
                ComboBoxRegionISO.Items.Clear()


        End Select

        If My.Settings.Language = "es-ES" Then
            ButtonTestTax.Visible = False
        End If
        ' The VIP ID can only be typed when ReportHide, DelDB or EmployEditVIPID is true;
        ' ButtonADD needs ReportHide or DelDB.
        TextBoxVIP.Enabled = ReportHide Or DelDB Or EmployEditVIPID
        ButtonADD.Enabled = ReportHide Or DelDB
        TextBox1.Visible = My.Settings.OrdersPunto
        Label4.Visible = My.Settings.OrdersPunto
        If My.Settings.OrdersPunto Then
            ConsumerOnOrderTextBox.Width = DiscountTextBox.Width
        End If
        StringTableAdapter.Fill(JalvitiaDataSet._String)
        ' The config value is read as text and converted with CBool; when true, only ReportHide
        ' users may change the discount.
        If CBool(cfgs("ReportHideEditCusDto").ToString) Then
            If Not ReportHide Then
                DiscountTextBox.Enabled = False
            End If
        End If
        Try
            ' Binds the current objOne first; in the edit case objOne is replaced, so the
            ' DataSource is assigned again at the end of that branch to follow the new instance.
            CustomersBindingSource.DataSource = objOne

            If Not Edit_CustomerID Is Nothing Then
                ' ToOne returns the matching customer; Edit_CustomerID is then cleared, so a later
                ' call to 刷新 takes the new-customer branch unless a caller sets it again.
                objOne = _state.fsql.Select(Of DORVOLIO.Models.Entity.Customers) _
                 .Where(Function(a) a.CustomerID = Edit_CustomerID) _
                 .ToOne
                Edit_CustomerID = Nothing
                ' Mirrors the guard in the Save item: the default customer is shown with its
                ' editing, deleting and saving controls disabled.
                If objOne.CustomerID = 1 And My.Settings.EnableEditDefaultCustomer = False Then
                    BindingNavigatorDeleteItem.Enabled = False
                    ButtonOK.Enabled = False
                    CustomersBindingNavigator.Enabled = False
                    TabControl1.Enabled = False
                End If
                CustomersBindingSource.DataSource = objOne
            Else
                新加 = True
                ' The remote copy is armed only for new customers when OrdersPunto is on.
                If My.Settings.OrdersPunto Then
                    Sync = True
                End If
                Timer1.Enabled = True
            End If
            ' Totals and focus are set by TimerFocus after loading finishes rather than inside
            ' this method.
            TimerFocus.Enabled = True
        Catch ex As Exception
            ' On a load error OK and the navigator are disabled, so a half-loaded record cannot be
            ' saved.
            MsgBox(ex.Message)
            ButtonOK.Enabled = False
            CustomersBindingNavigator.Enabled = False
        End Try

        新绑定()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' The region choice is stored first, so it persists even when the save below fails.
        save_configLocalStr("RegionAutoFill", ListBoxRegionAutoFill.Text, "", "configLocal")

        Try
            ' Tax attachment, region and country are stored in upper case; "rm" becomes "RM".
            TextBoxTaxNumberAtt.Text = TextBoxTaxNumberAtt.Text.ToUpper()
            ComboBoxRegion.Text = ComboBoxRegion.Text.ToUpper()
            TextBoxCountry.Text = TextBoxCountry.Text.ToUpper()

        Catch ex As Exception

        End Try

        Try
            ' An empty tax type falls back to DefaultTaxType in both the label and the combo.
            If String.IsNullOrEmpty(LabelTaxType.Text) Then
                LabelTaxType.Text = CStr(My.Settings.DefaultTaxType)
                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If

            ' With LockTaxStyle on, any tax type other than the default is reported with a warning
            ' and replaced by the default.
            If My.Settings.LockTaxStyle And (LabelTaxType.Text <> My.Settings.DefaultTaxType) Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("El cliente antes de impuestos de los mecanismos y sistemas, como el mecanismo de impuestos no es obligatorio el uso del mecanismo de impuestos por defecto", 48, "sistemas de tax")

                Else
                    MsgBox("本客户税收机制和系统预设税收机制不一样，强制使用默认税收机制。", 48, "税收机制")

                End If

                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If
        Catch ex As Exception

        End Try
        ' With no selection the default is applied through SelectedValue; otherwise the label
        ' takes the selected index as text, e.g. index 1 becomes "1".
        If TaxTypeComboBox.Text Is Nothing Or TaxTypeComboBox.SelectedIndex = -1 Then
            TaxTypeComboBox.SelectedValue = My.Settings.DefaultTaxType
        Else
            LabelTaxType.Text = TaxTypeComboBox.SelectedIndex.ToString()
        End If
        ' The save handler runs before err_save is read below; the form closes only when that
        ' value is False.
        CustomersBindingNavigatorSaveItem.PerformClick()
        If err_save = True Then
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtMInfo_KeyDown(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Enter moves focus forward with Tab and Up moves it back with Shift+Tab; the same pattern
    ''' repeats in the handlers below.
    ''' </summary>
    Private Sub CompanyNameTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles CompanyNameTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub ContactNameTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ContactNameTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub


    Private Sub TaxNumberTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles TaxNumberTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub AddressTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles AddressTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub AddressNumberTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles AddressNumberTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub RegionTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PostalCodeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PostalCodeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PhoneTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PhoneTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' On the fax field Enter submits the whole form through ButtonOK instead of moving focus.
    ''' </summary>
    Private Sub FaxTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ButtonOK.PerformClick()
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub HomePageTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub ConsumerOnOrderTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ConsumerOnOrderTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub
    Private Sub ConsumerOnPurchaseTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub DiscountTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles DiscountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub


    Private Sub RemarkTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PictureTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub LastPurchaseDateDateTimePicker_KeyDown(sender As Object, e As KeyEventArgs) Handles LastPurchaseDateDateTimePicker.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PayDaysTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PayDaysTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PrepaidTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PrepaidTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub PrepaidTextBox_TextChanged(sender As Object, e As EventArgs) Handles PrepaidTextBox.TextChanged
        Try
            ' Need-to-pay equals consumer-on-order minus prepaid, e.g. 120.50 minus 20 gives
            ' 100.50; non-numeric text in either box throws, and the field keeps its previous
            ' value.
            TextBoxNeedPay.Text = Convert.ToString(Convert.ToDecimal(ConsumerOnOrderTextBox.Text.ToString) - Convert.ToDecimal(PrepaidTextBox.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonTestTax_Click(sender As Object, e As EventArgs) Handles ButtonTestTax.Click
        ' Shows the tax test dialog modally, then disposes that instance once it closes.
        FormTestTax.ShowDialog()
        FormTestTax.Dispose()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' A record added from the navigator starts with the attached-tax box unchecked.
        AttachTaxCheckBox.Checked = False
    End Sub

    Private Sub TimerFocus_Tick(sender As Object, e As EventArgs) Handles TimerFocus.Tick
        ' Runs once: the timer disables itself on its first tick.
        TimerFocus.Enabled = False
        Try
            If My.Settings.OrdersPunto Then
                Dim ConsumerOnOrdering As Double
                ' Orders are converted to points by integer division by OrderPuntoRate, e.g. 257
                ' with rate 10 gives 25; a rate of 0 throws, and TextBox1 keeps its old text.
                ConsumerOnOrdering = Convert.ToDouble(CustomersTableAdapter.ScalarQueryConsumerOnOrderByCID(Convert.ToInt32(CustomerIDLabel1.Text)))
                ConsumerOnOrdering = Convert.ToInt64(ConsumerOnOrdering) \ Convert.ToInt64(My.Settings.OrderPuntoRate)
                TextBox1.Text = Int(ConsumerOnOrdering).ToString()
            End If
        Catch ex As Exception

        End Try
        ' Focus goes to the company name even if the points calculation failed.
        CompanyNameTextBox.Focus()
    End Sub

    Private Sub HomePageRichTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub HomePageRichTextBox_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub


    Private Sub HomePageRichTextBox_LinkClicked(sender As Object, e As LinkClickedEventArgs)
        Try
            ' The clicked link text is handed to the shell, which opens it with the default
            ' program.
            Process.Start(e.LinkText)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub HomePageRichTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Delegates to the change-picture menu item so the button and the menu share one code
        ' path.
        Try
            改变图片ToolStripMenuItem.PerformClick()
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别")
        End Try

    End Sub

    Private Sub 复制到剪贴板ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制到剪贴板ToolStripMenuItem.Click
        Try
            ' An empty picture box makes SetImage throw, and the message is shown.
            Clipboard.SetImage(PicturePictureBox.Image)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 从剪贴板获取图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 从剪贴板获取图片ToolStripMenuItem.Click
        Try
            If Clipboard.ContainsImage() Then PicturePictureBox.Image = Clipboard.GetImage
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 图片另存为ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片另存为ToolStripMenuItem.Click
        Dim img As Image = PicturePictureBox.Image
        ' Nothing to save when no picture is loaded; the company name is offered as the file name.
        If img Is Nothing Then Exit Sub
        SaveFileDialog.FileName = CompanyNameTextBox.Text
        If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim file = SaveFileDialog.FileName
            ' The image is always written as JPEG, whatever extension the user typed.
            img.Save(file, Imaging.ImageFormat.Jpeg)
        End If
        SaveFileDialog.Dispose()
    End Sub

    Private Sub 改变图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 改变图片ToolStripMenuItem.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The file is opened read-only and shared for deletion, so other programs can
                ' still delete it while it is open.
                Dim Sr As New System.IO.FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try
                    Try
                        ' The decoded image is copied into a new Bitmap because an image created
                        ' from a stream needs that stream open for its whole life; copying lets
                        ' the stream be closed at once, and decode errors are silently ignored
                        ' here.
                        Using tmp As Image = Image.FromStream(Sr)
                            PicturePictureBox.Image = New Bitmap(tmp)
                        End Using
                    Catch ex As Exception
                    End Try
                Finally
                    Sr.Close()
                    Sr.Dispose()
                End Try

            End If
            ' Disposes the dialog whether or not a file was chosen.
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别")
        End Try
    End Sub



    Private Sub CompanyNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTextBox.TextChanged

    End Sub


    Private Sub FaxTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RemarkTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemarkTextBox.TextChanged

    End Sub
    Private Sub CityTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBoxCity_GotFocus(sender As Object, e As EventArgs) Handles ComboBoxCity.GotFocus
        ' The city list drops down as soon as the box gains focus and closes again when focus
        ' leaves.
        Me.ComboBoxCity.DroppedDown = True
    End Sub

    Private Sub ComboBoxCity_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub ComboBoxCity_LostFocus(sender As Object, e As EventArgs) Handles ComboBoxCity.LostFocus
        Me.ComboBoxCity.DroppedDown = False
    End Sub

    Private Sub ComboBoxCity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCity.SelectedIndexChanged

    End Sub
End Class

End Namespace
